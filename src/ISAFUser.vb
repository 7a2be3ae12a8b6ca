' COM contract for managing database users and groups. It adds, deletes and connects users and
' sets each user's table access and filters. Info is a write-only default property indexed by user
' name.
Imports System
Imports System.Runtime.InteropServices
Imports Mellaria.SAF.SAFParamsTypeLib

<InterfaceType(ComInterfaceType.InterfaceIsDual), Guid("C32ACA59-3FAD-4CBB-96D6-EA1F6A469F9C"), ComVisible(True)> _
Public Interface ISAFUser

	Function Add(ByVal pName As String, _
	 ByVal pPass As String, _
	 Optional ByVal pTableAccess As Object = Nothing, _
	 Optional ByVal pAdmin As Boolean = False, _
	 Optional ByVal pGroup As Boolean = False) As Boolean
	''' <summary>
	''' pParams is ByVal, unlike ISAFServer.Execute where it is ByRef, so the callee cannot replace
	''' the caller's reference.
	''' </summary>
	Function Execute(ByVal pName As String, _
	 ByVal pParams As ISAFParams) As Object
    Default WriteOnly Property Info(ByVal userName As String) As String
	Property Groups(ByVal userName As String) As Object
	ReadOnly Property Name() As String
    WriteOnly Property SAFConnect() As ISAFConnect
    ''' <summary>
    ''' Access is read and set per pair of user name and table name.
    ''' </summary>
    Property TableAccess(ByVal pUserName As String, _
                          ByVal pTableName As String) As AccessTypeEnum
    Property TableFilter(ByVal optionUserID As Integer, _
                          ByVal tableType As String) As String
    ReadOnly Property User(Optional ByVal userName As String = "") As ISAFObject
	ReadOnly Property UserID(Optional ByVal userName As String = "") As Integer

    Function ConnectUser(ByVal userName As String) As Boolean
    Function Delete(ByVal pName As String) As Boolean

End Interface
