Imports System.Runtime.InteropServices


''' <summary>
''' Sixteen log actions, each a distinct single bit from &amp;H1 to &amp;H8000, so several can share
''' one mask through Or and be tested with And.
''' </summary>
<Guid("1A844030-6F36-440C-8197-66485DF67BE7"), ComVisible(True)> _
Public Enum LogActionEnum
	sLogAddNew = &H1
	sLogUpdate = &H2
	sLogDelete = &H4
	sLogTransaction = &H8
	sLogPrinting = &H10
	sLogMakeBooking = &H20
	sLogLogin = &H40
	sLogLogout = &H80
	sLogRepairDatabase = &H100
	sLogExportData = &H200
	sLogImportData = &H400
	sLogMailing = &H800
	sLogDiagnostic = &H1000
    sLogCreate = &H2000
    sLogUserRights = &H4000
    sLogAdmin = &H8000
End Enum
