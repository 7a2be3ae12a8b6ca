Imports System.Runtime.InteropServices

<ComVisible(True), Guid("C1382ED6-4BD2-48E8-9768-47350CB4FC73")> _
Public Enum DBTypeEnum
    ''' <summary>
    ''' Has no explicit value, so as the first member it is 0; the test expects it as SAFInit's
    ''' fifth default.
    ''' </summary>
    sAccess
End Enum
