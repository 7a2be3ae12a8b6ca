Imports System.Runtime.InteropServices

<ComVisible(True), Guid("FEAAF607-E54F-4DBB-A08B-19F8520AFFD6")> _
Public Enum SAFObjectAudits
    ''' <summary>
    ''' -1 sets every bit, including bits no member names; test single audits with And.
    ''' </summary>
    soa_All = -1   'all
    soa_None = 0            'none
    soa_Change = &H4            'data changes
    soa_Add = &H8                     'add new
    soa_Delete = &H10                  'delete record
    soa_Print = &H80                  'print
End Enum
