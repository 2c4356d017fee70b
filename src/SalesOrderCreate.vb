' Defines the window of a Windows Forms application: its controls as WithEvents fields, plus
' form-level state that its event handlers share, such as file names, run flags, fixed-size lookup
' arrays, mail objects and cached internal-ID strings. The constructor runs InitializeComponent to
' create the controls, and Dispose releases the component container before passing control to the
' base Form. The Imports let members of the class name web mail, OLE DB, ADODB, management and
' math types without qualifying them.
Imports System.Web
Imports System.Threading
Imports System.ComponentModel
Imports System.Management
Imports System.DBNull
Imports System.Data.OleDb
Imports System.Math
Imports ADODB
Imports System.Web.Mail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SalesOrderCreate
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses. Each field stays
    ''' Nothing until a control is assigned to it. Assigning a different control moves those
    ''' handlers to the new one.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CreateSchemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtAccount As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SkipCustomerInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StepThruToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DropOrdersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GetRecTSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkSavePwd As System.Windows.Forms.CheckBox
    Friend WithEvents CreateTestRecordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LGDevToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewExceptionsFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateSpicersPOFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents DeleteExceptionsFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnCreate856 As System.Windows.Forms.Button
    Friend WithEvents btnGetFTP As System.Windows.Forms.Button
    Friend WithEvents lblCurrentTime As System.Windows.Forms.Label
    Friend WithEvents AutomationSchedulerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EBayGetSellerTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents StopTimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartTimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtSalesInternalID As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents btnShip As System.Windows.Forms.Button
    Friend WithEvents DeleteLoginInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The unsized arrays stay Nothing until they are ReDim'd or assigned, so code must check them
    ''' before indexing.
    ''' </summary>
    Dim myArray() As String
    Dim myFileName As String
    Dim reasonFailed As String
    Dim myFileName2 As String
    Dim myFileExtension As String
    ''' <summary>
    ''' stepThru starts False, so processing runs without pausing unless something sets it.
    ''' </summary>
    Dim stepThru As Boolean = False
    Dim myFileType As String
    Dim myCountryArray() As String
    ''' <summary>
    ''' The base directory of the running AppDomain is read once, when the form instance is created.
    ''' Later uses get the same folder even if the working directory changes.
    ''' </summary>
    Dim myPath As String = System.AppDomain.CurrentDomain.BaseDirectory
    Dim TheFileToUploadIs As String
    Dim eCustomer As ezCustomer
    Dim eSalesOrder As ezSalesOrder
    ''' <summary>
    ''' VB array declarations give the upper index, not the length. eItemList therefore has 801
    ''' slots (0 to 800), each Nothing until filled. ePOList has 31 slots and myColorArray has 1501.
    ''' </summary>
    Dim eItemList(800) As ezItem
    Dim ePOList(30) As ezPO
    Dim myShopArray() As String
    Dim eOrder As ezSalesOrder
    Dim CustomerName As String
    Dim myTerms As String
    Dim myStartDate As String
    Dim myEndDate As String
    Dim myColorArray(1500) As String
    Dim myYahooFileToProcess As String
    ''' <summary>
    ''' The status flags start False, so a run counts as unsuccessful and not logged in until code
    ''' sets them.
    ''' </summary>
    Dim NoErrorsOnExit As Boolean = False
    Dim IsInvoiceSuccessful As Boolean = False
    Dim UserHasLoggedIn As Boolean = False
    Dim myEDIPath As String = ""
    Dim myPOCount As Integer
    ''' <summary>
    ''' obj and Attachment are only declared and stay Nothing until assigned. Mailmsg is created
    ''' along with the form, so every use on this instance shares one message object, including any
    ''' fields set on it earlier.
    ''' </summary>
    Dim obj As System.Web.Mail.SmtpMail
    Dim Attachment As System.Web.Mail.MailAttachment
    Dim Mailmsg As System.Web.Mail.MailMessage = New System.Web.Mail.MailMessage()
    ''' <summary>
    ''' These strings start empty rather than Nothing, so comparisons and concatenation on them work
    ''' before they are filled.
    ''' </summary>
    Dim sValrinorSalesRepInternal As String = ""
    Dim sValrinorCustomFormInternal As String = ""
    Dim sValrinorPriceLevelInternal As String = ""
    Dim sValrinorItemClassInternal As String = ""
    Dim sValrinorInvGLInternal As String = ""
    Dim sValrinorCOSGLInternal As String = ""
    Dim sValrinorRevGLInternal As String = ""
    Dim sValrinorDeptInternal As String = ""
    Dim sValrinorTaxCodeInternal As String = ""
    ''' <summary>
    ''' The expiration value is kept as text, so it must be converted before any date comparison.
    ''' </summary>
    Dim sExpirationDate As String = "6/20/2026"

    ''' <summary>
    ''' Field initializers run before this body, so myPath and Mailmsg already have values when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing is True), not on
            ' finalization. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
