' Uses the type library as a SAF client does: it tests a user's rights mask and reports a
' server error by its enum name.
Module Program

    Sub Main()
        Dim rights As SAFUserRights = SAFUserRights.sur_Read Or SAFUserRights.sur_Change
        Console.WriteLine("may change: " & ((rights And SAFUserRights.sur_Change) <> 0))
        Console.WriteLine("may delete: " & ((rights And SAFUserRights.sur_Delete) <> 0))

        Try
            Err.Raise(SAFServerErrorEnum.sInsufficientRights, "SAF", "insufficient rights to access resource")
        Catch
            Console.WriteLine("error " & Err.Number & ": " & CType(Err.Number, SAFServerErrorEnum).ToString())
        End Try
    End Sub

End Module
