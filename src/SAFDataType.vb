' Numbers the field data types a property can carry, with two link types at 1000 and 1001.
Imports System
Imports System.Runtime.InteropServices

<Guid("7737FCB3-4DAE-402B-916D-905A69A41354"), ComVisible(True)> _
Public Enum SAFDataType
    dbBoolean = 1
    dbByte                    '2
    ''' <summary>
    ''' This equals dbByte, and dbInteger after it carries on at 3.
    ''' </summary>
    dbVariableField = 2
    dbInteger                 '3
    dbLong                    '4
    dbCurrency                '5
    dbSingle                  '6
    dbDouble                  '7
    dbDate                    '8
    dbBinary                  '9
    dbText                    '10
    dbLongBinary              '11 (OLE Object)
    dbMemo                    '12
    dbGUID = 15
    dbAutoIncrField           '16
    ''' <summary>
    ''' This repeats dbAutoIncrField's 16, so the two cannot be told apart.
    ''' </summary>
    dbBigInt = 16
    dbVarBinary = 17
    dbChar = 18
    dbNumeric = 19
    dbDecimal = 20
    dbFloat = 21
    dbTime = 22
    dbTimeStamp = 23
    dbSAFLink = 1000
    dbSAFCopyLink = 1001
End Enum
