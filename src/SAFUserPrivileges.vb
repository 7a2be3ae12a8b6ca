Imports System.Runtime.InteropServices


<Guid("038B2079-786F-448F-AE4D-0ACE44F0BCB6"), ComVisible(True)> _
Public Enum SAFUserPrivileges
	''' <summary>
	''' -1 sets every bit, so sup_All also covers bits above &amp;H80 that no member names.
	''' </summary>
	sup_All = -1      ' all privileges
	sup_None = 0   ' none privileges
	sup_ScreenDesign = &H1    ' Screen design
	sup_ReportDesign = &H2    ' Report design
	sup_OptionChange = &H4    ' Change option
	sup_ClearCertified = &H8  ' Clear Certified data
	sup_FilterChange = &H10   ' FilterChange
	sup_VisibilityChange = &H20 ' Visibility change
	sup_OptionAccess = &H40    ' Option access
	sup_MailTemplateChange = &H80  ' Mail template change
End Enum
