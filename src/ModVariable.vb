''' <summary>
''' Holds program-wide shared values (connection and database settings, login and company context,
''' running purchase and currency amounts) and creates the late-bound accounting COM object that
''' other code reaches through AccountsDLL.
''' </summary>
Module ModVariable
    ''' <summary>
    ''' Set once, when the module is first initialised, from the application's directory.
    ''' </summary>
    Public STR_MYAPP_PATH As String = My.Application.Info.DirectoryPath
    Public sDateSpliter As String = "'"
    Public ExcelPath As String = ""
    ''' <summary>
    ''' Declared As Object, so its calls are resolved at run time.
    ''' </summary>
    Public AccountsDLL As Object
    Public SQLCONN As classConnection
    Public PRODUCT_NAME As String
    Public dbname As String
    Public INSTANCE As String
    Public tablename As String
    Public sheetName As String
    Public Transporter_LedgerAmt As Double = 0
    Public AddnPayableLedgercode As Integer = 0
    Public APimport As String
    Public AcType As Integer
    Public SupplierNetAmt As Double = 0
    Public InvoiceAmount As Double = 0
    Public Exp_Currency_Value As Integer = 1
    Public Base_Currency_Value As Integer = 1
    Public Instrument_id As Integer = 0
    Public Base_Currency_ID As Integer = 1
    Public strLogin As String
    Public iscreentype As Integer = 1
    Public iPurType As Integer = 1
    Public counterName As String
    Public Vno As Integer
    Public companyId As Integer
    Public divisionID As Integer
    Public LocationId As Integer

    ''' <summary>
    ''' Drops any earlier object, creates the COM class by ProgID, then calls tracdbconnection with
    ''' "RPOS7"; run it before using AccountsDLL.
    ''' </summary>
    Public Sub CreateAccObject()
        AccountsDLL = Nothing
        AccountsDLL = CreateObject("RayAccountsRPOS7.clsGFTAccounts")
        AccountsDLL.tracdbconnection("RPOS7")
    End Sub
    ''' <summary>
    ''' Holds today's date with the time stripped, taken when the module initialises.
    ''' </summary>
    Public DTPmrcdt As Date = Now.Date
    Public Editvno As Integer
    Public txtmrcno As String
    Public TxtPurSeqNo As String
End Module
