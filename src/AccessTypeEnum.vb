Imports System.Runtime.InteropServices

<ComVisible(True), Guid("9864BFB6-6055-49EC-AF42-4078E9F72548")> _
Public Enum AccessTypeEnum
    ''' <summary>
    ''' The files name no member of this enum; sNoAccess is 0, what an unset value holds.
    ''' </summary>
    sNoAccess = 0
End Enum
