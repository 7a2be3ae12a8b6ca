Imports System.Runtime.InteropServices

''' <summary>
''' Execution options as four single-bit flags, 1 to 8, combinable with Or.
''' </summary>
<ComVisible(True), Guid("51A7F1FD-E359-4EBB-B0CC-93FDCD35F09A")> _
Public Enum SQLExecuteEnum
    sSQLPassthrough = 1
    sAsynchronous = 2
    sImmediateExecute = 4
    sNoDAOTransaction = 8
End Enum
