Imports System.Runtime.InteropServices


''' <summary>
''' Function kinds as four single-bit flags, combinable into one mask.
''' </summary>
<Guid("19E4DA6A-954E-4D44-901D-BE0476C668BB"), ComVisible(True)> _
Public Enum SAFFunctionTypeEnum

	fTypeReport = &H1
	fTypeDocument = &H2
	fTypeGeneral = &H4
	fTypeExternal = &H8
End Enum
