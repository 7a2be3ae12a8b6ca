' Menu display modes: all is -1, and none, document and list follow as 0 to 2.
Imports System.Runtime.InteropServices

<Guid("46BAA3A6-4036-458C-9C26-542131ED0B8E"), ComVisible(True)> _
Public Enum SAFFunctionMenuTypeEnum
    fDispAll = -1
    fDispNone
    fDispDocument
    fDispList
End Enum
