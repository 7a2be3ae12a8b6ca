Imports System.Runtime.InteropServices


<Guid("55F5C5D8-44AD-4E75-8AB7-1065A9070F53"), ComVisible(True)> _
Public Enum SAFMsgBoxResult
	vbOK = 1        ' OK button pressed.
	vbCancel = 2    ' Cancel button pressed.
	vbAbort = 3     ' Abort button pressed.
	vbRetry = 4     ' Retry button pressed.
	vbIgnore = 5    ' Ignore button pressed.
	vbYes = 6       ' Yes button pressed.
	vbNo = 7        ' No button pressed.
End Enum
