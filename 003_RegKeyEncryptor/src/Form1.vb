' Declares the designer half of a Windows Forms window: its control fields, which by name fall
' into main, credit, SS, back-end and peripherals tab pages, plus a block of private string
' constants and a RegTalk reference. Construction runs InitializeComponent, and the Handles-clause
' wiring of the WithEvents fields depends on those fields being assigned. The constants keep each
' quoted text apart from its identifier, so the text is what must stay stable. Disposal releases
' the components container first and then hands off to the base form.
Imports NLRegTalk
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is a Friend WithEvents field, so it starts as Nothing. Any Handles-clause
    ''' handler attaches to it only when an object is assigned, and assigning a different control
    ''' later detaches the handlers from the old one and moves them to the new one. Friend scope
    ''' lets other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDotNetConnString As System.Windows.Forms.TextBox
    Friend WithEvents txtVB6ConnString As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCustInqFilePath As System.Windows.Forms.TextBox
    Friend WithEvents txtRMSCustomFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a String, so numeric-looking entries such as this one,
    ''' txtMercWSTimeout and txtRespTimeout arrive as text; converting them to numbers, and handling
    ''' empty or non-numeric input, falls to whatever code reads them.
    ''' </summary>
    Friend WithEvents txtSocketListenCap As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSSHostIP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboRxDiscount As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_CustInqAcctLkupDetDisplay As System.Windows.Forms.Label
    Friend WithEvents CBox_CustInqAcctLkupDetDisplay As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Field order here has no effect on layout. Which tab page or group box holds a control is
    ''' decided when the controls are built and added to their parents, not by where the field is
    ''' declared.
    ''' </summary>
    Friend WithEvents tpMain As System.Windows.Forms.TabPage
    Friend WithEvents tpCredit As System.Windows.Forms.TabPage
    Friend WithEvents txtMercMerchID As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cbCCProcessor As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tpSS As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPOFUPTargetURL As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPOTargetURL As System.Windows.Forms.TextBox
    Friend WithEvents txtDataTargetURL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tpBackEnd As System.Windows.Forms.TabPage
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents txtVisaPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtMCPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtAmexPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtDiscPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboLogLevel As System.Windows.Forms.ComboBox
    Friend WithEvents txtAmExSE As System.Windows.Forms.TextBox
    Friend WithEvents cboCheckUnsold As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The tab pages declared above are separate fields. A page shows as a tab only once it is
    ''' added to this control's TabPages.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtMercWSTimeout As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboSSEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtMercuryServers As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtRespTimeout As System.Windows.Forms.TextBox
    Friend WithEvents chkRequestSig As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressRx As System.Windows.Forms.CheckBox
    Friend WithEvents chkPreventDupe As System.Windows.Forms.CheckBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents chkReturnCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtTID As System.Windows.Forms.TextBox
    Friend WithEvents cboNLProcessor As System.Windows.Forms.ComboBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtMID As System.Windows.Forms.TextBox
    Friend WithEvents txtNLServURL As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtNLServPass As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents tpPeripherals As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCashBack3 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtCashBack2 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtCashBack1 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtCashBackLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtScreen3 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtScreen2 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtScreen1 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents chkAllowCashBack As System.Windows.Forms.CheckBox
    Friend WithEvents chkAcceptEBT As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboSigCapTimeout As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtSigImage As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents cboSigPad As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents cboPinPad As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtComPort As System.Windows.Forms.TextBox
    Friend WithEvents chkSaveCards As System.Windows.Forms.CheckBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtNLServUser As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtDID As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtCustFile As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtRxCompoundCategory As System.Windows.Forms.TextBox
    Friend WithEvents chkReqCvvZip As System.Windows.Forms.CheckBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label

    ''' <summary>
    ''' A Const in a class with no access modifier is Private. The identifier and the quoted text
    ''' can differ: ssHostIP holds "SpeedScriptHostIP", dotnetConnString holds "SQLConnString" and
    ''' vb6ConnString holds "SQLConnString_ADO". Renaming an identifier leaves the name that is
    ''' matched unchanged, while editing the quoted text changes it.
    ''' </summary>
    Const custInqFilePath As String = "CustInqFilePath"
    Const dataTargetURL As String = "DataTargetURL"
    Const poTargetURL As String = "POTargetURL"
    Const poFUPTargetURL As String = "POFUPTargetURL"
    Const logPriorityLevel As String = "LogPriorityLevel"
    Const rmsCustomFilePath As String = "RMSCustomFilePath"
    Const rxCatName As String = "RxCatName"
    Const rxCompoundCat As String = "RxCompoundCat"
    Const socketListenCap As String = "SocketListenCap"
    Const checkForUnsoldItems As String = "CheckForUnsoldItems"
    Const checkForHIPPA As String = "CheckForHIPPA"
    Const checkForEZCaps As String = "CheckForEZCaps"
    Const checkForSuda As String = "CheckForSuda"
    Const rxSigCapCheck As String = "RxSigCapCheck"
    Const ssHostIP As String = "SpeedScriptHostIP"
    Const dotnetConnString As String = "SQLConnString"
    Const vb6ConnString As String = "SQLConnString_ADO"
    ''' <summary>
    ''' The text "RxNotDiscountable" carries a negation that the identifier rxDiscount lacks, so a
    ''' value stored under this name is to be read in the sense of the text.
    ''' </summary>
    Const rxDiscount As String = "RxNotDiscountable"
    Const auditorPort As String = "AuditorPort"
    Const custInqAcctLkupDetDisplay As String = "CustInqAcctLkupDetDisplay"
    Const ccProcessor As String = "CCProcessor"
    Const pinPadDevice As String = "PINPadDevice"
    Const sigPadDevice As String = "SigPadDevice"

    ''' <summary>
    ''' A class-level Dim is Private. The constructor does not assign this field, so it holds
    ''' Nothing until something sets it, and any call through it before then raises a
    ''' NullReferenceException.
    ''' </summary>
    Dim _regtalk As RegTalk

    ''' <summary>
    ''' Public parameterless constructor. InitializeComponent is where the designer builds and
    ''' assigns the controls, so any code added here has to follow that call; before it, every
    ''' control field above is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when the call comes through Dispose() rather than the finalizer.
        ' Managed objects such as the components container are released only on that path, because
        ' during finalization they may already have been collected.
        If disposing Then
            ' components can still be Nothing if the form created nothing that needed the
            ' container, so this check avoids a NullReferenceException during disposal.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both the disposing and finalizer paths, after the container is released, so the
        ' base Form frees its window handle and child controls whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

End Class
