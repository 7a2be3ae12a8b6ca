Imports System.Runtime.InteropServices

<ComVisible(True), Guid("39322E11-8A44-42D5-AAD2-9E96EA501FD0")> _
Public Enum LinkAttributeEnum
	sDeletableLink = &H1         'deletable link
	sDocumentPart = &H2        'document part
	sLink_11 = &H1000      '1:1 link
	sLink_1N = &H2000      '1:N link
	sLink_N1 = &H4000      'N:1 link
End Enum
