Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDotNetConnString = New System.Windows.Forms.TextBox()
        Me.txtVB6ConnString = New System.Windows.Forms.TextBox()
        Me.txtCustInqFilePath = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRMSCustomFilePath = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSocketListenCap = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSSHostIP = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboRxDiscount = New System.Windows.Forms.ComboBox()
        Me.Lbl_CustInqAcctLkupDetDisplay = New System.Windows.Forms.Label()
        Me.CBox_CustInqAcctLkupDetDisplay = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpMain = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtStoreName = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtStoreKey = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtWebService = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtStoreID = New System.Windows.Forms.TextBox()
        Me.cboPOSSystem = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtPOFUPTargetURL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDataTargetURL = New System.Windows.Forms.TextBox()
        Me.txtPOTargetURL = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tpBackEnd = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtIPAddress = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboLogLevel = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtRxCompoundCategory = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRxCategoryName = New System.Windows.Forms.TextBox()
        Me.cboStoreRx = New System.Windows.Forms.ComboBox()
        Me.txtRxDesc = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cboShowSubRx = New System.Windows.Forms.ComboBox()
        Me.tpCredit = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chkReqCvvZip = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtNLServUser = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtDID = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.chkSaveCards = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtTID = New System.Windows.Forms.TextBox()
        Me.cboNLProcessor = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtMID = New System.Windows.Forms.TextBox()
        Me.txtNLServURL = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtNLServPass = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtTenderNames = New System.Windows.Forms.TextBox()
        Me.txtMCPhone = New System.Windows.Forms.TextBox()
        Me.txtVisaPhone = New System.Windows.Forms.TextBox()
        Me.cbCCProcessor = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtRespTimeout = New System.Windows.Forms.TextBox()
        Me.txtMercMerchID = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtMercuryServers = New System.Windows.Forms.TextBox()
        Me.txtDiscPhone = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtMercWSTimeout = New System.Windows.Forms.TextBox()
        Me.txtAmexPhone = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtAmExSE = New System.Windows.Forms.TextBox()
        Me.tpPeripherals = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtCashBack3 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtCashBack2 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtCashBack1 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtCashBackLimit = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtScreen3 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtScreen2 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtScreen1 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.chkAllowCashBack = New System.Windows.Forms.CheckBox()
        Me.chkAcceptEBT = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboSigCapTimeout = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtSigImage = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.cboSigPad = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cboPinPad = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtComPort = New System.Windows.Forms.TextBox()
        Me.tpSS = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtCustFile = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtAuditorPort = New System.Windows.Forms.TextBox()
        Me.cboMessageVersion = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cboCheckdigit = New System.Windows.Forms.ComboBox()
        Me.cboSSEnabled = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cboPMSAcct = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkReturnCheck = New System.Windows.Forms.CheckBox()
        Me.chkPreventDupe = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.chkSuppressRx = New System.Windows.Forms.CheckBox()
        Me.chkSuda = New System.Windows.Forms.CheckBox()
        Me.chkEZCap = New System.Windows.Forms.CheckBox()
        Me.chkHipaa = New System.Windows.Forms.CheckBox()
        Me.chkRequestSigAcct = New System.Windows.Forms.CheckBox()
        Me.chkRequestSigCC = New System.Windows.Forms.CheckBox()
        Me.chkRequestSig = New System.Windows.Forms.CheckBox()
        Me.cboCheckUnsold = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tpMeth = New System.Windows.Forms.TabPage()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtMethCheckURL = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.cboDefaultStates = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtSiteID = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtPharmacyID = New System.Windows.Forms.TextBox()
        Me.txtNCPDP = New System.Windows.Forms.TextBox()
        Me.cboMethEnabled = New System.Windows.Forms.ComboBox()
        Me.btnSettings = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ssLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1.SuspendLayout()
        Me.tpMain.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpBackEnd.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tpCredit.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tpPeripherals.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tpSS.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.tpMeth.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DB Conn String for .NET:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "DB Conn String for VB6:"
        '
        'txtDotNetConnString
        '
        Me.txtDotNetConnString.Location = New System.Drawing.Point(140, 47)
        Me.txtDotNetConnString.Name = "txtDotNetConnString"
        Me.txtDotNetConnString.Size = New System.Drawing.Size(344, 20)
        Me.txtDotNetConnString.TabIndex = 1
        '
        'txtVB6ConnString
        '
        Me.txtVB6ConnString.Location = New System.Drawing.Point(140, 73)
        Me.txtVB6ConnString.Name = "txtVB6ConnString"
        Me.txtVB6ConnString.Size = New System.Drawing.Size(344, 20)
        Me.txtVB6ConnString.TabIndex = 2
        '
        'txtCustInqFilePath
        '
        Me.txtCustInqFilePath.Location = New System.Drawing.Point(141, 19)
        Me.txtCustInqFilePath.Name = "txtCustInqFilePath"
        Me.txtCustInqFilePath.Size = New System.Drawing.Size(344, 20)
        Me.txtCustInqFilePath.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Path to Application:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Log Priority Level:"
        '
        'txtRMSCustomFilePath
        '
        Me.txtRMSCustomFilePath.Location = New System.Drawing.Point(141, 46)
        Me.txtRMSCustomFilePath.Name = "txtRMSCustomFilePath"
        Me.txtRMSCustomFilePath.Size = New System.Drawing.Size(344, 20)
        Me.txtRMSCustomFilePath.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Path to RMS:"
        '
        'txtSocketListenCap
        '
        Me.txtSocketListenCap.Location = New System.Drawing.Point(140, 126)
        Me.txtSocketListenCap.Name = "txtSocketListenCap"
        Me.txtSocketListenCap.Size = New System.Drawing.Size(344, 20)
        Me.txtSocketListenCap.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(7, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Socket Listen Cap:"
        '
        'txtSSHostIP
        '
        Me.txtSSHostIP.Location = New System.Drawing.Point(140, 71)
        Me.txtSSHostIP.Name = "txtSSHostIP"
        Me.txtSSHostIP.Size = New System.Drawing.Size(344, 20)
        Me.txtSSHostIP.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(7, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "PMS Host IP:"
        Me.ToolTip1.SetToolTip(Me.Label8, "IP Address of PMS ")
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(296, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 16)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Check for Unsold Items:"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(296, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Check for HIPAA:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(296, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 16)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Check for EZ Caps:"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(296, 107)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 16)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "Check for Suda:"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(9, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 16)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Req. Sig Cap for Rx:"
        Me.ToolTip1.SetToolTip(Me.Label16, "Request signatures when Rx's are checked out?")
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(9, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 16)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "Allow Rx Discounts:"
        '
        'cboRxDiscount
        '
        Me.cboRxDiscount.FormattingEnabled = True
        Me.cboRxDiscount.Items.AddRange(New Object() {"", "True", "False"})
        Me.cboRxDiscount.Location = New System.Drawing.Point(141, 19)
        Me.cboRxDiscount.Name = "cboRxDiscount"
        Me.cboRxDiscount.Size = New System.Drawing.Size(121, 21)
        Me.cboRxDiscount.TabIndex = 4
        '
        'Lbl_CustInqAcctLkupDetDisplay
        '
        Me.Lbl_CustInqAcctLkupDetDisplay.Location = New System.Drawing.Point(6, 77)
        Me.Lbl_CustInqAcctLkupDetDisplay.Name = "Lbl_CustInqAcctLkupDetDisplay"
        Me.Lbl_CustInqAcctLkupDetDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_CustInqAcctLkupDetDisplay.Size = New System.Drawing.Size(128, 16)
        Me.Lbl_CustInqAcctLkupDetDisplay.TabIndex = 50
        Me.Lbl_CustInqAcctLkupDetDisplay.Text = "Display Account Detail:"
        '
        'CBox_CustInqAcctLkupDetDisplay
        '
        Me.CBox_CustInqAcctLkupDetDisplay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBox_CustInqAcctLkupDetDisplay.FormattingEnabled = True
        Me.CBox_CustInqAcctLkupDetDisplay.Items.AddRange(New Object() {"", "True", "False"})
        Me.CBox_CustInqAcctLkupDetDisplay.Location = New System.Drawing.Point(141, 72)
        Me.CBox_CustInqAcctLkupDetDisplay.Name = "CBox_CustInqAcctLkupDetDisplay"
        Me.CBox_CustInqAcctLkupDetDisplay.Size = New System.Drawing.Size(121, 21)
        Me.CBox_CustInqAcctLkupDetDisplay.TabIndex = 7
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpMain)
        Me.TabControl1.Controls.Add(Me.tpBackEnd)
        Me.TabControl1.Controls.Add(Me.tpCredit)
        Me.TabControl1.Controls.Add(Me.tpPeripherals)
        Me.TabControl1.Controls.Add(Me.tpSS)
        Me.TabControl1.Controls.Add(Me.tpMeth)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(587, 466)
        Me.TabControl1.TabIndex = 60
        '
        'tpMain
        '
        Me.tpMain.Controls.Add(Me.GroupBox5)
        Me.tpMain.Controls.Add(Me.GroupBox2)
        Me.tpMain.Controls.Add(Me.GroupBox1)
        Me.tpMain.Location = New System.Drawing.Point(4, 22)
        Me.tpMain.Name = "tpMain"
        Me.tpMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMain.Size = New System.Drawing.Size(579, 440)
        Me.tpMain.TabIndex = 0
        Me.tpMain.Text = "Settings"
        Me.tpMain.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.txtStoreName)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.txtStoreKey)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.txtWebService)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.txtStoreID)
        Me.GroupBox5.Controls.Add(Me.cboPOSSystem)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(563, 150)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "POS System"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(330, 56)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 13)
        Me.Label42.TabIndex = 30
        Me.Label42.Text = "Store Name"
        '
        'txtStoreName
        '
        Me.txtStoreName.Location = New System.Drawing.Point(416, 53)
        Me.txtStoreName.Name = "txtStoreName"
        Me.txtStoreName.Size = New System.Drawing.Size(121, 20)
        Me.txtStoreName.TabIndex = 2
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(9, 85)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 13)
        Me.Label62.TabIndex = 28
        Me.Label62.Text = "Store Key"
        Me.ToolTip1.SetToolTip(Me.Label62, "GUID")
        '
        'txtStoreKey
        '
        Me.txtStoreKey.Location = New System.Drawing.Point(141, 82)
        Me.txtStoreKey.Name = "txtStoreKey"
        Me.txtStoreKey.Size = New System.Drawing.Size(327, 20)
        Me.txtStoreKey.TabIndex = 3
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(9, 111)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(94, 13)
        Me.Label59.TabIndex = 26
        Me.Label59.Text = "Web Service URL"
        Me.ToolTip1.SetToolTip(Me.Label59, "URL to CashierLive Auditor")
        '
        'txtWebService
        '
        Me.txtWebService.Location = New System.Drawing.Point(141, 108)
        Me.txtWebService.Name = "txtWebService"
        Me.txtWebService.Size = New System.Drawing.Size(327, 20)
        Me.txtWebService.TabIndex = 4
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(9, 56)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(46, 13)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "Store ID"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(9, 29)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(66, 13)
        Me.Label61.TabIndex = 23
        Me.Label61.Text = "POS System"
        '
        'txtStoreID
        '
        Me.txtStoreID.Location = New System.Drawing.Point(141, 53)
        Me.txtStoreID.Name = "txtStoreID"
        Me.txtStoreID.Size = New System.Drawing.Size(121, 20)
        Me.txtStoreID.TabIndex = 1
        '
        'cboPOSSystem
        '
        Me.cboPOSSystem.FormattingEnabled = True
        Me.cboPOSSystem.Items.AddRange(New Object() {"", "RMS", "CashierLive"})
        Me.cboPOSSystem.Location = New System.Drawing.Point(141, 26)
        Me.cboPOSSystem.Name = "cboPOSSystem"
        Me.cboPOSSystem.Size = New System.Drawing.Size(121, 21)
        Me.cboPOSSystem.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPOFUPTargetURL)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtDataTargetURL)
        Me.GroupBox2.Controls.Add(Me.txtPOTargetURL)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 283)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(563, 107)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data Process"
        '
        'txtPOFUPTargetURL
        '
        Me.txtPOFUPTargetURL.Location = New System.Drawing.Point(141, 74)
        Me.txtPOFUPTargetURL.Name = "txtPOFUPTargetURL"
        Me.txtPOFUPTargetURL.Size = New System.Drawing.Size(344, 20)
        Me.txtPOFUPTargetURL.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(9, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Data Target URL:"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(9, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 16)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "PO FUP Target URL:"
        '
        'txtDataTargetURL
        '
        Me.txtDataTargetURL.Location = New System.Drawing.Point(141, 18)
        Me.txtDataTargetURL.Name = "txtDataTargetURL"
        Me.txtDataTargetURL.Size = New System.Drawing.Size(344, 20)
        Me.txtDataTargetURL.TabIndex = 8
        '
        'txtPOTargetURL
        '
        Me.txtPOTargetURL.Location = New System.Drawing.Point(141, 46)
        Me.txtPOTargetURL.Name = "txtPOTargetURL"
        Me.txtPOTargetURL.Size = New System.Drawing.Size(344, 20)
        Me.txtPOTargetURL.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(9, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "PO Target URL:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtCustInqFilePath)
        Me.GroupBox1.Controls.Add(Me.CBox_CustInqAcctLkupDetDisplay)
        Me.GroupBox1.Controls.Add(Me.txtRMSCustomFilePath)
        Me.GroupBox1.Controls.Add(Me.Lbl_CustInqAcctLkupDetDisplay)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 163)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(563, 114)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer Inquiry"
        '
        'tpBackEnd
        '
        Me.tpBackEnd.Controls.Add(Me.GroupBox9)
        Me.tpBackEnd.Controls.Add(Me.GroupBox4)
        Me.tpBackEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpBackEnd.Location = New System.Drawing.Point(4, 22)
        Me.tpBackEnd.Name = "tpBackEnd"
        Me.tpBackEnd.Size = New System.Drawing.Size(579, 440)
        Me.tpBackEnd.TabIndex = 3
        Me.tpBackEnd.Text = "Back End"
        Me.tpBackEnd.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtVB6ConnString)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.txtIPAddress)
        Me.GroupBox9.Controls.Add(Me.txtDotNetConnString)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.cboLogLevel)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 20)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(563, 140)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Data"
        '
        'txtIPAddress
        '
        Me.txtIPAddress.Location = New System.Drawing.Point(140, 99)
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.Size = New System.Drawing.Size(344, 20)
        Me.txtIPAddress.TabIndex = 3
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 102)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(128, 16)
        Me.Label29.TabIndex = 48
        Me.Label29.Text = "Machine's Static IP:"
        '
        'cboLogLevel
        '
        Me.cboLogLevel.FormattingEnabled = True
        Me.cboLogLevel.Items.AddRange(New Object() {"", "LOW", "MEDIUM", "HIGH"})
        Me.cboLogLevel.Location = New System.Drawing.Point(140, 20)
        Me.cboLogLevel.Name = "cboLogLevel"
        Me.cboLogLevel.Size = New System.Drawing.Size(121, 21)
        Me.cboLogLevel.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.txtRxCompoundCategory)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtRxCategoryName)
        Me.GroupBox4.Controls.Add(Me.cboRxDiscount)
        Me.GroupBox4.Controls.Add(Me.cboStoreRx)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.txtRxDesc)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.cboShowSubRx)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 166)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(563, 151)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Rx Info"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(9, 106)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(128, 16)
        Me.Label76.TabIndex = 63
        Me.Label76.Text = "Rx Compund Category:"
        '
        'txtRxCompoundCategory
        '
        Me.txtRxCompoundCategory.Location = New System.Drawing.Point(141, 103)
        Me.txtRxCompoundCategory.Name = "txtRxCompoundCategory"
        Me.txtRxCompoundCategory.Size = New System.Drawing.Size(344, 20)
        Me.txtRxCompoundCategory.TabIndex = 62
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(9, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 16)
        Me.Label9.TabIndex = 61
        Me.Label9.Text = "Rx Category Name:"
        '
        'txtRxCategoryName
        '
        Me.txtRxCategoryName.Location = New System.Drawing.Point(141, 77)
        Me.txtRxCategoryName.Name = "txtRxCategoryName"
        Me.txtRxCategoryName.Size = New System.Drawing.Size(344, 20)
        Me.txtRxCategoryName.TabIndex = 8
        '
        'cboStoreRx
        '
        Me.cboStoreRx.FormattingEnabled = True
        Me.cboStoreRx.Items.AddRange(New Object() {"", "PATIENT", "MASTER", "NONE"})
        Me.cboStoreRx.Location = New System.Drawing.Point(426, 20)
        Me.cboStoreRx.Name = "cboStoreRx"
        Me.cboStoreRx.Size = New System.Drawing.Size(123, 21)
        Me.cboStoreRx.TabIndex = 5
        '
        'txtRxDesc
        '
        Me.txtRxDesc.Location = New System.Drawing.Point(426, 46)
        Me.txtRxDesc.Name = "txtRxDesc"
        Me.txtRxDesc.Size = New System.Drawing.Size(123, 20)
        Me.txtRxDesc.TabIndex = 7
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(316, 50)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(128, 16)
        Me.Label48.TabIndex = 53
        Me.Label48.Text = "Rx Description:"
        Me.ToolTip1.SetToolTip(Me.Label48, "Item description for imported and added prescriptions")
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(316, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(106, 15)
        Me.Label58.TabIndex = 59
        Me.Label58.Text = "Store Rx As:"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(9, 50)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(128, 16)
        Me.Label36.TabIndex = 51
        Me.Label36.Text = "Show Sub's Unsold Rx:"
        '
        'cboShowSubRx
        '
        Me.cboShowSubRx.FormattingEnabled = True
        Me.cboShowSubRx.Items.AddRange(New Object() {"", "True", "False"})
        Me.cboShowSubRx.Location = New System.Drawing.Point(141, 46)
        Me.cboShowSubRx.Name = "cboShowSubRx"
        Me.cboShowSubRx.Size = New System.Drawing.Size(121, 21)
        Me.cboShowSubRx.TabIndex = 6
        '
        'tpCredit
        '
        Me.tpCredit.Controls.Add(Me.GroupBox10)
        Me.tpCredit.Controls.Add(Me.GroupBox8)
        Me.tpCredit.Location = New System.Drawing.Point(4, 22)
        Me.tpCredit.Name = "tpCredit"
        Me.tpCredit.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCredit.Size = New System.Drawing.Size(579, 440)
        Me.tpCredit.TabIndex = 1
        Me.tpCredit.Text = "Processing"
        Me.tpCredit.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.chkReqCvvZip)
        Me.GroupBox10.Controls.Add(Me.Label78)
        Me.GroupBox10.Controls.Add(Me.txtNLServUser)
        Me.GroupBox10.Controls.Add(Me.Label71)
        Me.GroupBox10.Controls.Add(Me.txtDID)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.chkSaveCards)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.txtTID)
        Me.GroupBox10.Controls.Add(Me.cboNLProcessor)
        Me.GroupBox10.Controls.Add(Me.Label72)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.txtMID)
        Me.GroupBox10.Controls.Add(Me.txtNLServURL)
        Me.GroupBox10.Controls.Add(Me.Label77)
        Me.GroupBox10.Controls.Add(Me.txtNLServPass)
        Me.GroupBox10.Controls.Add(Me.Label79)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 219)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(564, 187)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "NL Payment Processing"
        '
        'chkReqCvvZip
        '
        Me.chkReqCvvZip.AutoSize = True
        Me.chkReqCvvZip.Location = New System.Drawing.Point(423, 45)
        Me.chkReqCvvZip.Name = "chkReqCvvZip"
        Me.chkReqCvvZip.Size = New System.Drawing.Size(15, 14)
        Me.chkReqCvvZip.TabIndex = 101
        Me.chkReqCvvZip.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(293, 45)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(128, 16)
        Me.Label78.TabIndex = 102
        Me.Label78.Text = "Require CVV/Zip:"
        Me.ToolTip1.SetToolTip(Me.Label78, "Allow saving tokens for customers?")
        '
        'txtNLServUser
        '
        Me.txtNLServUser.Location = New System.Drawing.Point(136, 99)
        Me.txtNLServUser.Name = "txtNLServUser"
        Me.txtNLServUser.Size = New System.Drawing.Size(123, 20)
        Me.txtNLServUser.TabIndex = 99
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(6, 104)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(128, 16)
        Me.Label71.TabIndex = 100
        Me.Label71.Text = "Service Username:"
        Me.ToolTip1.SetToolTip(Me.Label71, "Username required by NLPG")
        '
        'txtDID
        '
        Me.txtDID.Location = New System.Drawing.Point(423, 73)
        Me.txtDID.Name = "txtDID"
        Me.txtDID.Size = New System.Drawing.Size(123, 20)
        Me.txtDID.TabIndex = 97
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(293, 76)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(128, 16)
        Me.Label75.TabIndex = 98
        Me.Label75.Text = "DID:"
        Me.ToolTip1.SetToolTip(Me.Label75, "DID assigned by processor")
        '
        'chkSaveCards
        '
        Me.chkSaveCards.AutoSize = True
        Me.chkSaveCards.Location = New System.Drawing.Point(423, 19)
        Me.chkSaveCards.Name = "chkSaveCards"
        Me.chkSaveCards.Size = New System.Drawing.Size(15, 14)
        Me.chkSaveCards.TabIndex = 95
        Me.chkSaveCards.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(293, 19)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(128, 16)
        Me.Label69.TabIndex = 96
        Me.Label69.Text = "Save Cards:"
        Me.ToolTip1.SetToolTip(Me.Label69, "Allow saving tokens for customers?")
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(6, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(128, 16)
        Me.Label70.TabIndex = 60
        Me.Label70.Text = "Processor:"
        Me.ToolTip1.SetToolTip(Me.Label70, "NLPG Processor")
        '
        'txtTID
        '
        Me.txtTID.Location = New System.Drawing.Point(136, 73)
        Me.txtTID.Name = "txtTID"
        Me.txtTID.Size = New System.Drawing.Size(123, 20)
        Me.txtTID.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtTID, "Comma separated list of tender names.")
        '
        'cboNLProcessor
        '
        Me.cboNLProcessor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNLProcessor.FormattingEnabled = True
        Me.cboNLProcessor.Items.AddRange(New Object() {"", "Mercury", "Lethoff", "FirstData", "Global", "TSYS"})
        Me.cboNLProcessor.Location = New System.Drawing.Point(138, 16)
        Me.cboNLProcessor.Name = "cboNLProcessor"
        Me.cboNLProcessor.Size = New System.Drawing.Size(121, 21)
        Me.cboNLProcessor.TabIndex = 0
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(6, 76)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(128, 16)
        Me.Label72.TabIndex = 86
        Me.Label72.Text = "TID:"
        Me.ToolTip1.SetToolTip(Me.Label72, "Terminal ID or password assigned by processor")
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(6, 50)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(128, 16)
        Me.Label74.TabIndex = 63
        Me.Label74.Text = "MID:"
        Me.ToolTip1.SetToolTip(Me.Label74, "Merchat ID assigned by processor")
        '
        'txtMID
        '
        Me.txtMID.Location = New System.Drawing.Point(136, 45)
        Me.txtMID.Name = "txtMID"
        Me.txtMID.Size = New System.Drawing.Size(123, 20)
        Me.txtMID.TabIndex = 1
        '
        'txtNLServURL
        '
        Me.txtNLServURL.Location = New System.Drawing.Point(136, 151)
        Me.txtNLServURL.Name = "txtNLServURL"
        Me.txtNLServURL.Size = New System.Drawing.Size(410, 20)
        Me.txtNLServURL.TabIndex = 10
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(6, 154)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(128, 16)
        Me.Label77.TabIndex = 78
        Me.Label77.Text = "Service URL: "
        Me.ToolTip1.SetToolTip(Me.Label77, "URL of NLPG")
        '
        'txtNLServPass
        '
        Me.txtNLServPass.Location = New System.Drawing.Point(136, 125)
        Me.txtNLServPass.Name = "txtNLServPass"
        Me.txtNLServPass.Size = New System.Drawing.Size(123, 20)
        Me.txtNLServPass.TabIndex = 4
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(6, 130)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(128, 16)
        Me.Label79.TabIndex = 76
        Me.Label79.Text = "Service Password: "
        Me.ToolTip1.SetToolTip(Me.Label79, "Password required by NLPG")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.txtTenderNames)
        Me.GroupBox8.Controls.Add(Me.txtMCPhone)
        Me.GroupBox8.Controls.Add(Me.txtVisaPhone)
        Me.GroupBox8.Controls.Add(Me.cbCCProcessor)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.txtRespTimeout)
        Me.GroupBox8.Controls.Add(Me.txtMercMerchID)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.txtMercuryServers)
        Me.GroupBox8.Controls.Add(Me.txtDiscPhone)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.txtMercWSTimeout)
        Me.GroupBox8.Controls.Add(Me.txtAmexPhone)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.txtAmExSE)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 17)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(564, 187)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Direct CC Processing"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(293, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 16)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "AmEx SE #:"
        Me.ToolTip1.SetToolTip(Me.Label25, "Only for Mercury")
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(128, 16)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "FSA CC Processor:"
        '
        'txtTenderNames
        '
        Me.txtTenderNames.Location = New System.Drawing.Point(136, 73)
        Me.txtTenderNames.Name = "txtTenderNames"
        Me.txtTenderNames.Size = New System.Drawing.Size(123, 20)
        Me.txtTenderNames.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtTenderNames, "Comma separated list of tender names.")
        '
        'txtMCPhone
        '
        Me.txtMCPhone.Location = New System.Drawing.Point(423, 46)
        Me.txtMCPhone.Name = "txtMCPhone"
        Me.txtMCPhone.Size = New System.Drawing.Size(123, 20)
        Me.txtMCPhone.TabIndex = 6
        '
        'txtVisaPhone
        '
        Me.txtVisaPhone.Location = New System.Drawing.Point(423, 20)
        Me.txtVisaPhone.Name = "txtVisaPhone"
        Me.txtVisaPhone.Size = New System.Drawing.Size(123, 20)
        Me.txtVisaPhone.TabIndex = 5
        '
        'cbCCProcessor
        '
        Me.cbCCProcessor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCCProcessor.FormattingEnabled = True
        Me.cbCCProcessor.Items.AddRange(New Object() {"", "TSYS", "Mercury", "None"})
        Me.cbCCProcessor.Location = New System.Drawing.Point(138, 16)
        Me.cbCCProcessor.Name = "cbCCProcessor"
        Me.cbCCProcessor.Size = New System.Drawing.Size(121, 21)
        Me.cbCCProcessor.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(293, 25)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 16)
        Me.Label24.TabIndex = 72
        Me.Label24.Text = "Visa Phone #:"
        Me.ToolTip1.SetToolTip(Me.Label24, "Only for Mercury")
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(6, 76)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(128, 16)
        Me.Label40.TabIndex = 86
        Me.Label40.Text = "Tender Names:"
        Me.ToolTip1.SetToolTip(Me.Label40, "Comma separated list of tender names.")
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(293, 51)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 16)
        Me.Label23.TabIndex = 70
        Me.Label23.Text = "MasterCard Phone #:"
        Me.ToolTip1.SetToolTip(Me.Label23, "Only for Mercury")
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 16)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Merchant ID:"
        Me.ToolTip1.SetToolTip(Me.Label20, "MID used for both Mercury and TSYS")
        '
        'txtRespTimeout
        '
        Me.txtRespTimeout.Location = New System.Drawing.Point(136, 99)
        Me.txtRespTimeout.Name = "txtRespTimeout"
        Me.txtRespTimeout.Size = New System.Drawing.Size(123, 20)
        Me.txtRespTimeout.TabIndex = 3
        '
        'txtMercMerchID
        '
        Me.txtMercMerchID.Location = New System.Drawing.Point(136, 45)
        Me.txtMercMerchID.Name = "txtMercMerchID"
        Me.txtMercMerchID.Size = New System.Drawing.Size(123, 20)
        Me.txtMercMerchID.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 102)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(128, 16)
        Me.Label33.TabIndex = 80
        Me.Label33.Text = "Mercury Resp. Timeout:"
        Me.ToolTip1.SetToolTip(Me.Label33, "Response Timeout, default is 60")
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(293, 79)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 16)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "Discover Phone #:"
        Me.ToolTip1.SetToolTip(Me.Label21, "Only for Mercury")
        '
        'txtMercuryServers
        '
        Me.txtMercuryServers.Location = New System.Drawing.Point(136, 151)
        Me.txtMercuryServers.Name = "txtMercuryServers"
        Me.txtMercuryServers.Size = New System.Drawing.Size(410, 20)
        Me.txtMercuryServers.TabIndex = 10
        '
        'txtDiscPhone
        '
        Me.txtDiscPhone.Location = New System.Drawing.Point(423, 74)
        Me.txtDiscPhone.Name = "txtDiscPhone"
        Me.txtDiscPhone.Size = New System.Drawing.Size(123, 20)
        Me.txtDiscPhone.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(6, 154)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(128, 16)
        Me.Label32.TabIndex = 78
        Me.Label32.Text = "Mercury Servers:"
        Me.ToolTip1.SetToolTip(Me.Label32, "URL of Mercury Servers")
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(293, 103)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 16)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "AmEx Phone #:"
        Me.ToolTip1.SetToolTip(Me.Label22, "Only for Mercury")
        '
        'txtMercWSTimeout
        '
        Me.txtMercWSTimeout.Location = New System.Drawing.Point(136, 125)
        Me.txtMercWSTimeout.Name = "txtMercWSTimeout"
        Me.txtMercWSTimeout.Size = New System.Drawing.Size(123, 20)
        Me.txtMercWSTimeout.TabIndex = 4
        '
        'txtAmexPhone
        '
        Me.txtAmexPhone.Location = New System.Drawing.Point(423, 98)
        Me.txtAmexPhone.Name = "txtAmexPhone"
        Me.txtAmexPhone.Size = New System.Drawing.Size(123, 20)
        Me.txtAmexPhone.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(6, 130)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(128, 16)
        Me.Label30.TabIndex = 76
        Me.Label30.Text = "Mercury Conn Timeout:"
        Me.ToolTip1.SetToolTip(Me.Label30, "Connection Timeout, default is 5")
        '
        'txtAmExSE
        '
        Me.txtAmExSE.Location = New System.Drawing.Point(423, 125)
        Me.txtAmExSE.Name = "txtAmExSE"
        Me.txtAmExSE.Size = New System.Drawing.Size(123, 20)
        Me.txtAmExSE.TabIndex = 9
        '
        'tpPeripherals
        '
        Me.tpPeripherals.Controls.Add(Me.GroupBox3)
        Me.tpPeripherals.Location = New System.Drawing.Point(4, 22)
        Me.tpPeripherals.Name = "tpPeripherals"
        Me.tpPeripherals.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPeripherals.Size = New System.Drawing.Size(579, 440)
        Me.tpPeripherals.TabIndex = 6
        Me.tpPeripherals.Text = "Peripherals"
        Me.tpPeripherals.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtCashBack3)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.txtCashBack2)
        Me.GroupBox3.Controls.Add(Me.Label67)
        Me.GroupBox3.Controls.Add(Me.txtCashBack1)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.txtCashBackLimit)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.txtScreen3)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.txtScreen2)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.txtScreen1)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.chkAllowCashBack)
        Me.GroupBox3.Controls.Add(Me.chkAcceptEBT)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.cboSigCapTimeout)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtSigImage)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.cboSigPad)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.cboPinPad)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.txtComPort)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 17)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(563, 233)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Peripherals"
        '
        'txtCashBack3
        '
        Me.txtCashBack3.Location = New System.Drawing.Point(423, 202)
        Me.txtCashBack3.Name = "txtCashBack3"
        Me.txtCashBack3.Size = New System.Drawing.Size(80, 20)
        Me.txtCashBack3.TabIndex = 108
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(293, 205)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(128, 16)
        Me.Label66.TabIndex = 111
        Me.Label66.Text = "Cash Back Amount 3:"
        Me.ToolTip1.SetToolTip(Me.Label66, "Third Cash Back amount listed")
        '
        'txtCashBack2
        '
        Me.txtCashBack2.Location = New System.Drawing.Point(423, 180)
        Me.txtCashBack2.Name = "txtCashBack2"
        Me.txtCashBack2.Size = New System.Drawing.Size(80, 20)
        Me.txtCashBack2.TabIndex = 107
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(293, 183)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(128, 16)
        Me.Label67.TabIndex = 110
        Me.Label67.Text = "Cash Back Amount 2:"
        Me.ToolTip1.SetToolTip(Me.Label67, "Second Cash Back amount listed")
        '
        'txtCashBack1
        '
        Me.txtCashBack1.Location = New System.Drawing.Point(423, 155)
        Me.txtCashBack1.Name = "txtCashBack1"
        Me.txtCashBack1.Size = New System.Drawing.Size(80, 20)
        Me.txtCashBack1.TabIndex = 106
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(293, 158)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(128, 16)
        Me.Label68.TabIndex = 109
        Me.Label68.Text = "Cash Back Amount 1:"
        Me.ToolTip1.SetToolTip(Me.Label68, "First Cash Back amount listed")
        '
        'txtCashBackLimit
        '
        Me.txtCashBackLimit.Location = New System.Drawing.Point(423, 72)
        Me.txtCashBackLimit.Name = "txtCashBackLimit"
        Me.txtCashBackLimit.Size = New System.Drawing.Size(80, 20)
        Me.txtCashBackLimit.TabIndex = 16
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(293, 75)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(128, 16)
        Me.Label63.TabIndex = 105
        Me.Label63.Text = "Cash Back Limit:"
        Me.ToolTip1.SetToolTip(Me.Label63, "Dollar value of limit on debit cash back")
        '
        'txtScreen3
        '
        Me.txtScreen3.Location = New System.Drawing.Point(139, 202)
        Me.txtScreen3.Name = "txtScreen3"
        Me.txtScreen3.Size = New System.Drawing.Size(123, 20)
        Me.txtScreen3.TabIndex = 21
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(9, 205)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(128, 16)
        Me.Label47.TabIndex = 103
        Me.Label47.Text = "Screen Line 3:"
        Me.ToolTip1.SetToolTip(Me.Label47, "Text for third line on PIN Pad screen")
        '
        'txtScreen2
        '
        Me.txtScreen2.Location = New System.Drawing.Point(139, 180)
        Me.txtScreen2.Name = "txtScreen2"
        Me.txtScreen2.Size = New System.Drawing.Size(123, 20)
        Me.txtScreen2.TabIndex = 20
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(9, 183)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(128, 16)
        Me.Label46.TabIndex = 101
        Me.Label46.Text = "Screen Line 2:"
        Me.ToolTip1.SetToolTip(Me.Label46, "Text for second line on PIN Pad screen")
        '
        'txtScreen1
        '
        Me.txtScreen1.Location = New System.Drawing.Point(139, 155)
        Me.txtScreen1.Name = "txtScreen1"
        Me.txtScreen1.Size = New System.Drawing.Size(123, 20)
        Me.txtScreen1.TabIndex = 19
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(9, 158)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(128, 16)
        Me.Label45.TabIndex = 99
        Me.Label45.Text = "Screen Line 1:"
        Me.ToolTip1.SetToolTip(Me.Label45, "Text for first line on PIN Pad screen")
        '
        'chkAllowCashBack
        '
        Me.chkAllowCashBack.AutoSize = True
        Me.chkAllowCashBack.Location = New System.Drawing.Point(423, 49)
        Me.chkAllowCashBack.Name = "chkAllowCashBack"
        Me.chkAllowCashBack.Size = New System.Drawing.Size(15, 14)
        Me.chkAllowCashBack.TabIndex = 15
        Me.chkAllowCashBack.UseVisualStyleBackColor = True
        '
        'chkAcceptEBT
        '
        Me.chkAcceptEBT.AutoSize = True
        Me.chkAcceptEBT.Location = New System.Drawing.Point(423, 22)
        Me.chkAcceptEBT.Name = "chkAcceptEBT"
        Me.chkAcceptEBT.Size = New System.Drawing.Size(15, 14)
        Me.chkAcceptEBT.TabIndex = 14
        Me.chkAcceptEBT.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(293, 49)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(128, 16)
        Me.Label44.TabIndex = 95
        Me.Label44.Text = "Allow Cash Back:"
        Me.ToolTip1.SetToolTip(Me.Label44, "Select the PIN Pad in use")
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(293, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(128, 16)
        Me.Label43.TabIndex = 94
        Me.Label43.Text = "Accept EBT:"
        Me.ToolTip1.SetToolTip(Me.Label43, "Select the PIN Pad in use")
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(266, 128)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 16)
        Me.Label27.TabIndex = 93
        Me.Label27.Text = "*NOTE: 0 = No Timeout"
        '
        'cboSigCapTimeout
        '
        Me.cboSigCapTimeout.FormattingEnabled = True
        Me.cboSigCapTimeout.Items.AddRange(New Object() {"", "0", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "70", "80", "90", "100", "110", "120", "130", "140", "150", "160", "170", "180", "190", "200", "210", "220", "230", "240", "270", "300"})
        Me.cboSigCapTimeout.Location = New System.Drawing.Point(139, 125)
        Me.cboSigCapTimeout.Name = "cboSigCapTimeout"
        Me.cboSigCapTimeout.Size = New System.Drawing.Size(121, 21)
        Me.cboSigCapTimeout.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(9, 129)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 16)
        Me.Label26.TabIndex = 92
        Me.Label26.Text = "Sig Cap timeout (secs):"
        Me.ToolTip1.SetToolTip(Me.Label26, "Timeout period of signature request before automatically cancelling request and c" & _
        "ompleting transaction.")
        '
        'txtSigImage
        '
        Me.txtSigImage.Location = New System.Drawing.Point(139, 99)
        Me.txtSigImage.Name = "txtSigImage"
        Me.txtSigImage.Size = New System.Drawing.Size(364, 20)
        Me.txtSigImage.TabIndex = 17
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(9, 102)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(128, 16)
        Me.Label57.TabIndex = 90
        Me.Label57.Text = "Sig Image Path:"
        '
        'cboSigPad
        '
        Me.cboSigPad.CausesValidation = False
        Me.cboSigPad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSigPad.FormattingEnabled = True
        Me.cboSigPad.Items.AddRange(New Object() {"", "Topaz 4x5", "MagTek IPAD"})
        Me.cboSigPad.Location = New System.Drawing.Point(141, 72)
        Me.cboSigPad.Name = "cboSigPad"
        Me.cboSigPad.Size = New System.Drawing.Size(121, 21)
        Me.cboSigPad.TabIndex = 13
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(9, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(128, 16)
        Me.Label38.TabIndex = 82
        Me.Label38.Text = "PIN Pad:"
        Me.ToolTip1.SetToolTip(Me.Label38, "Select the PIN Pad in use")
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(9, 75)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(128, 16)
        Me.Label49.TabIndex = 88
        Me.Label49.Text = "Signature Pad:"
        Me.ToolTip1.SetToolTip(Me.Label49, "Select the signature pad connected to this POS")
        '
        'cboPinPad
        '
        Me.cboPinPad.CausesValidation = False
        Me.cboPinPad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPinPad.FormattingEnabled = True
        Me.cboPinPad.Items.AddRange(New Object() {"", "VeriFone 1000SE", "PAX", "MagTek IPAD"})
        Me.cboPinPad.Location = New System.Drawing.Point(141, 19)
        Me.cboPinPad.Name = "cboPinPad"
        Me.cboPinPad.Size = New System.Drawing.Size(121, 21)
        Me.cboPinPad.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(9, 49)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(128, 16)
        Me.Label39.TabIndex = 84
        Me.Label39.Text = "PIN Pad Port:"
        Me.ToolTip1.SetToolTip(Me.Label39, "Ex: COM1, COM2")
        '
        'txtComPort
        '
        Me.txtComPort.Location = New System.Drawing.Point(141, 46)
        Me.txtComPort.Name = "txtComPort"
        Me.txtComPort.Size = New System.Drawing.Size(123, 20)
        Me.txtComPort.TabIndex = 12
        '
        'tpSS
        '
        Me.tpSS.Controls.Add(Me.GroupBox7)
        Me.tpSS.Controls.Add(Me.GroupBox6)
        Me.tpSS.Location = New System.Drawing.Point(4, 22)
        Me.tpSS.Name = "tpSS"
        Me.tpSS.Size = New System.Drawing.Size(579, 440)
        Me.tpSS.TabIndex = 2
        Me.tpSS.Text = "PMS"
        Me.tpSS.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtCustFile)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.txtAuditorPort)
        Me.GroupBox7.Controls.Add(Me.txtSSHostIP)
        Me.GroupBox7.Controls.Add(Me.cboMessageVersion)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.txtSocketListenCap)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.cboCheckdigit)
        Me.GroupBox7.Controls.Add(Me.cboSSEnabled)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.cboPMSAcct)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(563, 186)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "PMS/Auditor"
        '
        'txtCustFile
        '
        Me.txtCustFile.Location = New System.Drawing.Point(140, 152)
        Me.txtCustFile.Name = "txtCustFile"
        Me.txtCustFile.Size = New System.Drawing.Size(344, 20)
        Me.txtCustFile.TabIndex = 60
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(7, 152)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(128, 16)
        Me.Label73.TabIndex = 61
        Me.Label73.Text = "Customer File Location:"
        '
        'txtAuditorPort
        '
        Me.txtAuditorPort.Location = New System.Drawing.Point(140, 96)
        Me.txtAuditorPort.Name = "txtAuditorPort"
        Me.txtAuditorPort.Size = New System.Drawing.Size(344, 20)
        Me.txtAuditorPort.TabIndex = 5
        '
        'cboMessageVersion
        '
        Me.cboMessageVersion.FormattingEnabled = True
        Me.cboMessageVersion.Items.AddRange(New Object() {"", "v1", "v2"})
        Me.cboMessageVersion.Location = New System.Drawing.Point(140, 42)
        Me.cboMessageVersion.Name = "cboMessageVersion"
        Me.cboMessageVersion.Size = New System.Drawing.Size(121, 21)
        Me.cboMessageVersion.TabIndex = 1
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(8, 47)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(128, 16)
        Me.Label56.TabIndex = 59
        Me.Label56.Text = "Message Version:"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 99)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 16)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "Auditor Port:"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(128, 16)
        Me.Label31.TabIndex = 47
        Me.Label31.Text = "PMS: "
        Me.ToolTip1.SetToolTip(Me.Label31, "Select the PMS to integrate with.")
        '
        'cboCheckdigit
        '
        Me.cboCheckdigit.FormattingEnabled = True
        Me.cboCheckdigit.Items.AddRange(New Object() {"", "True", "False"})
        Me.cboCheckdigit.Location = New System.Drawing.Point(426, 44)
        Me.cboCheckdigit.Name = "cboCheckdigit"
        Me.cboCheckdigit.Size = New System.Drawing.Size(122, 21)
        Me.cboCheckdigit.TabIndex = 3
        '
        'cboSSEnabled
        '
        Me.cboSSEnabled.FormattingEnabled = True
        Me.cboSSEnabled.Items.AddRange(New Object() {"", "None", "SpeedScript", "RNA", "Carepoint", "HBS", "FHCP", "Centura"})
        Me.cboSSEnabled.Location = New System.Drawing.Point(140, 17)
        Me.cboSSEnabled.Name = "cboSSEnabled"
        Me.cboSSEnabled.Size = New System.Drawing.Size(121, 21)
        Me.cboSSEnabled.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(294, 47)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(128, 16)
        Me.Label41.TabIndex = 55
        Me.Label41.Text = "Add Checkdigit:"
        Me.ToolTip1.SetToolTip(Me.Label41, "Should system add checkdigit to end of ItemLookupCode?")
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(295, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(128, 16)
        Me.Label35.TabIndex = 51
        Me.Label35.Text = "Acct Int. Enabled:"
        Me.ToolTip1.SetToolTip(Me.Label35, "Are you integrating account information (balances, payments, charges, etc...)?")
        '
        'cboPMSAcct
        '
        Me.cboPMSAcct.FormattingEnabled = True
        Me.cboPMSAcct.Items.AddRange(New Object() {"", "True", "False"})
        Me.cboPMSAcct.Location = New System.Drawing.Point(427, 17)
        Me.cboPMSAcct.Name = "cboPMSAcct"
        Me.cboPMSAcct.Size = New System.Drawing.Size(121, 21)
        Me.cboPMSAcct.TabIndex = 2
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkReturnCheck)
        Me.GroupBox6.Controls.Add(Me.chkPreventDupe)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.Label65)
        Me.GroupBox6.Controls.Add(Me.chkSuppressRx)
        Me.GroupBox6.Controls.Add(Me.chkSuda)
        Me.GroupBox6.Controls.Add(Me.chkEZCap)
        Me.GroupBox6.Controls.Add(Me.chkHipaa)
        Me.GroupBox6.Controls.Add(Me.chkRequestSigAcct)
        Me.GroupBox6.Controls.Add(Me.chkRequestSigCC)
        Me.GroupBox6.Controls.Add(Me.chkRequestSig)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.cboCheckUnsold)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 244)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(563, 170)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Messaging Checks"
        '
        'chkReturnCheck
        '
        Me.chkReturnCheck.AutoSize = True
        Me.chkReturnCheck.Location = New System.Drawing.Point(428, 136)
        Me.chkReturnCheck.Name = "chkReturnCheck"
        Me.chkReturnCheck.Size = New System.Drawing.Size(15, 14)
        Me.chkReturnCheck.TabIndex = 63
        Me.chkReturnCheck.UseVisualStyleBackColor = True
        '
        'chkPreventDupe
        '
        Me.chkPreventDupe.AutoSize = True
        Me.chkPreventDupe.Location = New System.Drawing.Point(140, 136)
        Me.chkPreventDupe.Name = "chkPreventDupe"
        Me.chkPreventDupe.Size = New System.Drawing.Size(15, 14)
        Me.chkPreventDupe.TabIndex = 62
        Me.chkPreventDupe.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(9, 136)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(128, 16)
        Me.Label64.TabIndex = 61
        Me.Label64.Text = "Prevent Duplicate Items:"
        Me.ToolTip1.SetToolTip(Me.Label64, "Issue change as check? ")
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(296, 136)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(128, 16)
        Me.Label65.TabIndex = 55
        Me.Label65.Text = "Return Check"
        '
        'chkSuppressRx
        '
        Me.chkSuppressRx.AutoSize = True
        Me.chkSuppressRx.Location = New System.Drawing.Point(140, 110)
        Me.chkSuppressRx.Name = "chkSuppressRx"
        Me.chkSuppressRx.Size = New System.Drawing.Size(15, 14)
        Me.chkSuppressRx.TabIndex = 60
        Me.chkSuppressRx.UseVisualStyleBackColor = True
        '
        'chkSuda
        '
        Me.chkSuda.AutoSize = True
        Me.chkSuda.Location = New System.Drawing.Point(428, 107)
        Me.chkSuda.Name = "chkSuda"
        Me.chkSuda.Size = New System.Drawing.Size(15, 14)
        Me.chkSuda.TabIndex = 59
        Me.chkSuda.UseVisualStyleBackColor = True
        '
        'chkEZCap
        '
        Me.chkEZCap.AutoSize = True
        Me.chkEZCap.Location = New System.Drawing.Point(428, 79)
        Me.chkEZCap.Name = "chkEZCap"
        Me.chkEZCap.Size = New System.Drawing.Size(15, 14)
        Me.chkEZCap.TabIndex = 58
        Me.chkEZCap.UseVisualStyleBackColor = True
        '
        'chkHipaa
        '
        Me.chkHipaa.AutoSize = True
        Me.chkHipaa.Location = New System.Drawing.Point(428, 51)
        Me.chkHipaa.Name = "chkHipaa"
        Me.chkHipaa.Size = New System.Drawing.Size(15, 14)
        Me.chkHipaa.TabIndex = 57
        Me.chkHipaa.UseVisualStyleBackColor = True
        '
        'chkRequestSigAcct
        '
        Me.chkRequestSigAcct.AutoSize = True
        Me.chkRequestSigAcct.Location = New System.Drawing.Point(140, 79)
        Me.chkRequestSigAcct.Name = "chkRequestSigAcct"
        Me.chkRequestSigAcct.Size = New System.Drawing.Size(15, 14)
        Me.chkRequestSigAcct.TabIndex = 56
        Me.chkRequestSigAcct.UseVisualStyleBackColor = True
        '
        'chkRequestSigCC
        '
        Me.chkRequestSigCC.AutoSize = True
        Me.chkRequestSigCC.Location = New System.Drawing.Point(140, 51)
        Me.chkRequestSigCC.Name = "chkRequestSigCC"
        Me.chkRequestSigCC.Size = New System.Drawing.Size(15, 14)
        Me.chkRequestSigCC.TabIndex = 55
        Me.chkRequestSigCC.UseVisualStyleBackColor = True
        '
        'chkRequestSig
        '
        Me.chkRequestSig.AutoSize = True
        Me.chkRequestSig.Location = New System.Drawing.Point(140, 24)
        Me.chkRequestSig.Name = "chkRequestSig"
        Me.chkRequestSig.Size = New System.Drawing.Size(15, 14)
        Me.chkRequestSig.TabIndex = 54
        Me.chkRequestSig.UseVisualStyleBackColor = True
        '
        'cboCheckUnsold
        '
        Me.cboCheckUnsold.FormattingEnabled = True
        Me.cboCheckUnsold.Items.AddRange(New Object() {"", "Self", "Master/Sub Account", "None"})
        Me.cboCheckUnsold.Location = New System.Drawing.Point(428, 18)
        Me.cboCheckUnsold.Name = "cboCheckUnsold"
        Me.cboCheckUnsold.Size = New System.Drawing.Size(121, 21)
        Me.cboCheckUnsold.TabIndex = 11
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(9, 79)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(128, 16)
        Me.Label37.TabIndex = 53
        Me.Label37.Text = "Req. Sig Cap for Acct:"
        Me.ToolTip1.SetToolTip(Me.Label37, "Request signatures when an internal account is used?")
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(9, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 16)
        Me.Label28.TabIndex = 45
        Me.Label28.Text = "Req. Sig Cap for CC:"
        Me.ToolTip1.SetToolTip(Me.Label28, "Request signatures when a Credit Card is used?")
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(9, 110)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 16)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "Suppress RxCheckOut:"
        Me.ToolTip1.SetToolTip(Me.Label34, "Disable the RxCheckedOut message sent to the PMS? ")
        '
        'tpMeth
        '
        Me.tpMeth.Controls.Add(Me.Label55)
        Me.tpMeth.Controls.Add(Me.txtMethCheckURL)
        Me.tpMeth.Controls.Add(Me.Label54)
        Me.tpMeth.Controls.Add(Me.cboDefaultStates)
        Me.tpMeth.Controls.Add(Me.Label53)
        Me.tpMeth.Controls.Add(Me.txtSiteID)
        Me.tpMeth.Controls.Add(Me.Label52)
        Me.tpMeth.Controls.Add(Me.Label51)
        Me.tpMeth.Controls.Add(Me.Label50)
        Me.tpMeth.Controls.Add(Me.txtPharmacyID)
        Me.tpMeth.Controls.Add(Me.txtNCPDP)
        Me.tpMeth.Controls.Add(Me.cboMethEnabled)
        Me.tpMeth.Location = New System.Drawing.Point(4, 22)
        Me.tpMeth.Name = "tpMeth"
        Me.tpMeth.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMeth.Size = New System.Drawing.Size(579, 440)
        Me.tpMeth.TabIndex = 5
        Me.tpMeth.Text = "MethCheck"
        Me.tpMeth.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(8, 152)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(87, 13)
        Me.Label55.TabIndex = 12
        Me.Label55.Text = "MethCheck URL"
        '
        'txtMethCheckURL
        '
        Me.txtMethCheckURL.Location = New System.Drawing.Point(121, 149)
        Me.txtMethCheckURL.Name = "txtMethCheckURL"
        Me.txtMethCheckURL.Size = New System.Drawing.Size(327, 20)
        Me.txtMethCheckURL.TabIndex = 5
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(8, 125)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(69, 13)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "Default State"
        '
        'cboDefaultStates
        '
        Me.cboDefaultStates.FormattingEnabled = True
        Me.cboDefaultStates.Location = New System.Drawing.Point(121, 122)
        Me.cboDefaultStates.Name = "cboDefaultStates"
        Me.cboDefaultStates.Size = New System.Drawing.Size(121, 21)
        Me.cboDefaultStates.TabIndex = 4
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(8, 99)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(39, 13)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "Site ID"
        Me.ToolTip1.SetToolTip(Me.Label53, "NL customers will be 83052")
        '
        'txtSiteID
        '
        Me.txtSiteID.Location = New System.Drawing.Point(121, 96)
        Me.txtSiteID.Name = "txtSiteID"
        Me.txtSiteID.Size = New System.Drawing.Size(121, 20)
        Me.txtSiteID.TabIndex = 3
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(8, 73)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 13)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "Pharmacy ID"
        Me.ToolTip1.SetToolTip(Me.Label52, "Set to DEA number")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(8, 47)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(44, 13)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "NCPDP"
        Me.ToolTip1.SetToolTip(Me.Label51, "Reserved for later use")
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(8, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(104, 13)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "MethCheck Enabled"
        '
        'txtPharmacyID
        '
        Me.txtPharmacyID.Location = New System.Drawing.Point(121, 70)
        Me.txtPharmacyID.Name = "txtPharmacyID"
        Me.txtPharmacyID.Size = New System.Drawing.Size(121, 20)
        Me.txtPharmacyID.TabIndex = 2
        '
        'txtNCPDP
        '
        Me.txtNCPDP.Location = New System.Drawing.Point(121, 44)
        Me.txtNCPDP.Name = "txtNCPDP"
        Me.txtNCPDP.Size = New System.Drawing.Size(121, 20)
        Me.txtNCPDP.TabIndex = 1
        '
        'cboMethEnabled
        '
        Me.cboMethEnabled.FormattingEnabled = True
        Me.cboMethEnabled.Items.AddRange(New Object() {"True", "False"})
        Me.cboMethEnabled.Location = New System.Drawing.Point(121, 17)
        Me.cboMethEnabled.Name = "cboMethEnabled"
        Me.cboMethEnabled.Size = New System.Drawing.Size(121, 21)
        Me.cboMethEnabled.TabIndex = 0
        '
        'btnSettings
        '
        Me.btnSettings.Location = New System.Drawing.Point(465, 496)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(118, 23)
        Me.btnSettings.TabIndex = 90
        Me.btnSettings.Text = "Save Settings"
        Me.btnSettings.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(587, 24)
        Me.MenuStrip1.TabIndex = 61
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolTip1
        '
        Me.ToolTip1.Tag = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ssLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 525)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(587, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 62
        '
        'ssLabel
        '
        Me.ssLabel.Name = "ssLabel"
        Me.ssLabel.Size = New System.Drawing.Size(0, 17)
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(587, 547)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSettings)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "RMS Reg Key Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.tpMain.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpBackEnd.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tpCredit.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tpPeripherals.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tpSS.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.tpMeth.ResumeLayout(False)
        Me.tpMeth.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
