Imports System.Runtime.InteropServices


<Guid("43D42960-4A09-4651-9ED6-B7BF2BF34BEF"), ComVisible(True)> _
Public Enum SAFSys_FlagsEnum
	sNoUpdate = &H1 'no update flag
	sNoDelete = &H2 'no delete flag
End Enum
