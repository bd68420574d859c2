' Moves program settings between encrypted registry entries and the form's controls. Form1_Load
' creates the shared _regtalk object and decrypts each entry into a text box, check box or combo
' box, turning stored codes into display text. It writes a default back for two entries that read
' empty. It also fills the default-state list from a database query that uses the stored .NET
' connection string. The click handlers, SavePinPad and SaveSigPad map selections back to stored
' codes and write them encrypted; all but btnDotNetConnString_Click use _regtalk, so they rely on
' Load having run first.
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows msg in a modal box with only an OK button and a fixed caption, blocking until the user
    ''' dismisses it.
    ''' </summary>
    Private Sub Feedback(ByVal msg As String)
        MsgBox(msg, MsgBoxStyle.OkOnly, "Registry Key Editor")
    End Sub

    ''' <summary>
    ''' FormClosed fires after the window has closed and cannot be cancelled, so StillRunning turns
    ''' False only once the form is really gone.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        StillRunning = False
    End Sub

    ''' <summary>
    ''' Every read sits in one outer Try, so an exception from any read or control assignment skips
    ''' all the reads after it. The controls not yet reached keep whatever they held before, and the
    ''' error box below appears once.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The click handlers below reuse this instance, so they depend on Load having reached
            ' this line.
            _regtalk = New NLRegTalk.RegTalk
            ' Text boxes take the decrypted string as it comes back, empty included; the key names
            ' live in fields outside this code.
            txtCustInqFilePath.Text = _regtalk.DecryptAndReadRegEntry(custInqFilePath)
            txtDataTargetURL.Text = _regtalk.DecryptAndReadRegEntry(dataTargetURL)
            txtPOTargetURL.Text = _regtalk.DecryptAndReadRegEntry(poTargetURL)
            txtPOFUPTargetURL.Text = _regtalk.DecryptAndReadRegEntry(poFUPTargetURL)
            txtRMSCustomFilePath.Text = _regtalk.DecryptAndReadRegEntry(rmsCustomFilePath)
            txtRxCategoryName.Text = _regtalk.DecryptAndReadRegEntry(rxCatName)
            txtRxCompoundCategory.Text = _regtalk.DecryptAndReadRegEntry(rxCompoundCat)
            txtSocketListenCap.Text = _regtalk.DecryptAndReadRegEntry(socketListenCap)
            txtSSHostIP.Text = _regtalk.DecryptAndReadRegEntry(ssHostIP)
            ' The same stored connection string is read again later to open the database for the
            ' default-state list, so what shows here is what that query uses.
            txtDotNetConnString.Text = _regtalk.DecryptAndReadRegEntry(dotnetConnString)
            txtVB6ConnString.Text = _regtalk.DecryptAndReadRegEntry(vb6ConnString)
            txtAuditorPort.Text = _regtalk.DecryptAndReadRegEntry(auditorPort)
            txtMercMerchID.Text = _regtalk.DecryptAndReadRegEntry(mercMerchID)
            txtVisaPhone.Text = _regtalk.DecryptAndReadRegEntry(visaPhone)
            txtMCPhone.Text = _regtalk.DecryptAndReadRegEntry(mcPhone)
            txtDiscPhone.Text = _regtalk.DecryptAndReadRegEntry(discPhone)
            txtAmexPhone.Text = _regtalk.DecryptAndReadRegEntry(amexPhone)
            txtAmExSE.Text = _regtalk.DecryptAndReadRegEntry(amexSE)
            txtIPAddress.Text = _regtalk.DecryptAndReadRegEntry(ipAddress)
            txtMercWSTimeout.Text = _regtalk.DecryptAndReadRegEntry(wsTimeout)
            txtRespTimeout.Text = _regtalk.DecryptAndReadRegEntry(responseTimeout)
            txtMercuryServers.Text = _regtalk.DecryptAndReadRegEntry(mercuryServers)
            ' An empty server list is replaced by a two-server default. The default is stored
            ' encrypted and then read back, so the box shows exactly what was saved.
            If txtMercuryServers.Text = "" Then
                _regtalk.EncryptAndStoreRegEntry(mercuryServers, "x1.mercurypay.com;b1.backuppay.com")
                txtMercuryServers.Text = _regtalk.DecryptAndReadRegEntry(mercuryServers)
            End If
            txtComPort.Text = _regtalk.DecryptAndReadRegEntry(pinPadCom)
            txtTenderNames.Text = _regtalk.DecryptAndReadRegEntry(tenderNames)

            ' These entries are named by literal strings rather than key-name fields, so renaming
            ' one means changing the literal here and wherever the entry is written.
            txtStoreID.Text = _regtalk.DecryptAndReadRegEntry("POSStoreID")
            txtStoreName.Text = _regtalk.DecryptAndReadRegEntry("POSStoreName")
            txtRxDesc.Text = _regtalk.DecryptAndReadRegEntry("RxDescription")
            txtStoreKey.Text = _regtalk.DecryptAndReadRegEntry("POSStoreKey")
            txtWebService.Text = _regtalk.DecryptAndReadRegEntry("POSWebServiceURL")
            Dim sPOSSystem As String = _regtalk.DecryptAndReadRegEntry("POSSystem")
            ' IsNothing is tested before Length, and AndAlso stops at the first failure, so a
            ' missing entry never reaches Length and the empty-string item is requested instead.
            If IsNothing(sPOSSystem) = False AndAlso sPOSSystem.Length > 0 Then
                cboPOSSystem.SelectedItem = sPOSSystem
            Else
                cboPOSSystem.SelectedItem = String.Empty
            End If

            ' ************************************************************************
            ' 3/18/2012 INC0024234 -- NEED TO SHOW RXDISCOUNT CORRECTLY ON SCREEN
            ' ************************************************************************
            Dim sRxdiscountValue As String
            Dim sRxdiscountStored As String = _regtalk.DecryptAndReadRegEntry(rxDiscount)
            ' RxDiscount is stored inverted: "0" shows as True and "1" as False.
            ' btnRxDiscount_Click writes the same inverted codes, so change both places together.
            ' A numeric string is compared to a number through VB numeric conversion. Empty or
            ' other text is not converted and shows blank.
            If IsNumeric(sRxdiscountStored) AndAlso sRxdiscountStored = 0 Then
                ' Worked case: a stored "0" shows as True here, and btnRxDiscount_Click turns True
                ' back into "0", so loading and then saving leaves the entry unchanged.
                sRxdiscountValue = "True"
            ElseIf IsNumeric(sRxdiscountStored) AndAlso sRxdiscountStored = 1 Then
                sRxdiscountValue = "False"
            Else
                sRxdiscountValue = String.Empty
            End If
            cboRxDiscount.SelectedItem = sRxdiscountValue

            ' 11/25/2013 SD9 INC0027000 - Read CustInqAcctLkupDetDisplay as TRUE or FALSE.
            Dim CustInqAcctLkupDetDisplayValue As String
            Dim CustInqAcctLkupDetDisplayStored As String = _regtalk.DecryptAndReadRegEntry(custInqAcctLkupDetDisplay)
            ' This setting uses the direct mapping, with 1 as True and 0 as False, the opposite of
            ' RxDiscount. The comparison is numeric, so a stored "01" also counts as 1.
            If IsNumeric(CustInqAcctLkupDetDisplayStored) AndAlso CustInqAcctLkupDetDisplayStored = 1 Then
                CustInqAcctLkupDetDisplayValue = "True"
            ElseIf IsNumeric(CustInqAcctLkupDetDisplayStored) AndAlso CustInqAcctLkupDetDisplayStored = 0 Then
                CustInqAcctLkupDetDisplayValue = "False"
            Else
                CustInqAcctLkupDetDisplayValue = String.Empty
            End If
            ' Stored codes other than 0 or 1 request the empty-string item, and
            ' Btn_CustInqAcctLkupDetDisplay_Click then writes nothing for that selection.
            CBox_CustInqAcctLkupDetDisplay.SelectedItem = CustInqAcctLkupDetDisplayValue

            Dim sCCProcessor As String
            ' The entry is decrypted again for each branch. Only the exact single letters T, M and
            ' N are recognised, matched case-sensitively, so a stored lower-case "t" shows blank.
            If _regtalk.DecryptAndReadRegEntry(ccProcessor) = "T" Then
                sCCProcessor = "TSYS"
            ElseIf _regtalk.DecryptAndReadRegEntry(ccProcessor) = "M" Then
                sCCProcessor = "Mercury"
            ElseIf _regtalk.DecryptAndReadRegEntry(ccProcessor) = "N" Then
                sCCProcessor = "None"
            Else
                sCCProcessor = String.Empty
            End If
            cbCCProcessor.SelectedItem = sCCProcessor

            ' 1/17/2013 INC0018059 -- FILL PIN PAD DROP DOWN LIST CORRECTLY
            Dim sPinPadDeviceValue As String
            ' Stored device codes differ from the display names, and SavePinPad holds the reverse
            ' table. A new device therefore needs a branch here and one there.
            If _regtalk.DecryptAndReadRegEntry(pinPadDevice) = "VF1000SE" Then
                sPinPadDeviceValue = "VeriFone 1000SE"
            ElseIf _regtalk.DecryptAndReadRegEntry(pinPadDevice) = "PAX" Then
                sPinPadDeviceValue = "PAX"
            ElseIf _regtalk.DecryptAndReadRegEntry(pinPadDevice) = "MAGTEK" Then
                sPinPadDeviceValue = "MagTek IPAD"
            Else
                sPinPadDeviceValue = String.Empty
            End If
            cboPinPad.SelectedItem = sPinPadDeviceValue
            Dim sSigPadDeviceValue As String
            ' Only Topaz4x5 is translated; any other stored text is offered as the list item
            ' unchanged. This matches SaveSigPad, which stores other items exactly as displayed.
            If _regtalk.DecryptAndReadRegEntry(sigPadDevice) = "Topaz4x5" Then
                sSigPadDeviceValue = "Topaz 4x5"
            Else
                sSigPadDeviceValue = _regtalk.DecryptAndReadRegEntry(sigPadDevice)
            End If
            cboSigPad.SelectedItem = sSigPadDeviceValue

            ' Each value is read twice, once for the empty test and once for use. CBool accepts
            ' True/False text or numbers, so "1" checks the box; other text throws and ends Load
            ' in the outer Catch.
            If _regtalk.DecryptAndReadRegEntry("AcceptEBT") <> "" Then chkAcceptEBT.Checked = CBool(_regtalk.DecryptAndReadRegEntry("AcceptEBT"))
            If _regtalk.DecryptAndReadRegEntry("AllowCashBack") <> "" Then chkAllowCashBack.Checked = CBool(_regtalk.DecryptAndReadRegEntry("AllowCashBack"))
            ' An empty entry leaves these controls as they were instead of blanking them.
            If _regtalk.DecryptAndReadRegEntry("CashBackLimit") <> "" Then txtCashBackLimit.Text = _regtalk.DecryptAndReadRegEntry("CashBackLimit")
            If _regtalk.DecryptAndReadRegEntry("ScreenText1") <> "" Then txtScreen1.Text = _regtalk.DecryptAndReadRegEntry("ScreenText1")
            If _regtalk.DecryptAndReadRegEntry("ScreenText2") <> "" Then txtScreen2.Text = _regtalk.DecryptAndReadRegEntry("ScreenText2")
            If _regtalk.DecryptAndReadRegEntry("ScreenText3") <> "" Then txtScreen3.Text = _regtalk.DecryptAndReadRegEntry("ScreenText3")

            ' 8/30/2014 INC0029666 - We have to fill the cboLogLevel if the log level value is anything
            ' other than LOW, MEDIUM, or HIGH.
            Dim sLogLevel As String = _regtalk.DecryptAndReadRegEntry(logPriorityLevel) & ""
            If sLogLevel.ToUpper = "LOW" Or sLogLevel.ToUpper = "MEDIUM" Or sLogLevel.ToUpper = "HIGH" Then
                cboLogLevel.SelectedItem = sLogLevel.ToUpper
            Else
                cboLogLevel.SelectedIndex = -1
            End If

            ' 07/24/2012 INC0018745 - Removed All == True
            Dim sUnsoldVal = _regtalk.DecryptAndReadRegEntry(checkForUnsoldItems)
            ' Both the codes SELF, SUBACCT and NONE and plain TRUE/FALSE are accepted, with TRUE
            ' shown as Self and FALSE as None. btnCheckForUnsoldItems_Click writes only the codes
            ' or an empty string, so saving converts a TRUE/FALSE entry.
            Select Case sUnsoldVal.ToUpper
                Case "TRUE", "SELF"
                    cboCheckUnsold.SelectedItem = "Self"
                Case "SUBACCT"
                    cboCheckUnsold.SelectedItem = "Master/Sub Account"
                Case "FALSE", "NONE"
                    cboCheckUnsold.SelectedItem = "None"
                Case Else
                    cboCheckUnsold.SelectedIndex = -1
            End Select
            ' Flag entries are compared case-insensitively with TRUE, so any other text, empty
            ' included, leaves the box unchecked. The same pattern repeats for the check boxes
            ' below.
            Dim sSudaVal = _regtalk.DecryptAndReadRegEntry(checkForSuda)
            If sSudaVal.ToUpper = "TRUE" Then
                chkSuda.Checked = True
            Else
                chkSuda.Checked = False
            End If
            Dim sHipaaVal = _regtalk.DecryptAndReadRegEntry(checkForHIPPA)
            If sHipaaVal.ToUpper = "TRUE" Then
                chkHipaa.Checked = True
            Else
                chkHipaa.Checked = False
            End If
            Dim sEZVal = _regtalk.DecryptAndReadRegEntry(checkForEZCaps)
            If sEZVal.ToUpper = "TRUE" Then
                chkEZCap.Checked = True
            Else
                chkEZCap.Checked = False
            End If

            ' The save handler for this box writes "True" or "False", which reads back through
            ' this case-insensitive test.
            Dim sRxSigCapCheckVal = _regtalk.DecryptAndReadRegEntry(rxSigCapCheck)
            If sRxSigCapCheckVal.ToUpper = "TRUE" Then
                chkRequestSig.Checked = True
            Else
                chkRequestSig.Checked = False
            End If
            Dim sCCSigCapCheckVal = _regtalk.DecryptAndReadRegEntry(ccSigCapCheck)
            If sCCSigCapCheckVal.ToUpper = "TRUE" Then
                chkRequestSigCC.Checked = True
            Else
                chkRequestSigCC.Checked = False
            End If

            ' CA301008 7/30/2010
            ' Begin Added changes for New PMS
            Dim sSuppressRxVal = _regtalk.DecryptAndReadRegEntry(suppressRxCheckout)
            If sSuppressRxVal.ToUpper = "TRUE" Then
                chkSuppressRx.Checked = True
            Else
                chkSuppressRx.Checked = False
            End If

            ' A non-empty timeout is offered as a list item by its exact text; an empty entry
            ' clears the selection.
            Dim sSigCapTimeout = _regtalk.DecryptAndReadRegEntry(sigCapTimeout)
            If sSigCapTimeout <> "" Then cboSigCapTimeout.SelectedItem = sSigCapTimeout Else cboSigCapTimeout.SelectedIndex = -1
            ' End added changes for New PMS

            ' Adding new reg entries for SpeedScript 6/11/2012
            Dim sSSEnabled As String = _regtalk.DecryptAndReadRegEntry(ssEnabled)
            ' sStoredValue is shared by several later entries, and each use assigns it before
            ' testing, so no value carries over between settings.
            Dim sStoredValue As String
            ' Stored True and False both select the SpeedScript item. Any other non-empty text is
            ' selected by its own name, and an empty entry clears the selection.
            If sSSEnabled = "True" Or sSSEnabled = "False" Then
                cboSSEnabled.SelectedItem = "SpeedScript"
            ElseIf sSSEnabled = "" Then
                cboSSEnabled.SelectedIndex = -1
            Else
                cboSSEnabled.SelectedItem = sSSEnabled
            End If

            ' ******************************************************************************
            ' 4/27/2012 INC0019088 - PMS ACCOUNT RX DROPDOWN LIST IS VALUING UP CORRECTLY
            ' ******************************************************************************

            ' ******************************************************************************
            ' 6/11/2012 - SINCE THE ABOVE UPDATE WE NO LONGER CHECK FOR "FEATURE.CPA"
            ' FILE. WE WILL ONLY KEEP USING THE REGISTRY FOR THIS SETTING
            ' ******************************************************************************
            sStoredValue = _regtalk.DecryptAndReadRegEntry(acctEnabled)
            ' Unlike the neighbouring combos, anything but an exact "True" or "False", empty
            ' included, shows True rather than no selection. Nothing is written back here, so the
            ' registry keeps its old value until a save.
            If sStoredValue = "True" Or sStoredValue = "False" Then
                cboPMSAcct.SelectedItem = sStoredValue
            Else
                cboPMSAcct.SelectedItem = "True"
            End If

            Dim sReturnCheck = _regtalk.DecryptAndReadRegEntry(ReturnCheck)
            If sReturnCheck.ToUpper = "TRUE" Then
                chkReturnCheck.Checked = True
            Else
                chkReturnCheck.Checked = False
            End If

            sStoredValue = _regtalk.DecryptAndReadRegEntry(showSubRx)
            ' The match is case-sensitive, so a stored "true" clears the selection here even
            ' though the check-box entries would accept it.
            If sStoredValue = "True" Or sStoredValue = "False" Then
                cboShowSubRx.SelectedItem = sStoredValue
            Else
                cboShowSubRx.SelectedIndex = -1
            End If

            Dim sAcctSigCapCheck = _regtalk.DecryptAndReadRegEntry(acctSigCapCheck)
            If sAcctSigCapCheck.ToUpper = "TRUE" Then
                chkRequestSigAcct.Checked = True
            Else
                chkRequestSigAcct.Checked = False
            End If

            sStoredValue = _regtalk.DecryptAndReadRegEntry("AddCheckDigit")
            If sStoredValue = "True" Or sStoredValue = "False" Then
                cboCheckdigit.SelectedItem = sStoredValue
            Else
                cboCheckdigit.SelectedIndex = -1
            End If

            ' **********************************************************************
            ' 6/15/2012 INC0018759 -- ADDED NEW REGISTRY SETTING TO DISPLAY ON SCREEN
            ' **********************************************************************
            sStoredValue = _regtalk.DecryptAndReadRegEntry("MessageFormat")
            ' Message format text is offered as a list item by name; an empty entry clears the
            ' selection.
            If sStoredValue <> "" Then
                cboMessageVersion.SelectedItem = sStoredValue
            Else
                cboMessageVersion.SelectedIndex = -1
            End If
            txtSigImage.Text = _regtalk.DecryptAndReadRegEntry("SignaturePath")
            sStoredValue = _regtalk.DecryptAndReadRegEntry("RxStoredAccount")
            ' The stored account text likewise selects a list item by name, and an empty entry
            ' clears the selection.
            If sStoredValue <> "" Then cboStoreRx.SelectedItem = sStoredValue Else cboStoreRx.SelectedIndex = -1
            Dim sPreventDupeVal = _regtalk.DecryptAndReadRegEntry("PreventDuplicateItems")
            If sPreventDupeVal.ToUpper = "TRUE" Then
                chkPreventDupe.Checked = True
            Else
                chkPreventDupe.Checked = False
            End If

            ' *************************************************************************
            ' 1/21/2014 INC0026438 -- AFTER SPEC UPDATE I'M ADDING THESE THREE NEW
            ' REGISTRY SETTINGS ("CASHBACK # = ") TO DISPLAY ON THE REG ENCRYPTOR FORM
            ' *************************************************************************
            txtCashBack1.Text = _regtalk.DecryptAndReadRegEntry(cashBack1)
            txtCashBack2.Text = _regtalk.DecryptAndReadRegEntry(cashBack2)
            txtCashBack3.Text = _regtalk.DecryptAndReadRegEntry(cashBack3)
            txtCustFile.Text = _regtalk.DecryptAndReadRegEntry("CustomerFileLocation")

            ' 11/17/2014 SD9 Btn_SaveCustomerFileLocation GLOBAL LINK X REFERENCE - "CustomerFileLocation"

            ' **************************************************************************************
            ' 10/13/2016 CA463395 SAFE-OP CHANGES ADD DEFAULT STATE REG ENTRIES TO DISPLAY AND SAVE
            ' **************************************************************************************
            Dim myTable As New DataTable, oDataAdapter As SqlDataAdapter
            Try
                ' The connection string comes from the registry, so a missing or wrong entry makes
                ' Open or Fill throw. The empty inner Catch absorbs that, leaving the state list
                ' unfilled while Load goes on with the remaining settings.
                Using oConnection As New SqlClient.SqlConnection(_regtalk.DecryptAndReadRegEntry(dotnetConnString))
                    oConnection.Open()
                    ' The adapter runs the select on the connection that is already open and
                    ' copies the AgencyCode and AgencyDescription rows into myTable. The DataTable
                    ' keeps its rows after both Using blocks dispose the command and connection.
                    Using oCommand As New System.Data.SqlClient.SqlCommand("SELECT AgencyCode, AgencyDescription FROM NL_PSE_IDIssuer ", oConnection)
                        oDataAdapter = New SqlClient.SqlDataAdapter
                        oDataAdapter.SelectCommand = oCommand
                        oDataAdapter.Fill(myTable)
                    End Using
                End Using
                ' DataSource is bound first, and then the display and value columns are named.
                ' SelectedValue then picks the row whose AgencyCode equals the stored
                ' MethDefaultState.
                cboDefaultStates.DataSource = myTable
                cboDefaultStates.DisplayMember = "AgencyDescription"
                cboDefaultStates.ValueMember = "AgencyCode"
                cboDefaultStates.SelectedValue = _regtalk.DecryptAndReadRegEntry("MethDefaultState")
            Catch ex As Exception

            End Try

            ' CAPAPPLHOSTPAY-3070: Check that the MethEnabled entry exists before filling the cboMethEnabled combo box.
            Dim sMethEnabled As String = _regtalk.DecryptAndReadRegEntry(methEnabled) & ""
            If sMethEnabled = "True" Or sMethEnabled = "False" Then
                cboMethEnabled.SelectedItem = sMethEnabled
            Else
                cboMethEnabled.SelectedIndex = -1
            End If
            ' These identifiers are shown as stored, with no format check.
            txtNCPDP.Text = _regtalk.DecryptAndReadRegEntry(ncpdp)
            txtPharmacyID.Text = _regtalk.DecryptAndReadRegEntry(pharmID)
            txtSiteID.Text = _regtalk.DecryptAndReadRegEntry(siteID)
            ' An empty MethCheckURL is replaced by a default service address that is shown and
            ' stored at the same time, so the next load finds a value and skips this branch.
            If Not (_regtalk.DecryptAndReadRegEntry("MethCheckURL")) = "" Then
                txtMethCheckURL.Text = _regtalk.DecryptAndReadRegEntry("MethCheckURL")
            Else
                txtMethCheckURL.Text = "https://methcheck.appriss.com/methCheckService/MethCheckWS?wsdl"
                _regtalk.EncryptAndStoreRegEntry("MethCheckURL", "https://methcheck.appriss.com/methCheckService/MethCheckWS?wsdl")
            End If

            ' NLPayService Credentials
            txtNLServUser.Text = _regtalk.DecryptAndReadRegEntry(NLPayServiceUser)
            txtNLServPass.Text = _regtalk.DecryptAndReadRegEntry(NLPayServicePass)
            txtNLServURL.Text = _regtalk.DecryptAndReadRegEntry(NLPayURL)
            txtMID.Text = _regtalk.DecryptAndReadRegEntry(NLPayMID)
            txtTID.Text = _regtalk.DecryptAndReadRegEntry(NLPayTID)
            txtDID.Text = _regtalk.DecryptAndReadRegEntry(NLPayDID)

            ' Saved cards and the CVV requirement follow the same case-insensitive TRUE test as
            ' the other flags.
            Dim sSaveCardsVal = _regtalk.DecryptAndReadRegEntry(saveCards)
            If sSaveCardsVal.ToUpper = "TRUE" Then
                chkSaveCards.Checked = True
            Else
                chkSaveCards.Checked = False
            End If

            Dim sReqCvv = _regtalk.DecryptAndReadRegEntry(ReqCvv)
            If sReqCvv.ToUpper = "TRUE" Then
                chkReqCvvZip.Checked = True
            Else
                chkReqCvvZip.Checked = False
            End If

            Dim sProcessor As String = _regtalk.DecryptAndReadRegEntry(NLPayProcessor)
            ' A non-empty processor name selects the matching item; an empty entry clears the
            ' selection.
            If sProcessor.Length > 0 Then cboNLProcessor.SelectedItem = sProcessor Else cboNLProcessor.SelectedIndex = -1

            ' **************************************************************************
            ' 5/25/2011 16801208 - REMOVE ACCTS AND METH TAB FOR NON-ADMIN LOGIN PASS
            ' **************************************************************************
            If Not isAdmin Then
                ' Sessions that are not admin lose the tpCredit and tpMeth pages, matched by the
                ' pages' Name, and the caption changes. The inner Try keeps any failure here away
                ' from the outer error box.
                Try
                    TabControl1.TabPages.RemoveByKey("tpCredit")
                    TabControl1.TabPages.RemoveByKey("tpMeth")
                    Me.Text = "CashierLive Settings"
                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
            ' ex.ToString includes the exception type and stack trace, not only the message.
            MessageBox.Show("Error loading registry settings: " + ex.ToString())
        End Try

    End Sub


    ''' <summary>
    ''' Builds its own RegTalk instead of using _regtalk, so this save does not depend on Load
    ''' having created the shared instance.
    ''' </summary>
    Private Sub btnDotNetConnString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim oRegTalk As NLRegTalk.RegTalk
        Dim sDotNetConnString As String = txtDotNetConnString.Text.Trim
        oRegTalk = New NLRegTalk.RegTalk
        oRegTalk.EncryptAndStoreRegEntry(dotnetConnString, sDotNetConnString)
    End Sub

    Private Sub btnVB6ConnString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sVB6ConnString As String = txtVB6ConnString.Text.Trim
        ' Text saves like this one store the trimmed box text as it is, so a blank box overwrites
        ' the entry with an empty string.
        _regtalk.EncryptAndStoreRegEntry(vb6ConnString, sVB6ConnString)
    End Sub

    Private Sub btnCustInqFilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sCustInqFilePath As String = txtCustInqFilePath.Text.Trim
        _regtalk.EncryptAndStoreRegEntry(custInqFilePath, sCustInqFilePath)
    End Sub

    Private Sub btnDataTargetURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sDataURL As String = txtDataTargetURL.Text.Trim
        _regtalk.EncryptAndStoreRegEntry(dataTargetURL, sDataURL)
    End Sub

    ''' <summary>
    ''' Stores the chosen level, or MEDIUM when nothing is selected or the item text is empty. Load
    ''' then selects MEDIUM again on the next start.
    ''' </summary>
    Private Sub btnLogPriorityLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CADEV-369-Logging Settings option
        If cboLogLevel.SelectedIndex > -1 Then
            Dim sLogLevel As String = cboLogLevel.SelectedItem
            If sLogLevel.Length > 0 Then
                _regtalk.EncryptAndStoreRegEntry(logPriorityLevel, sLogLevel)
            Else
                _regtalk.EncryptAndStoreRegEntry(logPriorityLevel, "MEDIUM")
            End If
        Else
            _regtalk.EncryptAndStoreRegEntry(logPriorityLevel, "MEDIUM")
        End If
    End Sub


    Private Sub btnRMSCustomFilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sRMSCustomFilePath As String = txtRMSCustomFilePath.Text.Trim
        _regtalk.EncryptAndStoreRegEntry(rmsCustomFilePath, sRMSCustomFilePath)
    End Sub

    Private Sub btnSocketListenCap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sSocketListenCap As String = txtSocketListenCap.Text.Trim
        ' No range or number check is made, so any typed text is stored.
        _regtalk.EncryptAndStoreRegEntry(socketListenCap, sSocketListenCap)
    End Sub

    Private Sub btnSSHostIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sSSHostIP As String = txtSSHostIP.Text.Trim
        _regtalk.EncryptAndStoreRegEntry(ssHostIP, sSSHostIP)
    End Sub

    Private Sub btnRxCategoryName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sRxCategoryName As String = txtRxCategoryName.Text.Trim
        _regtalk.EncryptAndStoreRegEntry(rxCatName, sRxCategoryName)
    End Sub

    Private Sub btnRxCompoundCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sRxCompoundCategory As String = txtRxCompoundCategory.Text.Trim
        ' Leading and trailing spaces are trimmed before storing, so the category name read back
        ' may differ from what was typed.
        _regtalk.EncryptAndStoreRegEntry(rxCompoundCat, sRxCompoundCategory)
    End Sub


    Private Sub btnPOTargetURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sPOTargetURL As String = txtPOTargetURL.Text.Trim
        _regtalk.EncryptAndStoreRegEntry(poTargetURL, sPOTargetURL)
    End Sub

    Private Sub btnPOFUPTargetURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sPOFUPTargetURL As String = txtPOFUPTargetURL.Text.Trim
        _regtalk.EncryptAndStoreRegEntry(poFUPTargetURL, sPOFUPTargetURL)
    End Sub

    Private Sub btnCheckForUnsoldItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 07/24/2012 INC0018745 - Removed All = True
        Dim sOUnsold As String = ""
        ' Index 0 counts as no selection, the same as -1, and both store an empty string; only
        ' items from index 1 on are mapped to codes.
        If cboCheckUnsold.SelectedIndex > 0 Then
            Dim sName = cboCheckUnsold.SelectedItem.ToString
            If sName = "Self" Then
                sOUnsold = "SELF"
            ElseIf sName = "Master/Sub Account" Then
                sOUnsold = "SUBACCT"
            ElseIf sName = "None" Then
                sOUnsold = "NONE"
            Else
                sOUnsold = ""
            End If
        Else
            sOUnsold = ""
        End If
        ' An empty result is still written, clearing the entry. The RxDiscount, customer-inquiry
        ' display and card processor saves skip the write instead.
        _regtalk.EncryptAndStoreRegEntry(checkForUnsoldItems, sOUnsold)
    End Sub

    Private Sub btnCheckForHIPPA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sHipaaVal As String = ""
        ' Check boxes are saved as "True" or "False" text, which Load compares case-insensitively
        ' with TRUE.
        If chkHipaa.Checked Then sHipaaVal = "True" Else sHipaaVal = "False"
        _regtalk.EncryptAndStoreRegEntry(checkForHIPPA, sHipaaVal)
    End Sub

    Private Sub btnCheckForEZCaps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sEZVal As String = ""
        ' The same True/False text pattern applies here and in the suda and signature saves below.
        If chkEZCap.Checked Then sEZVal = "True" Else sEZVal = "False"
        _regtalk.EncryptAndStoreRegEntry(checkForEZCaps, sEZVal)
    End Sub

    Private Sub btnCheckForSuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sSudaVal As String = ""
        If chkSuda.Checked Then sSudaVal = "True" Else sSudaVal = "False"
        _regtalk.EncryptAndStoreRegEntry(checkForSuda, sSudaVal)
    End Sub

    Private Sub btnRxSigCapCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sSigCapCheckVal As String = ""
        If chkRequestSig.Checked Then sSigCapCheckVal = "True" Else sSigCapCheckVal = "False"
        _regtalk.EncryptAndStoreRegEntry(rxSigCapCheck, sSigCapCheckVal)
    End Sub

    Private Sub btnRxDiscount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ************************************************************************
        ' 3/18/2012 INC0024234 -- NEED TO SHOW RXDISCOUNT CORRECTLY ON SCREEN
        ' ************************************************************************
        Dim sRxdiscountValue As String
        ' SelectedItem is an Object compared with a string. True is stored as "0" and False as
        ' "1", the inverted code that Load reverses.
        If cboRxDiscount.SelectedItem = "True" Then
            sRxdiscountValue = "0"
        ElseIf cboRxDiscount.SelectedItem = "False" Then
            sRxdiscountValue = "1"
        Else
            sRxdiscountValue = String.Empty
        End If

        ' When no True/False item is chosen, nothing is written and the previous entry stays in
        ' place.
        If sRxdiscountValue.Length > 0 Then
            _regtalk.EncryptAndStoreRegEntry(rxDiscount, sRxdiscountValue)
        Else
            ' Nothing
        End If

    End Sub

    Private Sub btnAuditorPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sAuditorPortNum As String = txtAuditorPort.Text.Trim
        ' The port is stored as trimmed text with no number check.
        _regtalk.EncryptAndStoreRegEntry(auditorPort, sAuditorPortNum)
    End Sub

    Private Sub Btn_CustInqAcctLkupDetDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 11/25/2013 SD9 INC0027000 - Read CustInqAcctLkupDetDisplay as TRUE or FALSE.
        Dim sCustInqAcctLkupDetDisplayValue As String
        ' False goes in as 0 True goes in as 1
        If CBox_CustInqAcctLkupDetDisplay.SelectedItem = "True" Then
            sCustInqAcctLkupDetDisplayValue = "1"
        ElseIf CBox_CustInqAcctLkupDetDisplay.SelectedItem = "False" Then
            sCustInqAcctLkupDetDisplayValue = "0"
        Else
            sCustInqAcctLkupDetDisplayValue = String.Empty
        End If
        ' Empty means neither True nor False was chosen, and then the stored value is left as it
        ' was.
        If sCustInqAcctLkupDetDisplayValue.Length > 0 Then
            _regtalk.EncryptAndStoreRegEntry(custInqAcctLkupDetDisplay, sCustInqAcctLkupDetDisplayValue)
        Else
            ' Nothing
        End If
    End Sub

    Private Sub btnCCProcessor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sCCProc As String
        ' Maps the display names to the single letters T, M and N that Load reads. Any other
        ' selection, or none, skips the write.
        If cbCCProcessor.SelectedItem = "TSYS" Then
            sCCProc = "T"
        ElseIf cbCCProcessor.SelectedItem = "Mercury" Then
            sCCProc = "M"
        ElseIf cbCCProcessor.SelectedItem = "None" Then
            sCCProc = "N"
        Else
            sCCProc = String.Empty
        End If

        If sCCProc.Length > 0 Then
            _regtalk.EncryptAndStoreRegEntry(ccProcessor, sCCProc)
        Else
            ' Nothing
        End If

    End Sub

    Private Sub SavePinPad()

        Dim sPinPad As String

        ' Names are compared upper-cased against the display names Load uses. Index 0, no
        ' selection or an unmatched name stores an empty string, which Load then shows as the
        ' empty-string item.
        If cboPinPad.SelectedIndex > 0 Then
            If cboPinPad.SelectedItem.ToUpper = "VERIFONE 1000SE" Then
                sPinPad = "VF1000SE"
            ElseIf cboPinPad.SelectedItem.toupper = "PAX" Then
                sPinPad = "PAX"
            ElseIf cboPinPad.SelectedItem.toupper = "MAGTEK IPAD" Then
                sPinPad = "MAGTEK"
            Else
                sPinPad = String.Empty
            End If
        Else
            sPinPad = String.Empty
        End If
        ' The write happens on every call, so an empty device code replaces whatever was stored.
        _regtalk.EncryptAndStoreRegEntry(pinPadDevice, sPinPad)
    End Sub

    Private Sub SaveSigPad()
        Dim sSigPad As String
        If cboSigPad.SelectedIndex > 0 Then
            ' Topaz 4x5 in any case is stored as Topaz4x5, and other items are stored exactly as
            ' displayed, so Load can select them again.
            If cboSigPad.SelectedItem.ToUpper = "TOPAZ 4X5" Then
                sSigPad = "Topaz4x5"
            Else
                sSigPad = cboSigPad.SelectedItem
            End If
        Else
            sSigPad = String.Empty
        End If
        ' As with the pin pad, index 0 or no selection writes an empty string over the stored
        ' device.
        _regtalk.EncryptAndStoreRegEntry(sigPadDevice, sSigPad)
    End Sub


End Class
