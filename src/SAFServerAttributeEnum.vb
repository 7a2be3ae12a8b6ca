Imports System.Runtime.InteropServices

''' <summary>
''' Numbers attribute keys as sixty-nine consecutive implicit values, from sDBUser at 0 through
''' sManufacturingOrderCount at 68; for example sDemoMode, the ninth member, is 8. The values are
''' plain indexes, not bit flags, so two members cannot be combined into one value. The enum is
''' visible to COM and no member has an explicit value, so inserting or reordering a member shifts
''' every later number and changes the meaning of any number a caller already holds.
''' </summary>
<ComVisible(True), Guid("8EC765A5-EE98-4166-A145-CFA5D7231FE8")> _
Public Enum SAFServerAttributeEnum
    ''' <summary>
    ''' Value 0, the same value an unset index variable holds.
    ''' </summary>
    sDBUser
    sDBPassword
    sDAOSystemDB
    sDAOPassword
    sComponentInit
    sDefaultLanguage
    sKeyStatus
    sDocsAllowed
    sDemoMode
    sAccountancyEnabled
    sInvoicesEnabled
    sStoreEnabled
    sCapitalAssetsEnabled
    sPayrollEnabled
    sInvestmentsEnabled
    sRentEnabled
    sEmployeesEnabled
    sBudgetingEnabled
    sCurrencyEnabled
    sDimensionsEnabled
    sScreenDesignEnabled
    sScriptEnabled
    sMultilanguageEnabled
    sVBAScriptingEnabled
    sWEBLinkEnabled
    sOracleEnabled
    sSQLServerEnabled
    sRegTransfer
    sTransferIn
    sTransferOut
    sDocsCount
    sKillLicense
    sGetAppPath
    sAdminEnabled
    sDocImportEnabled
    sExcelImportEnabled
    sExtRegsEnabled
    sClosingRelEnabled
    sEMailEnabled
    sMultiBaseEnabled
    sIntrastatEnabled
    sFactoringImportEnabled
    sPDInvoiceTeleHansaEnabled
    sWImportEnabled
    sBookingImpExpEnabled
    sOtseKorrExpEnabled
    sTelemaEnabled
    sMobileJavaEnabled
    sKMA_PDA_Enabled
    sReceiptDFromConsignmentD
    sAdminTables
    sPayrollUsers
    sPayrollUsersCount
    sSubscriptionExpired
    sSubscriptionDate
    sE_Bills
    sFinanceCharge
    sPersonnelEnabled
    sPersonnelUsers
    sPersonnelUsersCount
    sPositioningEnabled
    sServiceEnabled
    sQlikViewEnabled
    sQlikViewUsers
    sQlikViewUsersCount
    sRentExpired
    sManufacturingEnabled
    sManufacturingOrders
    sManufacturingOrderCount
End Enum
