''' <summary>
''' Holds program-wide state as public module fields, so any code in the project can read or assign
''' them without qualification or an instance. Only the initials field has a starting value. Every
''' other string is Nothing, every flag False and every number zero until some other code assigns
''' it, so a reader must not assume a value has been set.
''' </summary>
Module modPublicVars
    Public strPublicConnectionString As String
    Public strPublicStartupDir As String
    Public strPathToApp As String
    Public strSettingsConnectionString As String
    Public strPublicSoftwareType As String
    Public strPublicVehicleQuickAddCalledFrom As String
    Public strPublicCompanyName As String
    Public strOnlineConnectionString As String
    Public strConnectionString As String
    Public strReportsConnectionString As String
    Public strPublicOrderType As String
    Public strPublicPictureAddEditCalledFrom As String
    Public strServerPath As String
    Public strPublicRptConnectionString As String
    Public strPublicfrmCustomersModCalledFrom As String
    Public strPublicfrmSuppliersMainCalledFrom As String
    Public booTraining As Boolean
    Public booPublicSecondTaxApplyOnFirst As Boolean
    Public strPublicReportsConnectionString As String
    Public strPublicReportName As String
    Public strPublicFrmRptPartialPayReceiptCalledFrom As String
    Public strPublicPathToApp As String
    Public strPublicFooterType As String
    ''' <summary>
    ''' Both rates are Double and stay zero until assigned.
    ''' </summary>
    Public dblPublicTax1Rate, dblPublicTax2Rate As Double
    ''' <summary>
    ''' In VB.NET a comma list before one As clause gives every name that type, so all five flags
    ''' are Boolean.
    ''' </summary>
    Public booPublicSecurityAllowView, booPublicSecurityAllowModify, booPublicValidateLogin, booPublicTrial, booPublicFirstRun As Boolean
    ''' <summary>
    ''' Under the same rule all six names here are String.
    ''' </summary>
    Public strPublicLoginID, strPublicLoadedForm, strPublicAppType, strPublicFirstRunForm, strPublicProcedureName, strPublicErrorSendEmailMessage As String
    Public intPublicRoundingDecimalPlaces As Integer
    Public strPublicItemType, strPublicAppID, strPublicRegistryKey, strPublicBusinessName, strPublicItemsListReportType As String
    Public strPublicAppName, strPublicRptInvoiceCalledFrom, strPublicDrasaNiaConnectionString, strPublicError As String
    Public strPublicDataSource, strPublicDataUserID, strPublicDataPassword As String ' These three variables are to be used to make 
    ' a dynamic connection string as well as to be used to create a new report
    Public strPublicAppInitials As String = "Ai"
    Public strPublicLogFileLocation As String
End Module
