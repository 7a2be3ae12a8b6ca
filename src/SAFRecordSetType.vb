Imports System.Runtime.InteropServices

<ComVisible(True), Guid("6BEC9482-078A-49DF-B9AC-C23EF017DA0C")> _
Public Enum SAFRecordSetType
    sOpenReadOnly = &H1                    ' parameters to initdao when initializing the object
    sOpenForwardOnly = &H2
    sOpenAsynchronous = &H4
    sOpenPassthrough = &H8
    sOpenRaiseErrors = &H10
End Enum
