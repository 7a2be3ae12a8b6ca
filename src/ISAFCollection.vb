Imports System.Runtime.InteropServices

''' <summary>
''' Dual interface with no members of its own; only its Guid and attributes are checked.
''' </summary>
<ComVisible(True), InterfaceType(ComInterfaceType.InterfaceIsDual), Guid("7179FDFF-E262-4E55-8B88-BFB41032DC44")> _
Public Interface ISAFCollection
End Interface
