' Stand-in for the SAF params type library (Mellaria.SAF.SAFParamsTypeLib), which this source
' does not hold. It only lets the type library build; no member of ISAFParams is called here.
Imports System.Runtime.InteropServices

<ComVisible(True), InterfaceType(ComInterfaceType.InterfaceIsDual), Guid("0EC7BD4B-11B9-4C72-8E5C-700EE1833BF8")> _
Public Interface ISAFParams
End Interface
