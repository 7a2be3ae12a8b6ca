Imports System.Runtime.InteropServices

''' <summary>
''' Empty dual interface whose COM identity rests only on the Guid given here.
''' </summary>
<ComVisible(True), InterfaceType(ComInterfaceType.InterfaceIsDual), Guid("7CF96354-3A78-46C4-937A-F70FAADD60CA")> _
Public Interface ISAFObject
End Interface
