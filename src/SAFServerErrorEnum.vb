Imports System.Runtime.InteropServices

<Guid("07A30791-614C-4B45-94D6-E4794FFE3564"), ComVisible(True)> _
Public Enum SAFServerErrorEnum
	''' <summary>
	''' vbObjectError + 512; this run ends at sDependentRecordsExist, +525.
	''' </summary>
	sServerRestartNeeded = -2147220992 'server restart is needed to start functioning normally
	sWarning 'warning message to the user
	sAssignNothing 'tried to assign object to array or set value to array of objects
	sNoUpdateFlag 'tried to update object which has no update flag
	sNoDeleteFlag 'tried to delete object which has no delete flag
	sExclusiveOpenNeeded 'database was opened non exclusively
	sUserAdd 'failed to add db user
	sUserDelete 'failed to delete db user
	sUserUpdate 'failed to update db user
	sInsufficientRights 'insufficient rights to access resource
	sErrWriteOnceField 'WriteOnce field error
	sErrReadOnlyField 'ReadOnly field error
	sUniqueField 'unique field constraint violation
	sDependentRecordsExist 'update or delete dependent records exist
	''' <summary>
	''' vbObjectError + 612. The explicit values at sISAFObjectNotFound and sOldDatabaseClient carry
	''' on this run with no gap, up to +630.
	''' </summary>
	sDatabaseError = -2147220892 'general database error
	sInvalidDBUser 'invalid database user name
	sInvalidDBPassword 'invalid database user password
	sInvalidUser 'invalid user name
	sInvalidUserPassword 'invalid user password
	sTranslationError 'error in script translation
	sEvaluatorError     'error in parameter of function evaluator
	sOldDatabaseStructure 'SAF requires updated database structure
	sIncorrectSAFServerInit 'OLE object created in wrong way
    sFieldNotFound         'field not found
    sISAFObjectNotFound = -2147220882  'ISAFObject is not found in object list
	sSystemDBNotFound 'SystemDB is not found in Server attributes
	sDatabaseNotFound 'Database is not found in Server attributes
	sCrypkeyError 'Crypkey error
	sTooManyUsers 'Too many users according to the number authorized by license
    sAccessForbiddenByLicense 'Access forbidden to data by license
    sOldDatabaseClient = -2147220876   'Old database client
	sDuplicateUser 'duplicate user in the user list
	sWEBUserNeeded 'WEB user must be connected before object connection
    ''' <summary>
    ''' vbObjectError + 713; this run ends at sRentExpiredError, +721.
    ''' </summary>
    sCreateDocIDTableError = -2147220791
	sInsertDocIDsError
	sCanNotDelete 'delete not allowed in application
	sRecordIsDeleted 'record is deleted
	sRecordIsChanged 'record is changed
    sUnsupportedDatabaseVersion
    sSubscriptionExpiredError
    sDatabaseLocked
    sRentExpiredError
End Enum
