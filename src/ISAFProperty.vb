' COM contract for a named property with a parent name, a string value and a SAFDataType.
Imports System.Runtime.InteropServices

<ComVisible(True), Guid("6C7BED48-A329-4C0A-B4B8-440CC581C377"), InterfaceType(ComInterfaceType.InterfaceIsDual)> _
Public Interface ISAFProperty
    Property Name() As String
    Property ParentName() As String
    Property Value() As String
    Property FType() As SAFDataType
End Interface
