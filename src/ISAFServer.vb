' COM contract for a server that opens a data source, builds data objects and runs named
' operations. SAFInit takes the source with optional user, info and exclusive-open flag, and
' defaults to an Access database. SAFClose ends the session. InitObject and NewObject return
' ISAFObject instances, and Attributes is the default property, indexed by SAFServerAttributeEnum.
Imports System
Imports System.Runtime.InteropServices
Imports Mellaria.SAF.SAFParamsTypeLib


<InterfaceType(ComInterfaceType.InterfaceIsDual), ComVisible(True), Guid("C5AA5AEE-EB08-4C92-8269-D3BE9964A3DF")> _
Public Interface ISAFServer
	Function newISAFParams() As ISAFParams
    ReadOnly Property TableInfos() As ISAFParams
    ReadOnly Property SAFConnect() As ISAFConnect
    Default Property Attributes(ByVal index As SAFServerAttributeEnum) As Object
    Function IsEnabled(ByVal objName As String) As Boolean
	Function SAFInit(ByVal dataSource As String, _
	 Optional ByVal user As String = "", _
	 Optional ByVal info As String = "", _
	 Optional ByVal exclusiveOpen As Boolean = False, _
	 Optional ByVal dbType As DBTypeEnum = DBTypeEnum.sAccess) As Boolean
	Function SAFClose() As Boolean
    Function Translate(ByVal text As String, ByVal fromLang As SAFLanguageEnum, ByVal toLang As SAFLanguageEnum) As String
	''' <summary>
	''' params is ByRef, so the implementation may replace the caller's parameter object.
	''' </summary>
	Function Execute(ByVal name As String, ByRef params As ISAFParams) As Object
    ''' <summary>
    ''' pType values are bit flags combined with Or, e.g. sOpenReadOnly Or sOpenRaiseErrors gives
    ''' &amp;H11.
    ''' </summary>
    Function InitObject(ByVal pQuery As String, _
     Optional ByVal pOrder As String = "", _
     Optional ByVal pFilter As String = "", _
     Optional ByVal pFields As String = "", _
     Optional ByVal pType As SAFRecordSetType = SAFRecordSetType.sOpenAsynchronous) As ISAFObject
    ReadOnly Property StructureModificationDate() As Date
    Function NewObject(ByRef obj As String) As ISAFObject
End Interface
