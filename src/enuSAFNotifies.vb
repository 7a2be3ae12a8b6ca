Imports System.Runtime.InteropServices


''' <summary>
''' Eight notification codes with implicit values 0 to 7, from scbNtfyOK at 0 to scbNtfyUser at 7.
''' </summary>
<Guid("675E6725-9626-4127-8092-555888AEB0B5"), ComVisible(True)> _
Public Enum enuSAFNotifies
    scbNtfyOK

    scbNtfyMsg

    scbNtfyPrCount

    scbNtfyProgress

    scbNtfyIncrement

    scbNtfyWarn

    scbNtfyError

    scbNtfyUser
End Enum
