Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Xunit

' The enum values and interface shapes are the COM contract that the server and its clients
' compiled against; each fact fails when that contract moves.
Public Class ContractTests

    <Fact>
    Public Sub EveryTypeIsComVisibleWithAGuidOfItsOwnAndEveryInterfaceIsDual()
        ' HashSet.Add returns False on a repeat, so a second type with the same Guid fails and is
        ' named.
        Dim guids As New HashSet(Of Guid)
        For Each t In GetType(ISAFServer).Assembly.GetExportedTypes()
            ' A missing attribute makes ?.Value Nothing, and Assert.True fails on a Nothing
            ' nullable.
            Assert.True(t.GetCustomAttribute(Of ComVisibleAttribute)()?.Value, t.Name)
            Assert.True(guids.Add(t.GUID), t.Name & " shares its Guid")
            ' Needed beside the uniqueness check, because Type.GUID yields a generated value even
            ' without the attribute.
            Assert.NotNull(t.GetCustomAttribute(Of GuidAttribute)())
            If t.IsInterface Then
                ' Only interfaces are checked for dual, since enums carry no
                ' InterfaceTypeAttribute.
                Assert.Equal(ComInterfaceType.InterfaceIsDual, t.GetCustomAttribute(Of InterfaceTypeAttribute)()?.Value)
            End If
        Next
    End Sub

    <Fact>
    Public Sub ServerErrorRunsStartAndEndAtTheirVbObjectErrorOffsets()
        ' Each pair bounds one run (512–525, 612–630, 713–721) above vbObjectError, -2147221504;
        ' so 512 gives -2147220992.
        Assert.Equal(vbObjectError + 512, CInt(SAFServerErrorEnum.sServerRestartNeeded))
        Assert.Equal(vbObjectError + 525, CInt(SAFServerErrorEnum.sDependentRecordsExist))
        Assert.Equal(vbObjectError + 612, CInt(SAFServerErrorEnum.sDatabaseError))
        Assert.Equal(vbObjectError + 630, CInt(SAFServerErrorEnum.sWEBUserNeeded))
        Assert.Equal(vbObjectError + 713, CInt(SAFServerErrorEnum.sCreateDocIDTableError))
        Assert.Equal(vbObjectError + 721, CInt(SAFServerErrorEnum.sRentExpiredError))
    End Sub

    <Fact>
    Public Sub ValuesSharedWithVisualBasicAndDaoAgree()
        ' Flags are compared as one combined integer, so each SAF member must hold its MsgBoxStyle
        ' twin's bit.
        Assert.Equal(CInt(MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton3 Or MsgBoxStyle.SystemModal),
                     CInt(SAFMsgBoxStyle.vbYesNoCancel Or SAFMsgBoxStyle.vbExclamation Or SAFMsgBoxStyle.vbDefaultButton3 Or SAFMsgBoxStyle.vbSystemModal))
        Assert.Equal(CInt(MsgBoxResult.No), CInt(SAFMsgBoxResult.vbNo))
        ' Arrays compare element by element in order against the literal DAO field type codes.
        Assert.Equal({3, 12, 15, 23}, {CInt(SAFDataType.dbInteger), CInt(SAFDataType.dbMemo), CInt(SAFDataType.dbGUID), CInt(SAFDataType.dbTimeStamp)})
        Assert.Equal(SAFUserRights.sur_All, SAFUserRights.sur_Specific Or SAFUserRights.sur_Inheritable)
        ' An And giving sur_None means the two flags share no bit.
        Assert.Equal(SAFUserRights.sur_None, SAFUserRights.sur_AcceptDoc And SAFUserRights.sur_Inheritable)
        Assert.Equal(SAFUserRights.sur_None, SAFUserRights.sur_Certify And SAFUserRights.sur_Aggregate)
    End Sub

    <Fact>
    Public Sub OmittedOptionalArgumentsOpenAccessAndAsynchronous()
        Dim server = GetType(ISAFServer)
        ' Index 4 is the fifth parameter, so reordering SAFInit's or InitObject's parameters
        ' breaks these checks.
        Assert.Equal(CInt(DBTypeEnum.sAccess), CInt(server.GetMethod("SAFInit").GetParameters()(4).DefaultValue))
        Assert.Equal(CInt(SAFRecordSetType.sOpenAsynchronous), CInt(server.GetMethod("InitObject").GetParameters()(4).DefaultValue))
    End Sub

End Class
