Partial Class SalesOrderCreate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesOrderCreate))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomationSchedulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunAutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateSchemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkipCustomerInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StepThruToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EBayGetSellerTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetRecTSTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateTestRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateSpicersPOFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteLoginInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LGDevToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewExceptionsFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteExceptionsFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FtpFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtAccount = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSavePwd = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.btnGetFTP = New System.Windows.Forms.Button()
        Me.btnShip = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btnCreate856 = New System.Windows.Forms.Button()
        Me.lblCurrentTime = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.txtSalesInternalID = New System.Windows.Forms.TextBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.btnCreateSalesOrder = New System.Windows.Forms.Button()
        Me.btnCreate997 = New System.Windows.Forms.Button()
        Me.tmrEvents = New System.Windows.Forms.Timer(Me.components)
        Me.grpSetTimes = New System.Windows.Forms.GroupBox()
        Me.lblCurrentTime2 = New System.Windows.Forms.Label()
        Me.lstCompletedJobs = New System.Windows.Forms.ListBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.txtEvents = New System.Windows.Forms.TextBox()
        Me.lblNextFireTime = New System.Windows.Forms.Label()
        Me.lblJobToFire = New System.Windows.Forms.Label()
        Me.txtNextFireTime = New System.Windows.Forms.TextBox()
        Me.txtJobToFire = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.btnShipConfirm856 = New System.Windows.Forms.Button()
        Me.btnInvoice810 = New System.Windows.Forms.Button()
        Me.grpEmail = New System.Windows.Forms.GroupBox()
        Me.btnX2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSMTPServer = New System.Windows.Forms.TextBox()
        Me.txtFromDisplayName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkFormat = New System.Windows.Forms.CheckBox()
        Me.lblAttachment = New System.Windows.Forms.Label()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.lstAttachment = New System.Windows.Forms.ListBox()
        Me.btnSub855 = New System.Windows.Forms.Button()
        Me.btnCancel855 = New System.Windows.Forms.Button()
        Me.btnCredit810 = New System.Windows.Forms.Button()
        Me.grpDSSI = New System.Windows.Forms.GroupBox()
        Me.grpProcurement = New System.Windows.Forms.GroupBox()
        Me.btnProcurementCredit810s = New System.Windows.Forms.Button()
        Me.btnProcurement810 = New System.Windows.Forms.Button()
        Me.btnProcurement850 = New System.Windows.Forms.Button()
        Me.grpDSMI = New System.Windows.Forms.GroupBox()
        Me.btnDSMICredit810 = New System.Windows.Forms.Button()
        Me.btnDSMI810 = New System.Windows.Forms.Button()
        Me.btnDSMI850 = New System.Windows.Forms.Button()
        Me.grpOrvis = New System.Windows.Forms.GroupBox()
        Me.btn846 = New System.Windows.Forms.Button()
        Me.btnOrvisQuantityUpdate = New System.Windows.Forms.Button()
        Me.btnOrvis810 = New System.Windows.Forms.Button()
        Me.btnOrvis856 = New System.Windows.Forms.Button()
        Me.btnOrvis850 = New System.Windows.Forms.Button()
        Me.grpLogicBlock = New System.Windows.Forms.GroupBox()
        Me.btnShipConfirm = New System.Windows.Forms.Button()
        Me.btnGetLogicBlockOrders = New System.Windows.Forms.Button()
        Me.grpGiza = New System.Windows.Forms.GroupBox()
        Me.btnGizaOpenFeed = New System.Windows.Forms.Button()
        Me.btnGizaProcessFeed = New System.Windows.Forms.Button()
        Me.txtTokenSecret = New System.Windows.Forms.TextBox()
        Me.txtConsumerSecret = New System.Windows.Forms.TextBox()
        Me.txtTokenID = New System.Windows.Forms.TextBox()
        Me.txtConsumer = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSetTimes.SuspendLayout()
        Me.grpEmail.SuspendLayout()
        Me.grpDSSI.SuspendLayout()
        Me.grpProcurement.SuspendLayout()
        Me.grpDSMI.SuspendLayout()
        Me.grpOrvis.SuspendLayout()
        Me.grpLogicBlock.SuspendLayout()
        Me.grpGiza.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DropOrdersToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(692, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.CheckOnClick = True
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.AutomationSchedulerToolStripMenuItem, Me.StopTimerToolStripMenuItem, Me.StartTimerToolStripMenuItem, Me.RunAutoToolStripMenuItem, Me.CreateSchemaToolStripMenuItem, Me.SkipCustomerInputToolStripMenuItem, Me.StepThruToolStripMenuItem, Me.EBayGetSellerTransactionsToolStripMenuItem, Me.GetRecTSTToolStripMenuItem, Me.CreateTestRecordToolStripMenuItem, Me.CreateSpicersPOFileToolStripMenuItem, Me.DeleteLoginInfoToolStripMenuItem, Me.LGDevToolStripMenuItem, Me.ToolStripSeparator1, Me.ViewExceptionsFilesToolStripMenuItem, Me.DeleteExceptionsFilesToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem, Me.TestRegisterToolStripMenuItem, Me.FtpFormToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        Me.OpenToolStripMenuItem.Visible = False
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        Me.SaveToolStripMenuItem.Visible = False
        '
        'AutomationSchedulerToolStripMenuItem
        '
        Me.AutomationSchedulerToolStripMenuItem.Name = "AutomationSchedulerToolStripMenuItem"
        Me.AutomationSchedulerToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AutomationSchedulerToolStripMenuItem.Text = "Automation Scheduler"
        Me.AutomationSchedulerToolStripMenuItem.Visible = False
        '
        'StopTimerToolStripMenuItem
        '
        Me.StopTimerToolStripMenuItem.Name = "StopTimerToolStripMenuItem"
        Me.StopTimerToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.StopTimerToolStripMenuItem.Text = "Stop Timer"
        Me.StopTimerToolStripMenuItem.Visible = False
        '
        'StartTimerToolStripMenuItem
        '
        Me.StartTimerToolStripMenuItem.Name = "StartTimerToolStripMenuItem"
        Me.StartTimerToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.StartTimerToolStripMenuItem.Text = "Start Timer"
        Me.StartTimerToolStripMenuItem.Visible = False
        '
        'RunAutoToolStripMenuItem
        '
        Me.RunAutoToolStripMenuItem.Name = "RunAutoToolStripMenuItem"
        Me.RunAutoToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.RunAutoToolStripMenuItem.Text = "Run Auto"
        Me.RunAutoToolStripMenuItem.Visible = False
        '
        'CreateSchemaToolStripMenuItem
        '
        Me.CreateSchemaToolStripMenuItem.Enabled = False
        Me.CreateSchemaToolStripMenuItem.Name = "CreateSchemaToolStripMenuItem"
        Me.CreateSchemaToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CreateSchemaToolStripMenuItem.Text = "Create Schema"
        Me.CreateSchemaToolStripMenuItem.Visible = False
        '
        'SkipCustomerInputToolStripMenuItem
        '
        Me.SkipCustomerInputToolStripMenuItem.Name = "SkipCustomerInputToolStripMenuItem"
        Me.SkipCustomerInputToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.SkipCustomerInputToolStripMenuItem.Text = "Skip Customer Input"
        Me.SkipCustomerInputToolStripMenuItem.Visible = False
        '
        'StepThruToolStripMenuItem
        '
        Me.StepThruToolStripMenuItem.Name = "StepThruToolStripMenuItem"
        Me.StepThruToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.StepThruToolStripMenuItem.Text = "Step Thru"
        Me.StepThruToolStripMenuItem.Visible = False
        '
        'EBayGetSellerTransactionsToolStripMenuItem
        '
        Me.EBayGetSellerTransactionsToolStripMenuItem.Name = "EBayGetSellerTransactionsToolStripMenuItem"
        Me.EBayGetSellerTransactionsToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.EBayGetSellerTransactionsToolStripMenuItem.Text = "eBayGetSellerTransactions"
        Me.EBayGetSellerTransactionsToolStripMenuItem.Visible = False
        '
        'GetRecTSTToolStripMenuItem
        '
        Me.GetRecTSTToolStripMenuItem.Name = "GetRecTSTToolStripMenuItem"
        Me.GetRecTSTToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.GetRecTSTToolStripMenuItem.Text = "GetRec_TST"
        Me.GetRecTSTToolStripMenuItem.Visible = False
        '
        'CreateTestRecordToolStripMenuItem
        '
        Me.CreateTestRecordToolStripMenuItem.Name = "CreateTestRecordToolStripMenuItem"
        Me.CreateTestRecordToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CreateTestRecordToolStripMenuItem.Text = "Create Test Record"
        Me.CreateTestRecordToolStripMenuItem.Visible = False
        '
        'CreateSpicersPOFileToolStripMenuItem
        '
        Me.CreateSpicersPOFileToolStripMenuItem.Name = "CreateSpicersPOFileToolStripMenuItem"
        Me.CreateSpicersPOFileToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CreateSpicersPOFileToolStripMenuItem.Text = "Create Spicers PO File"
        Me.CreateSpicersPOFileToolStripMenuItem.Visible = False
        '
        'DeleteLoginInfoToolStripMenuItem
        '
        Me.DeleteLoginInfoToolStripMenuItem.Name = "DeleteLoginInfoToolStripMenuItem"
        Me.DeleteLoginInfoToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DeleteLoginInfoToolStripMenuItem.Text = "Delete Login Info"
        Me.DeleteLoginInfoToolStripMenuItem.Visible = False
        '
        'LGDevToolStripMenuItem
        '
        Me.LGDevToolStripMenuItem.Name = "LGDevToolStripMenuItem"
        Me.LGDevToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.LGDevToolStripMenuItem.Text = "LG_Dev"
        Me.LGDevToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(208, 6)
        Me.ToolStripSeparator1.Visible = False
        '
        'ViewExceptionsFilesToolStripMenuItem
        '
        Me.ViewExceptionsFilesToolStripMenuItem.Name = "ViewExceptionsFilesToolStripMenuItem"
        Me.ViewExceptionsFilesToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ViewExceptionsFilesToolStripMenuItem.Text = "View Exceptions Files"
        Me.ViewExceptionsFilesToolStripMenuItem.Visible = False
        '
        'DeleteExceptionsFilesToolStripMenuItem
        '
        Me.DeleteExceptionsFilesToolStripMenuItem.Name = "DeleteExceptionsFilesToolStripMenuItem"
        Me.DeleteExceptionsFilesToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.DeleteExceptionsFilesToolStripMenuItem.Text = "Delete Exceptions Files"
        Me.DeleteExceptionsFilesToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(208, 6)
        Me.ToolStripSeparator2.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'TestRegisterToolStripMenuItem
        '
        Me.TestRegisterToolStripMenuItem.Name = "TestRegisterToolStripMenuItem"
        Me.TestRegisterToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.TestRegisterToolStripMenuItem.Text = "Test Register"
        Me.TestRegisterToolStripMenuItem.Visible = False
        '
        'FtpFormToolStripMenuItem
        '
        Me.FtpFormToolStripMenuItem.Name = "FtpFormToolStripMenuItem"
        Me.FtpFormToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.FtpFormToolStripMenuItem.Text = "ftpForm"
        Me.FtpFormToolStripMenuItem.Visible = False
        '
        'DropOrdersToolStripMenuItem
        '
        Me.DropOrdersToolStripMenuItem.Enabled = False
        Me.DropOrdersToolStripMenuItem.Name = "DropOrdersToolStripMenuItem"
        Me.DropOrdersToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.DropOrdersToolStripMenuItem.Text = "Drop Orders"
        Me.DropOrdersToolStripMenuItem.Visible = False
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "A&bout"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(18, 53)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(385, 173)
        Me.ListBox1.TabIndex = 2
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(409, 76)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(252, 121)
        Me.ListBox2.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(586, 405)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Print to File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 38)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(645, 10)
        Me.ProgressBar1.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(409, 54)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(252, 20)
        Me.TextBox1.TabIndex = 6
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(177, 48)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(100, 20)
        Me.txtEmail.TabIndex = 1
        '
        'txtAccount
        '
        Me.txtAccount.Enabled = False
        Me.txtAccount.Location = New System.Drawing.Point(177, 74)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAccount.ReadOnly = True
        Me.txtAccount.Size = New System.Drawing.Size(100, 20)
        Me.txtAccount.TabIndex = 2
        Me.txtAccount.Text = "YOUR_ACCOUNT_ID"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(118, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "UserID"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(111, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Account"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(177, 100)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtPassword.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(112, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Password"
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(208, 130)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 25)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Login"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.chkSavePwd)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtAccount)
        Me.GroupBox1.Controls.Add(Me.txtEmail)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(391, 177)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Login"
        '
        'chkSavePwd
        '
        Me.chkSavePwd.AutoSize = True
        Me.chkSavePwd.Location = New System.Drawing.Point(83, 138)
        Me.chkSavePwd.Name = "chkSavePwd"
        Me.chkSavePwd.Size = New System.Drawing.Size(100, 17)
        Me.chkSavePwd.TabIndex = 47
        Me.chkSavePwd.Text = "Save Password"
        Me.chkSavePwd.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.btnGetFTP)
        Me.GroupBox2.Controls.Add(Me.btnShip)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 375)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(672, 149)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(397, 186)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(74, 23)
        Me.Button7.TabIndex = 47
        Me.Button7.Text = "Clear"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(490, 186)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 46
        Me.Button6.Text = "Append"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(586, 186)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 45
        Me.Button5.Text = "Save XML"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.AllowDrop = True
        Me.TextBox3.Location = New System.Drawing.Point(325, 19)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(336, 161)
        Me.TextBox3.TabIndex = 44
        Me.TextBox3.WordWrap = False
        '
        'TextBox2
        '
        Me.TextBox2.AllowDrop = True
        Me.TextBox2.Location = New System.Drawing.Point(15, 19)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(304, 161)
        Me.TextBox2.TabIndex = 43
        Me.TextBox2.WordWrap = False
        '
        'btnGetFTP
        '
        Me.btnGetFTP.Location = New System.Drawing.Point(202, 0)
        Me.btnGetFTP.Name = "btnGetFTP"
        Me.btnGetFTP.Size = New System.Drawing.Size(75, 23)
        Me.btnGetFTP.TabIndex = 54
        Me.btnGetFTP.Text = "btnGetFTP"
        Me.btnGetFTP.UseVisualStyleBackColor = True
        '
        'btnShip
        '
        Me.btnShip.Location = New System.Drawing.Point(396, 0)
        Me.btnShip.Name = "btnShip"
        Me.btnShip.Size = New System.Drawing.Size(75, 23)
        Me.btnShip.TabIndex = 60
        Me.btnShip.Text = "Ship Update"
        Me.btnShip.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(409, 408)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 17)
        Me.Button8.TabIndex = 49
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(502, 407)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 18)
        Me.Button9.TabIndex = 50
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(586, 379)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 51
        Me.Button10.Text = "PO File"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'btnCreate856
        '
        Me.btnCreate856.Location = New System.Drawing.Point(72, 435)
        Me.btnCreate856.Name = "btnCreate856"
        Me.btnCreate856.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate856.TabIndex = 52
        Me.btnCreate856.Text = "Create 856"
        Me.btnCreate856.UseVisualStyleBackColor = True
        '
        'lblCurrentTime
        '
        Me.lblCurrentTime.AutoSize = True
        Me.lblCurrentTime.Location = New System.Drawing.Point(621, 469)
        Me.lblCurrentTime.Name = "lblCurrentTime"
        Me.lblCurrentTime.Size = New System.Drawing.Size(67, 13)
        Me.lblCurrentTime.TabIndex = 56
        Me.lblCurrentTime.Text = "Current Time"
        '
        'txtSalesInternalID
        '
        Me.txtSalesInternalID.Location = New System.Drawing.Point(18, 438)
        Me.txtSalesInternalID.Name = "txtSalesInternalID"
        Me.txtSalesInternalID.Size = New System.Drawing.Size(48, 20)
        Me.txtSalesInternalID.TabIndex = 57
        Me.txtSalesInternalID.Text = "0"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(18, 493)
        Me.TrackBar1.Maximum = 20
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(661, 45)
        Me.TrackBar1.TabIndex = 58
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(452, 435)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(107, 23)
        Me.Button11.TabIndex = 59
        Me.Button11.Text = "Timer Tick"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'btnCreateSalesOrder
        '
        Me.btnCreateSalesOrder.Location = New System.Drawing.Point(153, 435)
        Me.btnCreateSalesOrder.Name = "btnCreateSalesOrder"
        Me.btnCreateSalesOrder.Size = New System.Drawing.Size(131, 23)
        Me.btnCreateSalesOrder.TabIndex = 61
        Me.btnCreateSalesOrder.Text = "Create SO from 850"
        Me.btnCreateSalesOrder.UseVisualStyleBackColor = True
        '
        'btnCreate997
        '
        Me.btnCreate997.Enabled = False
        Me.btnCreate997.Location = New System.Drawing.Point(419, 378)
        Me.btnCreate997.Name = "btnCreate997"
        Me.btnCreate997.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate997.TabIndex = 62
        Me.btnCreate997.Text = "Create 997"
        Me.btnCreate997.UseVisualStyleBackColor = True
        '
        'tmrEvents
        '
        Me.tmrEvents.Enabled = True
        Me.tmrEvents.Interval = 1000
        '
        'grpSetTimes
        '
        Me.grpSetTimes.Controls.Add(Me.lblCurrentTime2)
        Me.grpSetTimes.Controls.Add(Me.lstCompletedJobs)
        Me.grpSetTimes.Controls.Add(Me.Button15)
        Me.grpSetTimes.Controls.Add(Me.txtEvents)
        Me.grpSetTimes.Controls.Add(Me.lblNextFireTime)
        Me.grpSetTimes.Controls.Add(Me.lblJobToFire)
        Me.grpSetTimes.Controls.Add(Me.txtNextFireTime)
        Me.grpSetTimes.Controls.Add(Me.txtJobToFire)
        Me.grpSetTimes.Location = New System.Drawing.Point(404, 144)
        Me.grpSetTimes.Name = "grpSetTimes"
        Me.grpSetTimes.Size = New System.Drawing.Size(296, 226)
        Me.grpSetTimes.TabIndex = 72
        Me.grpSetTimes.TabStop = False
        Me.grpSetTimes.Text = "Scheduler"
        Me.grpSetTimes.Visible = False
        '
        'lblCurrentTime2
        '
        Me.lblCurrentTime2.AutoSize = True
        Me.lblCurrentTime2.Location = New System.Drawing.Point(139, 74)
        Me.lblCurrentTime2.Name = "lblCurrentTime2"
        Me.lblCurrentTime2.Size = New System.Drawing.Size(39, 13)
        Me.lblCurrentTime2.TabIndex = 9
        Me.lblCurrentTime2.Text = "Label1"
        '
        'lstCompletedJobs
        '
        Me.lstCompletedJobs.FormattingEnabled = True
        Me.lstCompletedJobs.Location = New System.Drawing.Point(6, 152)
        Me.lstCompletedJobs.Name = "lstCompletedJobs"
        Me.lstCompletedJobs.Size = New System.Drawing.Size(281, 56)
        Me.lstCompletedJobs.TabIndex = 7
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(266, 11)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(20, 23)
        Me.Button15.TabIndex = 8
        Me.Button15.Text = "X"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'txtEvents
        '
        Me.txtEvents.Location = New System.Drawing.Point(6, 97)
        Me.txtEvents.Multiline = True
        Me.txtEvents.Name = "txtEvents"
        Me.txtEvents.Size = New System.Drawing.Size(281, 49)
        Me.txtEvents.TabIndex = 3
        '
        'lblNextFireTime
        '
        Me.lblNextFireTime.AutoSize = True
        Me.lblNextFireTime.Location = New System.Drawing.Point(3, 58)
        Me.lblNextFireTime.Name = "lblNextFireTime"
        Me.lblNextFireTime.Size = New System.Drawing.Size(68, 13)
        Me.lblNextFireTime.TabIndex = 6
        Me.lblNextFireTime.Text = "Next fire time"
        '
        'lblJobToFire
        '
        Me.lblJobToFire.AutoSize = True
        Me.lblJobToFire.Location = New System.Drawing.Point(6, 19)
        Me.lblJobToFire.Name = "lblJobToFire"
        Me.lblJobToFire.Size = New System.Drawing.Size(53, 13)
        Me.lblJobToFire.TabIndex = 5
        Me.lblJobToFire.Text = "Job to fire"
        '
        'txtNextFireTime
        '
        Me.txtNextFireTime.Location = New System.Drawing.Point(6, 71)
        Me.txtNextFireTime.Name = "txtNextFireTime"
        Me.txtNextFireTime.Size = New System.Drawing.Size(100, 20)
        Me.txtNextFireTime.TabIndex = 2
        '
        'txtJobToFire
        '
        Me.txtJobToFire.Location = New System.Drawing.Point(6, 35)
        Me.txtJobToFire.Name = "txtJobToFire"
        Me.txtJobToFire.Size = New System.Drawing.Size(100, 20)
        Me.txtJobToFire.TabIndex = 4
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(371, 436)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 73
        Me.Button14.Text = "dont push"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(6, 19)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(97, 23)
        Me.Button12.TabIndex = 74
        Me.Button12.Text = "<<<850>>>"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'btnShipConfirm856
        '
        Me.btnShipConfirm856.Location = New System.Drawing.Point(33, 380)
        Me.btnShipConfirm856.Name = "btnShipConfirm856"
        Me.btnShipConfirm856.Size = New System.Drawing.Size(75, 23)
        Me.btnShipConfirm856.TabIndex = 75
        Me.btnShipConfirm856.Text = "<<<856>>>"
        Me.btnShipConfirm856.UseVisualStyleBackColor = True
        '
        'btnInvoice810
        '
        Me.btnInvoice810.Location = New System.Drawing.Point(110, 19)
        Me.btnInvoice810.Name = "btnInvoice810"
        Me.btnInvoice810.Size = New System.Drawing.Size(72, 23)
        Me.btnInvoice810.TabIndex = 76
        Me.btnInvoice810.Text = "<<<810>>>"
        Me.btnInvoice810.UseVisualStyleBackColor = True
        '
        'grpEmail
        '
        Me.grpEmail.Controls.Add(Me.btnX2)
        Me.grpEmail.Controls.Add(Me.Label5)
        Me.grpEmail.Controls.Add(Me.btnRemove)
        Me.grpEmail.Controls.Add(Me.txtFrom)
        Me.grpEmail.Controls.Add(Me.btnAdd)
        Me.grpEmail.Controls.Add(Me.Label3)
        Me.grpEmail.Controls.Add(Me.txtSMTPServer)
        Me.grpEmail.Controls.Add(Me.txtFromDisplayName)
        Me.grpEmail.Controls.Add(Me.Label2)
        Me.grpEmail.Controls.Add(Me.Label4)
        Me.grpEmail.Controls.Add(Me.chkFormat)
        Me.grpEmail.Controls.Add(Me.lblAttachment)
        Me.grpEmail.Controls.Add(Me.btnSend)
        Me.grpEmail.Controls.Add(Me.Label6)
        Me.grpEmail.Controls.Add(Me.txtMessage)
        Me.grpEmail.Controls.Add(Me.Label7)
        Me.grpEmail.Controls.Add(Me.txtSubject)
        Me.grpEmail.Controls.Add(Me.txtTo)
        Me.grpEmail.Controls.Add(Me.lstAttachment)
        Me.grpEmail.Location = New System.Drawing.Point(458, 0)
        Me.grpEmail.Name = "grpEmail"
        Me.grpEmail.Size = New System.Drawing.Size(242, 370)
        Me.grpEmail.TabIndex = 83
        Me.grpEmail.TabStop = False
        Me.grpEmail.Text = "Email"
        Me.grpEmail.Visible = False
        '
        'btnX2
        '
        Me.btnX2.Location = New System.Drawing.Point(216, 9)
        Me.btnX2.Name = "btnX2"
        Me.btnX2.Size = New System.Drawing.Size(20, 23)
        Me.btnX2.TabIndex = 37
        Me.btnX2.Text = "X"
        Me.btnX2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "From"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(117, 258)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(118, 23)
        Me.btnRemove.TabIndex = 36
        Me.btnRemove.Text = "Remove Attachment"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(9, 30)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(194, 20)
        Me.txtFrom.TabIndex = 20
        Me.txtFrom.Text = "support@vendor.example"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(11, 258)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(93, 23)
        Me.btnAdd.TabIndex = 35
        Me.btnAdd.Text = "Add Attachment"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "From Display Name"
        '
        'txtSMTPServer
        '
        Me.txtSMTPServer.Location = New System.Drawing.Point(11, 232)
        Me.txtSMTPServer.Name = "txtSMTPServer"
        Me.txtSMTPServer.Size = New System.Drawing.Size(224, 20)
        Me.txtSMTPServer.TabIndex = 34
        Me.txtSMTPServer.Text = "mail.vendor.example"
        '
        'txtFromDisplayName
        '
        Me.txtFromDisplayName.Location = New System.Drawing.Point(9, 69)
        Me.txtFromDisplayName.Name = "txtFromDisplayName"
        Me.txtFromDisplayName.Size = New System.Drawing.Size(226, 20)
        Me.txtFromDisplayName.TabIndex = 22
        Me.txtFromDisplayName.Text = "DorreRia"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Smtp Server"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Recipient"
        '
        'chkFormat
        '
        Me.chkFormat.AutoSize = True
        Me.chkFormat.Checked = True
        Me.chkFormat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFormat.Location = New System.Drawing.Point(11, 348)
        Me.chkFormat.Name = "chkFormat"
        Me.chkFormat.Size = New System.Drawing.Size(99, 17)
        Me.chkFormat.TabIndex = 32
        Me.chkFormat.Text = "Send As HTML"
        Me.chkFormat.UseVisualStyleBackColor = True
        '
        'lblAttachment
        '
        Me.lblAttachment.AutoSize = True
        Me.lblAttachment.Location = New System.Drawing.Point(8, 166)
        Me.lblAttachment.Name = "lblAttachment"
        Me.lblAttachment.Size = New System.Drawing.Size(61, 13)
        Me.lblAttachment.TabIndex = 24
        Me.lblAttachment.Text = "Attachment"
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(158, 342)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(77, 23)
        Me.btnSend.TabIndex = 31
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Subject"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(9, 302)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMessage.Size = New System.Drawing.Size(226, 36)
        Me.txtMessage.TabIndex = 30
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 286)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Message"
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(9, 144)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(226, 20)
        Me.txtSubject.TabIndex = 29
        Me.txtSubject.Text = "Order Desk - Giza Status"
        '
        'txtTo
        '
        Me.txtTo.Location = New System.Drawing.Point(9, 108)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(226, 20)
        Me.txtTo.TabIndex = 27
        Me.txtTo.Text = "support@vendor.example"
        '
        'lstAttachment
        '
        Me.lstAttachment.FormattingEnabled = True
        Me.lstAttachment.Location = New System.Drawing.Point(9, 182)
        Me.lstAttachment.Name = "lstAttachment"
        Me.lstAttachment.Size = New System.Drawing.Size(226, 30)
        Me.lstAttachment.TabIndex = 28
        '
        'btnSub855
        '
        Me.btnSub855.Location = New System.Drawing.Point(6, 49)
        Me.btnSub855.Name = "btnSub855"
        Me.btnSub855.Size = New System.Drawing.Size(97, 23)
        Me.btnSub855.TabIndex = 84
        Me.btnSub855.Text = "Substitution 855s"
        Me.btnSub855.UseVisualStyleBackColor = True
        '
        'btnCancel855
        '
        Me.btnCancel855.Location = New System.Drawing.Point(6, 79)
        Me.btnCancel855.Name = "btnCancel855"
        Me.btnCancel855.Size = New System.Drawing.Size(97, 23)
        Me.btnCancel855.TabIndex = 85
        Me.btnCancel855.Text = "Cancellation855s"
        Me.btnCancel855.UseVisualStyleBackColor = True
        '
        'btnCredit810
        '
        Me.btnCredit810.Location = New System.Drawing.Point(110, 49)
        Me.btnCredit810.Name = "btnCredit810"
        Me.btnCredit810.Size = New System.Drawing.Size(72, 23)
        Me.btnCredit810.TabIndex = 86
        Me.btnCredit810.Text = "Credit 810s"
        Me.btnCredit810.UseVisualStyleBackColor = True
        '
        'grpDSSI
        '
        Me.grpDSSI.Controls.Add(Me.Button12)
        Me.grpDSSI.Controls.Add(Me.btnCredit810)
        Me.grpDSSI.Controls.Add(Me.btnInvoice810)
        Me.grpDSSI.Controls.Add(Me.btnCancel855)
        Me.grpDSSI.Controls.Add(Me.btnSub855)
        Me.grpDSSI.Location = New System.Drawing.Point(6, 383)
        Me.grpDSSI.Name = "grpDSSI"
        Me.grpDSSI.Size = New System.Drawing.Size(189, 115)
        Me.grpDSSI.TabIndex = 87
        Me.grpDSSI.TabStop = False
        Me.grpDSSI.Text = "DSSI"
        '
        'grpProcurement
        '
        Me.grpProcurement.Controls.Add(Me.btnProcurementCredit810s)
        Me.grpProcurement.Controls.Add(Me.btnProcurement810)
        Me.grpProcurement.Controls.Add(Me.btnProcurement850)
        Me.grpProcurement.Location = New System.Drawing.Point(205, 377)
        Me.grpProcurement.Name = "grpProcurement"
        Me.grpProcurement.Size = New System.Drawing.Size(90, 115)
        Me.grpProcurement.TabIndex = 88
        Me.grpProcurement.TabStop = False
        Me.grpProcurement.Text = "Procurement"
        '
        'btnProcurementCredit810s
        '
        Me.btnProcurementCredit810s.Location = New System.Drawing.Point(7, 79)
        Me.btnProcurementCredit810s.Name = "btnProcurementCredit810s"
        Me.btnProcurementCredit810s.Size = New System.Drawing.Size(75, 23)
        Me.btnProcurementCredit810s.TabIndex = 2
        Me.btnProcurementCredit810s.Text = "Credit 810s"
        Me.btnProcurementCredit810s.UseVisualStyleBackColor = True
        '
        'btnProcurement810
        '
        Me.btnProcurement810.Location = New System.Drawing.Point(6, 49)
        Me.btnProcurement810.Name = "btnProcurement810"
        Me.btnProcurement810.Size = New System.Drawing.Size(75, 23)
        Me.btnProcurement810.TabIndex = 1
        Me.btnProcurement810.Text = "<< 810 >>"
        Me.btnProcurement810.UseVisualStyleBackColor = True
        '
        'btnProcurement850
        '
        Me.btnProcurement850.Location = New System.Drawing.Point(7, 19)
        Me.btnProcurement850.Name = "btnProcurement850"
        Me.btnProcurement850.Size = New System.Drawing.Size(75, 23)
        Me.btnProcurement850.TabIndex = 0
        Me.btnProcurement850.Text = "<< 850 >>"
        Me.btnProcurement850.UseVisualStyleBackColor = True
        '
        'grpDSMI
        '
        Me.grpDSMI.Controls.Add(Me.btnDSMICredit810)
        Me.grpDSMI.Controls.Add(Me.btnDSMI810)
        Me.grpDSMI.Controls.Add(Me.btnDSMI850)
        Me.grpDSMI.Location = New System.Drawing.Point(301, 377)
        Me.grpDSMI.Name = "grpDSMI"
        Me.grpDSMI.Size = New System.Drawing.Size(95, 115)
        Me.grpDSMI.TabIndex = 89
        Me.grpDSMI.TabStop = False
        Me.grpDSMI.Text = "DirectSupply"
        '
        'btnDSMICredit810
        '
        Me.btnDSMICredit810.Location = New System.Drawing.Point(6, 79)
        Me.btnDSMICredit810.Name = "btnDSMICredit810"
        Me.btnDSMICredit810.Size = New System.Drawing.Size(83, 23)
        Me.btnDSMICredit810.TabIndex = 0
        Me.btnDSMICredit810.Text = "< Credit 810 >"
        Me.btnDSMICredit810.UseVisualStyleBackColor = True
        '
        'btnDSMI810
        '
        Me.btnDSMI810.Location = New System.Drawing.Point(6, 49)
        Me.btnDSMI810.Name = "btnDSMI810"
        Me.btnDSMI810.Size = New System.Drawing.Size(83, 23)
        Me.btnDSMI810.TabIndex = 0
        Me.btnDSMI810.Text = "<< 810 >>"
        Me.btnDSMI810.UseVisualStyleBackColor = True
        '
        'btnDSMI850
        '
        Me.btnDSMI850.Location = New System.Drawing.Point(6, 19)
        Me.btnDSMI850.Name = "btnDSMI850"
        Me.btnDSMI850.Size = New System.Drawing.Size(83, 23)
        Me.btnDSMI850.TabIndex = 0
        Me.btnDSMI850.Text = "<< 850 >>"
        Me.btnDSMI850.UseVisualStyleBackColor = True
        '
        'grpOrvis
        '
        Me.grpOrvis.Controls.Add(Me.btn846)
        Me.grpOrvis.Controls.Add(Me.btnOrvisQuantityUpdate)
        Me.grpOrvis.Controls.Add(Me.btnOrvis810)
        Me.grpOrvis.Controls.Add(Me.btnOrvis856)
        Me.grpOrvis.Controls.Add(Me.btnOrvis850)
        Me.grpOrvis.Location = New System.Drawing.Point(235, 377)
        Me.grpOrvis.Name = "grpOrvis"
        Me.grpOrvis.Size = New System.Drawing.Size(163, 74)
        Me.grpOrvis.TabIndex = 90
        Me.grpOrvis.TabStop = False
        Me.grpOrvis.Text = "Orvis"
        '
        'btn846
        '
        Me.btn846.Location = New System.Drawing.Point(84, 75)
        Me.btn846.Name = "btn846"
        Me.btn846.Size = New System.Drawing.Size(75, 23)
        Me.btn846.TabIndex = 91
        Me.btn846.Text = "<< 846 >>"
        Me.btn846.UseVisualStyleBackColor = True
        '
        'btnOrvisQuantityUpdate
        '
        Me.btnOrvisQuantityUpdate.Location = New System.Drawing.Point(84, 44)
        Me.btnOrvisQuantityUpdate.Name = "btnOrvisQuantityUpdate"
        Me.btnOrvisQuantityUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnOrvisQuantityUpdate.TabIndex = 92
        Me.btnOrvisQuantityUpdate.Text = "Qty Update"
        Me.btnOrvisQuantityUpdate.UseVisualStyleBackColor = True
        '
        'btnOrvis810
        '
        Me.btnOrvis810.Location = New System.Drawing.Point(5, 44)
        Me.btnOrvis810.Name = "btnOrvis810"
        Me.btnOrvis810.Size = New System.Drawing.Size(75, 23)
        Me.btnOrvis810.TabIndex = 1
        Me.btnOrvis810.Text = "<< 810 >>"
        Me.btnOrvis810.UseVisualStyleBackColor = True
        '
        'btnOrvis856
        '
        Me.btnOrvis856.Location = New System.Drawing.Point(84, 15)
        Me.btnOrvis856.Name = "btnOrvis856"
        Me.btnOrvis856.Size = New System.Drawing.Size(75, 23)
        Me.btnOrvis856.TabIndex = 1
        Me.btnOrvis856.Text = "<< 856 >>"
        Me.btnOrvis856.UseVisualStyleBackColor = True
        '
        'btnOrvis850
        '
        Me.btnOrvis850.Location = New System.Drawing.Point(5, 15)
        Me.btnOrvis850.Name = "btnOrvis850"
        Me.btnOrvis850.Size = New System.Drawing.Size(75, 23)
        Me.btnOrvis850.TabIndex = 0
        Me.btnOrvis850.Text = "<< 850 >>"
        Me.btnOrvis850.UseVisualStyleBackColor = True
        '
        'grpLogicBlock
        '
        Me.grpLogicBlock.Controls.Add(Me.btnShipConfirm)
        Me.grpLogicBlock.Controls.Add(Me.btnGetLogicBlockOrders)
        Me.grpLogicBlock.Location = New System.Drawing.Point(189, 370)
        Me.grpLogicBlock.Name = "grpLogicBlock"
        Me.grpLogicBlock.Size = New System.Drawing.Size(183, 61)
        Me.grpLogicBlock.TabIndex = 91
        Me.grpLogicBlock.TabStop = False
        Me.grpLogicBlock.Text = "LogicBlock"
        '
        'btnShipConfirm
        '
        Me.btnShipConfirm.Location = New System.Drawing.Point(90, 20)
        Me.btnShipConfirm.Name = "btnShipConfirm"
        Me.btnShipConfirm.Size = New System.Drawing.Size(86, 23)
        Me.btnShipConfirm.TabIndex = 1
        Me.btnShipConfirm.Text = "Ship Confirm"
        Me.btnShipConfirm.UseVisualStyleBackColor = True
        '
        'btnGetLogicBlockOrders
        '
        Me.btnGetLogicBlockOrders.Location = New System.Drawing.Point(7, 20)
        Me.btnGetLogicBlockOrders.Name = "btnGetLogicBlockOrders"
        Me.btnGetLogicBlockOrders.Size = New System.Drawing.Size(75, 23)
        Me.btnGetLogicBlockOrders.TabIndex = 0
        Me.btnGetLogicBlockOrders.Text = "Get Orders"
        Me.btnGetLogicBlockOrders.UseVisualStyleBackColor = True
        '
        'grpGiza
        '
        Me.grpGiza.Controls.Add(Me.btnGizaOpenFeed)
        Me.grpGiza.Controls.Add(Me.btnGizaProcessFeed)
        Me.grpGiza.Location = New System.Drawing.Point(12, 241)
        Me.grpGiza.Name = "grpGiza"
        Me.grpGiza.Size = New System.Drawing.Size(136, 84)
        Me.grpGiza.TabIndex = 92
        Me.grpGiza.TabStop = False
        Me.grpGiza.Text = "Giza"
        '
        'btnGizaOpenFeed
        '
        Me.btnGizaOpenFeed.Location = New System.Drawing.Point(7, 19)
        Me.btnGizaOpenFeed.Name = "btnGizaOpenFeed"
        Me.btnGizaOpenFeed.Size = New System.Drawing.Size(120, 23)
        Me.btnGizaOpenFeed.TabIndex = 2
        Me.btnGizaOpenFeed.Text = "Open Giza Feed"
        Me.btnGizaOpenFeed.UseVisualStyleBackColor = True
        '
        'btnGizaProcessFeed
        '
        Me.btnGizaProcessFeed.Location = New System.Drawing.Point(7, 48)
        Me.btnGizaProcessFeed.Name = "btnGizaProcessFeed"
        Me.btnGizaProcessFeed.Size = New System.Drawing.Size(120, 23)
        Me.btnGizaProcessFeed.TabIndex = 2
        Me.btnGizaProcessFeed.Text = "Process Giza Feed"
        Me.btnGizaProcessFeed.UseVisualStyleBackColor = True
        '
        'txtTokenSecret
        '
        Me.txtTokenSecret.Enabled = False
        Me.txtTokenSecret.Location = New System.Drawing.Point(158, 280)
        Me.txtTokenSecret.Name = "txtTokenSecret"
        Me.txtTokenSecret.Size = New System.Drawing.Size(232, 20)
        Me.txtTokenSecret.TabIndex = 103
        Me.txtTokenSecret.Text = "YOUR_TOKEN_SECRET"
        Me.txtTokenSecret.Visible = False
        '
        'txtConsumerSecret
        '
        Me.txtConsumerSecret.Enabled = False
        Me.txtConsumerSecret.Location = New System.Drawing.Point(158, 332)
        Me.txtConsumerSecret.Name = "txtConsumerSecret"
        Me.txtConsumerSecret.Size = New System.Drawing.Size(232, 20)
        Me.txtConsumerSecret.TabIndex = 102
        Me.txtConsumerSecret.Text = "YOUR_CONSUMER_SECRET"
        Me.txtConsumerSecret.Visible = False
        '
        'txtTokenID
        '
        Me.txtTokenID.Enabled = False
        Me.txtTokenID.Location = New System.Drawing.Point(158, 254)
        Me.txtTokenID.Name = "txtTokenID"
        Me.txtTokenID.Size = New System.Drawing.Size(232, 20)
        Me.txtTokenID.TabIndex = 104
        Me.txtTokenID.Text = "YOUR_TOKEN_ID"
        Me.txtTokenID.Visible = False
        '
        'txtConsumer
        '
        Me.txtConsumer.Enabled = False
        Me.txtConsumer.Location = New System.Drawing.Point(158, 306)
        Me.txtConsumer.Name = "txtConsumer"
        Me.txtConsumer.Size = New System.Drawing.Size(232, 20)
        Me.txtConsumer.TabIndex = 101
        Me.txtConsumer.Text = "YOUR_CONSUMER_KEY"
        Me.txtConsumer.Visible = False
        '
        'SalesOrderCreate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(692, 359)
        Me.Controls.Add(Me.txtTokenSecret)
        Me.Controls.Add(Me.txtConsumerSecret)
        Me.Controls.Add(Me.txtTokenID)
        Me.Controls.Add(Me.txtConsumer)
        Me.Controls.Add(Me.grpGiza)
        Me.Controls.Add(Me.grpLogicBlock)
        Me.Controls.Add(Me.grpOrvis)
        Me.Controls.Add(Me.grpDSMI)
        Me.Controls.Add(Me.grpEmail)
        Me.Controls.Add(Me.btnShipConfirm856)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.grpSetTimes)
        Me.Controls.Add(Me.btnCreate997)
        Me.Controls.Add(Me.btnCreateSalesOrder)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.txtSalesInternalID)
        Me.Controls.Add(Me.lblCurrentTime)
        Me.Controls.Add(Me.btnCreate856)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.grpDSSI)
        Me.Controls.Add(Me.grpProcurement)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(708, 398)
        Me.MinimumSize = New System.Drawing.Size(708, 398)
        Me.Name = "SalesOrderCreate"
        Me.Text = "DorreRia ©2008 Northwind Software - Netsuite-eBay Connector"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSetTimes.ResumeLayout(False)
        Me.grpSetTimes.PerformLayout()
        Me.grpEmail.ResumeLayout(False)
        Me.grpEmail.PerformLayout()
        Me.grpDSSI.ResumeLayout(False)
        Me.grpProcurement.ResumeLayout(False)
        Me.grpDSMI.ResumeLayout(False)
        Me.grpOrvis.ResumeLayout(False)
        Me.grpLogicBlock.ResumeLayout(False)
        Me.grpGiza.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
