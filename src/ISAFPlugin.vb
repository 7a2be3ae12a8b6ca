' COM contract for a plugin that lists its types and creates one by name, with language defaulting
' to 0.
Imports System.Runtime.InteropServices

<ComVisible(True), InterfaceType(ComInterfaceType.InterfaceIsDual), Guid("12D30D9D-A869-4CA9-B44C-E33CEE2E4EA5")> _
Public Interface ISAFPlugin
    Function PluginTypes() As ISAFCollection
    Function CreatePlugin(ByVal name As String, _
     Optional ByVal language As Integer = 0) As Object
End Interface
