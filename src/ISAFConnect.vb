Imports System.Runtime.InteropServices

''' <summary>
''' Declares no members; its Guid must stay distinct from every other exported type's.
''' </summary>
<ComVisible(True), InterfaceType(ComInterfaceType.InterfaceIsDual), Guid("B00567DD-6070-41CD-ACD4-4B3292964846")> _
Public Interface ISAFConnect
End Interface
