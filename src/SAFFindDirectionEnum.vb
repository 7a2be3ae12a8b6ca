Imports System.Runtime.InteropServices

<ComVisible(True), Guid("B283E4CC-60AA-44EF-84C3-B959518B8808")> _
Public Enum SAFFindDirectionEnum
	sFindFirst ' find first record that meets search criteria
	sFindLast ' find last record that meets search criteria
	sFindNext 'find next record that meets search criteria
	sFindPrevious 'find Previous record that meets search criteria
	''' <summary>
	''' The directions use 0 to 3, so this bit can be OR-ed onto one: sFindNext Or sFindForceSeek =
	''' 10.
	''' </summary>
	sFindForceSeek = 8 'use SAF seek index instead of dao find record
End Enum
