Imports System.Runtime.InteropServices


''' <summary>
''' Five transaction modes, each a single bit four positions above the last, from &amp;H10 to
''' &amp;H100000.
''' </summary>
<Guid("7CC50302-AB59-498F-9F03-E0209B4A7667"), ComVisible(True)> _
Public Enum SAFTransactionType
	sReadSnapshot = &H10
	sReadUncommitted = &H100
	sReadCommitted = &H1000
	sRepeatableRead = &H10000
    sReadSerializable = &H100000
End Enum
