Imports System.Runtime.InteropServices

<Guid("6F9D6CE5-F75B-42CD-97B1-C2A4FB7CA2AD"), ComVisible(True)> _
Public Enum SAFUserRights
	''' <summary>
	''' This literal is -65536, the upper 16 bits; Or with sur_Inheritable (&amp;HFFFF) gives
	''' sur_All.
	''' </summary>
	sur_Specific = &HFFFF0000	' Specific user or groups query access
	sur_All = -1      ' all rights
	sur_None = 0   ' none rights
	sur_GrantSpecific = &H1   ' Grant access for specific users (right only for grant)
	sur_Read = &H2    ' Read
	sur_Change = &H4  ' Change
	sur_Add = &H8     ' Add
	sur_Delete = &H10 ' Delete
	sur_Aggregate = &H100    ' Aggregate
	sur_Certify = &H800    ' Certify
	sur_StateChange = &H200    ' State change
	sur_MakeBookings = &H400     ' this right is for transaction form only (user can purge this record)
	sur_Inheritable = 65535    ' these rights are inheritable (calculated over a field)
	''' <summary>
	''' This bit and sur_AdminAccManager (&amp;H1000000) are outside sur_Inheritable.
	''' </summary>
	sur_AcceptDoc = &H10000
	sur_AdminAccManager = 16777216
End Enum
