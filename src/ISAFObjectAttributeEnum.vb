' Gives the keys of a data object's attributes as integers that count up from 0, so each member's
' value is its position unless set outright. Adding or reordering a member renumbers every later
' key.
Imports System
Imports System.Runtime.InteropServices

<ComVisible(True), Guid("8630F83B-37FC-458F-83A0-D7F9986324DA")> _
Public Enum ISAFObjectAttributeEnum
	sReadOnly
	sForwardOnly
	sSettingSys_Flag
	sNoUserDelete
	sQueryName
	sQueryOrder
	sModifyStructure
	sNestedUpdate
	sReferencingField
	sWriteCache
	sCacheRowCount
	sAddEnabled
	sDeleteEnabled
	sUpdateEnabled
	sTableName
	sPercentPosition
	sIsDeleted
	sIsAdded
	sParentBookmark
	sScriptProxy
	sRealTablename
	sInheritQuery
	sIsValid
	sCacheLinks
	sRecursiveCache
	sSystemTable
	sWriteCacheRow
	sIsModified
	sHelpID
	sMoveRecordUp
	sMoveRecordDown
	sCanMoveRows
	sRecordsetType
	''' <summary>
	''' sSwapSign shares value 32 with sRecordsetType, so an integer key cannot tell them apart.
	''' </summary>
	sSwapSign = sRecordsetType
	sForceLinkRequery
	''' <summary>
	''' 34 is skipped, so this key is 35 and later members count on from there.
	''' </summary>
	sCacheUseID = 35
	sGlobalCacheObject
	sErrorDescription
	sLinksWithFind
	sLinkArray
	sCheckLinks
	sReplaceLinkID
	sSetCacheParent
	sIsFirst
	sIsLast
	sAbsolutePosition
	sLoadTableFields
	sSetFields
	sPassthrough
	sForceRecordRequery
	sInitFilter
	sRecordsetHints
	sActualCount
	sMaxRecords
	sDeleteLastCacheRow
	sIndexArray
	sArchiveFilter
	sNoCheckCategory
	sIsCacheObject
End Enum
