' Language codes for ISAFServer.Translate, from sDefaultLang = 1 up to sFinnish = 8.
Imports System.Runtime.InteropServices


<Guid("14322FF0-879B-43C6-94A4-4D185298FDC5"), ComVisible(True)> _
Public Enum SAFLanguageEnum
	sDefaultLang = 1
	sSystem     '2
	sEnglish    '3
	sEstonian   '4
	sRussian    '5
	sLatvian     '6
	sLithuanian  '7
	sFinnish     '8
End Enum
