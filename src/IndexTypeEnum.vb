Imports System
Imports System.Runtime.InteropServices

''' <summary>
''' Names index kinds as implicit values 0 to 4, with sNone as 0.
''' </summary>
<ComVisible(True), Guid("08E35A3C-228F-4321-9625-AC302417E402")> _
Public Enum IndexTypeEnum
	sNone
	sPlain
    sPrimary
    sUnique
    sClustered
End Enum
