' Saves the settings entered on this form and shows a hint for whichever control has focus. Each
' Save routine reads one or more controls, normalizes the value, and passes it with a fixed key
' name to _regtalk.EncryptAndStoreRegEntry. Normalizing means trimming, filling in defaults for
' blanks, turning checkboxes into "True"/"False", and treating combo index 0 as no choice.
' btnSettings_Click is the single entry point: it runs those routines and other button handlers in
' a fixed order, clears the status label, then reports through Feedback. The GotFocus handlers
' write one-line hints into ssLabel, which the tab-change handlers and the save blank again.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key names under which values are written. EncryptAndStoreRegEntry receives the string, not
    ''' the constant's name, so editing a string sends later writes to a different entry and leaves
    ''' the old one as it was. Several routines below pass literal key strings instead of these
    ''' constants, so a search for every stored key has to cover both.
    ''' </summary>
    Private Const mercMerchID As String = "MercuryMerchantID"
    Private Const visaPhone As String = "VisaPhone"
    Private Const mcPhone As String = "MCPhone"
    Private Const discPhone As String = "DiscoverPhone"
    Private Const amexPhone As String = "AmExPhone"
    Private Const amexSE As String = "AmExSE"
    Private Const sigCapTimeout As String = "SigCapTimeout"
    Private Const ccSigCapCheck As String = "CCSigCapCheck"
    Private Const acctSigCapCheck As String = "AcctSigCapCheck"
    Private Const ipAddress As String = "IPAddress"
    Private Const wsTimeout As String = "MercWSTimeout"
    Private Const responseTimeout As String = "MercResponseTimeout"
    Private Const ssEnabled As String = "SSEnabled"
    Private Const mercuryServers As String = "MercuryServers"
    Private Const suppressRxCheckout As String = "SuppressRxCheckout"
    Private Const acctEnabled As String = "PMSAcctEnabled"
    Private Const showSubRx As String = "ShowSubRx"
    Private Const pinPadCom As String = "PINPadComPort"
    Private Const tenderNames As String = "TenderNames"
    Private Const ncpdp As String = "MethNCPDP"
    Private Const methEnabled As String = "MethCheckEnabled"
    Private Const pharmID As String = "MethPharmacyID"
    Private Const siteID As String = "MethSiteID"
    Private Const ReturnCheck As String = "ReturnCheck"

    ''' <summary>
    ''' Keys for the second processor group. That group's processor entry is written only when a
    ''' processor is picked; its IDs, user, password and URL are written even when blank.
    ''' </summary>
    Private Const NLPayProcessor As String = "NLPayProcessor"
    Private Const NLPayMID As String = "NLPayMID"
    Private Const NLPayTID As String = "NLPayTID"
    Private Const NLPayDID As String = "NLPayDID"
    Private Const NLPayServiceUser As String = "NLPayServiceUser"
    Private Const NLPayServicePass As String = "NLPayServicePass"
    Private Const NLPayURL As String = "NLPayURL"

    Private Const saveCards As String = "AllowSaveCards"
    Private Const ReqCvv As String = "RequireCVV"

    ''' <summary>
    ''' Keys for the three preset amounts. SaveCB1 to SaveCB3 substitute "0" for a blank box before
    ''' writing.
    ''' </summary>
    Private Const cashBack1 As String = "CashBackAmount1"
    Private Const cashBack2 As String = "CashBackAmount2"
    Private Const cashBack3 As String = "CashBackAmount3"

    ''' <summary>
    ''' This routine has no Handles clause here. btnSettings_Click calls it directly and forwards
    ''' its own sender and arguments. The trimmed ID is stored even when empty, so clearing the box
    ''' clears the stored value.
    ''' </summary>
    Private Sub btnMercMerchID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim str As String = txtMercMerchID.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(mercMerchID, str)

    End Sub

    ''' <summary>
    ''' The phone, ID and server savers that follow share one pattern: trim the box and store the
    ''' result unconditionally. A blank box therefore overwrites any earlier value with an empty
    ''' string rather than keeping it.
    ''' </summary>
    Private Sub SaveVisaPhone()

        Dim str As String = txtVisaPhone.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(visaPhone, str)

    End Sub
    Private Sub SaveMCPhone()

        Dim str As String = txtMCPhone.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(mcPhone, str)

    End Sub
    Private Sub SaveDiscPhone()

        Dim str As String = txtDiscPhone.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(discPhone, str)

    End Sub
    Private Sub SaveAmExPhone()

        Dim str As String = txtAmexPhone.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(amexPhone, str)

    End Sub
    Private Sub SaveAmExSE()

        Dim str As String = txtAmExSE.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(amexSE, str)

    End Sub
    ''' <summary>
    ''' Writes only when the trimmed text is non-empty and IsNumeric accepts it. For example, " 45 "
    ''' is stored as "45", while "45s" or a blank box writes nothing and the earlier entry stays in
    ''' place.
    ''' </summary>
    Private Sub SaveMercWSTimeout()

        Dim str As String = txtMercWSTimeout.Text.Trim

        If str.Length > 0 Then
            If IsNumeric(str) Then
                _regtalk.EncryptAndStoreRegEntry(wsTimeout, str)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same rule as the timeout saver above: a blank or non-numeric box leaves the stored response
    ''' timeout unchanged.
    ''' </summary>
    Private Sub SaveMercRespTimeout()

        Dim str As String = txtRespTimeout.Text.Trim
        If str.Length > 0 Then
            If IsNumeric(str) Then
                _regtalk.EncryptAndStoreRegEntry(responseTimeout, str)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The port text is stored after trimming with no format check, so whatever was typed, blank
    ''' included, becomes the stored value.
    ''' </summary>
    Private Sub SaveComPort()

        Dim str As String = txtComPort.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(pinPadCom, str)

    End Sub
    ''' <summary>
    ''' The list is saved as one string. No splitting or per-name validation happens here, so
    ''' separators and spacing inside the text are kept exactly as entered.
    ''' </summary>
    Private Sub SaveTenderNames()

        Dim str As String = txtTenderNames.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(tenderNames, str)

    End Sub
    ''' <summary>
    ''' Stored as a single trimmed string. Any splitting of the server list is left to whatever
    ''' reads this entry.
    ''' </summary>
    Private Sub SaveMercServers()

        Dim str As String = txtMercuryServers.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(mercuryServers, str)

    End Sub

    ''' <summary>
    ''' Index 0 is treated like no selection. Both it and -1 store an empty string, and only items
    ''' from index 1 up are stored as their text. Reordering the combo's items therefore changes
    ''' which choice means unset.
    ''' </summary>
    Private Sub SaveSSEnabled()

        Dim str As String = ""

        If cboSSEnabled.SelectedIndex > 0 Then
            str = CStr(cboSSEnabled.SelectedItem)
        End If

        _regtalk.EncryptAndStoreRegEntry(ssEnabled, str)

    End Sub

    ''' <summary>
    ''' The checkbox becomes the literal text "True" or "False". CStr gives the same strings for a
    ''' Boolean in SaveEBT, so all flag entries share one format.
    ''' </summary>
    Private Sub SaveSuppressRxCheckout()

        Dim str As String = ""
        If chkSuppressRx.Checked Then
            str = "True"
        Else
            str = "False"
        End If

        _regtalk.EncryptAndStoreRegEntry(suppressRxCheckout, str)

    End Sub
    ''' <summary>
    ''' Same index-0-means-unset rule as SaveSSEnabled: only a choice from index 1 up is written as
    ''' text.
    ''' </summary>
    Private Sub SavePMSAccount()

        Dim str As String = ""

        If cboPMSAcct.SelectedIndex > 0 Then
            str = CStr(cboPMSAcct.SelectedItem)
        End If

        _regtalk.EncryptAndStoreRegEntry(acctEnabled, str)

    End Sub
    ''' <summary>
    ''' Same rule again: picking the first item or nothing writes an empty string instead of a
    ''' timeout.
    ''' </summary>
    Private Sub SaveSigCapTimeout()

        Dim str As String = ""

        If cboSigCapTimeout.SelectedIndex > 0 Then
            str = CStr(cboSigCapTimeout.SelectedItem)
        End If

        _regtalk.EncryptAndStoreRegEntry(sigCapTimeout, str)

    End Sub
    ''' <summary>
    ''' CStr on a Boolean yields "True" or "False", which matches the literal strings the other
    ''' checkbox savers write. The key is passed as a literal rather than a constant.
    ''' </summary>
    Private Sub SaveEBT()

        Dim blnCheck As Boolean = False
        If chkAcceptEBT.Checked Then
            blnCheck = True
        End If

        _regtalk.EncryptAndStoreRegEntry("AcceptEBT", CStr(blnCheck))

    End Sub
    Private Sub SaveCashBack()
        Dim blnCheck As Boolean = False
        If chkAllowCashBack.Checked Then
            blnCheck = True
        End If

        _regtalk.EncryptAndStoreRegEntry("AllowCashBack", CStr(blnCheck))
    End Sub
    ''' <summary>
    ''' Reads the box without trimming. An empty or non-numeric entry stores "0", and a numeric one
    ''' is stored exactly as typed. For example, "40" stays "40" and "forty" becomes "0".
    ''' </summary>
    Private Sub SaveCashBackLimit()

        Dim str As String = ""
        If txtCashBackLimit.Text <> "" Then
            If IsNumeric(txtCashBackLimit.Text) Then
                str = txtCashBackLimit.Text
            Else : str = "0"
            End If
        Else : str = "0"
        End If

        _regtalk.EncryptAndStoreRegEntry("CashBackLimit", str)

    End Sub
    ''' <summary>
    ''' Stored without trimming, so leading or trailing spaces in the path become part of the stored
    ''' value.
    ''' </summary>
    Private Sub SaveCustomerFile()

        Dim str As String = txtCustFile.Text

        _regtalk.EncryptAndStoreRegEntry("CustomerFileLocation", str)

    End Sub

    ''' <summary>
    ''' Writes three separate keys, one per line, each untrimmed and written even when empty.
    ''' </summary>
    Private Sub SaveScreenText()

        Dim str1 As String = txtScreen1.Text
        Dim str2 As String = txtScreen2.Text
        Dim str3 As String = txtScreen3.Text

        _regtalk.EncryptAndStoreRegEntry("ScreenText1", str1)
        _regtalk.EncryptAndStoreRegEntry("ScreenText2", str2)
        _regtalk.EncryptAndStoreRegEntry("ScreenText3", str3)

    End Sub
    ''' <summary>
    ''' Same True/False mapping as the other checkbox savers, under the credit-card signature key.
    ''' </summary>
    Private Sub SaveCCSigCapCheck()

        Dim str As String = ""
        If chkRequestSigCC.Checked Then
            str = "True"
        Else
            str = "False"
        End If

        _regtalk.EncryptAndStoreRegEntry(ccSigCapCheck, str)

    End Sub
    ''' <summary>
    ''' The checkbox state is stored as "True"/"False" under a literal key name.
    ''' </summary>
    Private Sub SavePreventDupe()

        Dim str As String = ""
        If chkPreventDupe.Checked Then
            str = "True"
        Else
            str = "False"
        End If

        _regtalk.EncryptAndStoreRegEntry("PreventDuplicateItems", str)

    End Sub
    ''' <summary>
    ''' Same mapping for the account-tender signature flag.
    ''' </summary>
    Private Sub SaveAcctSigCapCheck()

        Dim str As String = ""
        If chkRequestSigAcct.Checked Then
            str = "True"
        Else
            str = "False"
        End If

        _regtalk.EncryptAndStoreRegEntry(acctSigCapCheck, str)

    End Sub

    ''' <summary>
    ''' btnSettings_Click calls this without the Call keyword, which has the same effect as the
    ''' other calls.
    ''' </summary>
    Private Sub saveReturnCheck()
        Dim str As String = ""
        If chkReturnCheck.Checked Then
            str = "True"
        Else
            str = "False"
        End If

        _regtalk.EncryptAndStoreRegEntry(ReturnCheck, str)
    End Sub

    ''' <summary>
    ''' Unlike the other combos, the fallback here is "True". With index 0 or no selection the
    ''' stored value is "True", and only a choice from index 1 up replaces it.
    ''' </summary>
    Private Sub SaveCheckdigit()
        Dim str As String = "True"

        If cboCheckdigit.SelectedIndex > 0 Then
            str = CStr(cboCheckdigit.SelectedItem)
        End If

        _regtalk.EncryptAndStoreRegEntry("AddCheckDigit", str)
    End Sub

    ''' <summary>
    ''' Stored trimmed with no address-format check; a blank box writes an empty string.
    ''' </summary>
    Private Sub SaveIPAddress()

        Dim str As String = txtIPAddress.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(ipAddress, str)

    End Sub
    ''' <summary>
    ''' Index 0 or no selection stores an empty string; otherwise the selected item's text is
    ''' stored.
    ''' </summary>
    Private Sub SaveShowSubRx()

        Dim str As String = ""
        If cboShowSubRx.SelectedIndex > 0 Then
            str = CStr(cboShowSubRx.SelectedItem)
        End If

        _regtalk.EncryptAndStoreRegEntry(showSubRx, str)

    End Sub
    ''' <summary>
    ''' A blank or whitespace-only box is replaced by "Prescription", so this entry is never written
    ''' empty.
    ''' </summary>
    Private Sub SaveRxDesc()

        Dim str As String = txtRxDesc.Text.Trim
        If str.Length <= 0 Then str = "Prescription"

        _regtalk.EncryptAndStoreRegEntry("RxDescription", str)

    End Sub
    ''' <summary>
    ''' Single-line If: the item text is used only from index 1 up; otherwise an empty string is
    ''' written.
    ''' </summary>
    Private Sub SaveMessageVersion()

        Dim str As String = ""
        If cboMessageVersion.SelectedIndex > 0 Then str = CStr(cboMessageVersion.SelectedItem)

        _regtalk.EncryptAndStoreRegEntry("MessageFormat", str)

    End Sub
    ''' <summary>
    ''' Same index rule as SaveMessageVersion, under a literal key.
    ''' </summary>
    Private Sub SaveStoreRx()

        Dim str As String = ""
        If cboStoreRx.SelectedIndex > 0 Then str = CStr(cboStoreRx.SelectedItem)

        _regtalk.EncryptAndStoreRegEntry("RxStoredAccount", str)

    End Sub
    ''' <summary>
    ''' The trimmed path is written even when empty.
    ''' </summary>
    Private Sub SaveSigPath()

        Dim str As String = txtSigImage.Text.Trim

        _regtalk.EncryptAndStoreRegEntry("SignaturePath", str)

    End Sub

    ''' <summary>
    ''' The store ID, key, name, web service URL, pharmacy ID, site ID and check URL savers write
    ''' only non-empty trimmed text. Clearing one of those boxes leaves the previously stored value
    ''' untouched rather than erasing it.
    ''' </summary>
    Private Sub SaveStoreID()

        Dim str As String = txtStoreID.Text.Trim

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry("POSStoreID", str)

    End Sub
    Private Sub SaveStoreName()

        Dim str As String = txtStoreName.Text.Trim

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry("POSStoreName", str)

    End Sub
    Private Sub SaveStoreKey()

        Dim str As String = txtStoreKey.Text.Trim

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry("POSStoreKey", str)

    End Sub
    Private Sub SavePOSSystem()

        ' Appending "" turns a missing selection (Nothing) into an empty string, so the Length
        ' check below cannot fail on it. With no selection nothing is written and the stored POS
        ' system stays as it was.
        Dim str As String = cboPOSSystem.SelectedItem & ""

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry("POSSystem", str)

    End Sub
    Private Sub SaveWebServiceURL()

        Dim str As String = txtWebService.Text.Trim

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry("POSWebServiceURL", str)

    End Sub
    ''' <summary>
    ''' Uses &gt;= 0, unlike the combos above, so the item at index 0 is stored as a real choice.
    ''' Only -1, meaning nothing selected, stores an empty string.
    ''' </summary>
    Private Sub SaveMethEnabled()

        Dim str As String = ""

        If cboMethEnabled.SelectedIndex >= 0 Then
            str = CStr(cboMethEnabled.SelectedItem)

        End If

        _regtalk.EncryptAndStoreRegEntry(methEnabled, str)

    End Sub
    ''' <summary>
    ''' Reads SelectedValue rather than SelectedItem as the other combos do. With no selection
    ''' nothing is written, and the earlier entry stays.
    ''' </summary>
    Private Sub SaveDefaultState()

        Dim str As String = ""

        If cboDefaultStates.SelectedIndex >= 0 Then
            str = CStr(cboDefaultStates.SelectedValue)
            _regtalk.EncryptAndStoreRegEntry("MethDefaultState", str)
        End If


    End Sub
    ''' <summary>
    ''' Written even when blank, unlike the pharmacy and site IDs below, which are skipped when
    ''' empty.
    ''' </summary>
    Private Sub SaveNCPDP()

        Dim str As String = txtNCPDP.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(ncpdp, str)

    End Sub
    Private Sub SavePharmacyID()

        Dim str As String = txtPharmacyID.Text.Trim

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry(pharmID, str)

    End Sub
    Private Sub SaveSiteID()

        Dim str As String = txtSiteID.Text.Trim

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry(siteID, str)

    End Sub
    Private Sub SaveMethURL()

        Dim str As String = txtMethCheckURL.Text.Trim

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry("MethCheckURL", str)

    End Sub

    ''' <summary>
    ''' The ID, user, password and URL savers in this group store trimmed text unconditionally, so a
    ''' blank box writes an empty entry.
    ''' </summary>
    Private Sub SaveNLPayMID()

        Dim str As String = txtMID.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(NLPayMID, str)

    End Sub
    Private Sub SaveNLPayTID()

        Dim str As String = txtTID.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(NLPayTID, str)

    End Sub
    Private Sub SaveNLPayDID()

        Dim str As String = txtDID.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(NLPayDID, str)

    End Sub
    Private Sub SaveNLPayServUser()

        Dim str As String = txtNLServUser.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(NLPayServiceUser, str)

    End Sub
    Private Sub SaveNLPayServPass()

        Dim str As String = txtNLServPass.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(NLPayServicePass, str)

    End Sub
    Private Sub SaveNLPayServURL()

        Dim str As String = txtNLServURL.Text.Trim

        _regtalk.EncryptAndStoreRegEntry(NLPayURL, str)

    End Sub
    ''' <summary>
    ''' Same Nothing-to-empty-string step as SavePOSSystem: with no processor selected nothing is
    ''' written and the earlier choice stays.
    ''' </summary>
    Private Sub SaveNLPayProcessor()

        Dim str As String = cboNLProcessor.SelectedItem & ""

        If str.Length > 0 Then _regtalk.EncryptAndStoreRegEntry(NLPayProcessor, str)

    End Sub
    ''' <summary>
    ''' Checkbox flag stored as "True"/"False" under the RequireCVV key.
    ''' </summary>
    Private Sub SaveReqCvv()

        Dim str As String = ""
        If chkReqCvvZip.Checked Then
            str = "True"
        Else
            str = "False"
        End If

        _regtalk.EncryptAndStoreRegEntry(ReqCvv, str)

    End Sub
    ''' <summary>
    ''' Same True/False mapping for the save-cards flag.
    ''' </summary>
    Private Sub SaveNLPaySaveCards()

        Dim str As String = ""
        If chkSaveCards.Checked Then
            str = "True"
        Else
            str = "False"
        End If

        _regtalk.EncryptAndStoreRegEntry(saveCards, str)

    End Sub
    ''' <summary>
    ''' Only a blank box is replaced, by "0". Any other trimmed text is stored as is, so "10" is
    ''' written as "10".
    ''' </summary>
    Private Sub SaveCB1()

        Dim str As String = txtCashBack1.Text.Trim
        If str.Length < 1 Then str = "0"

        _regtalk.EncryptAndStoreRegEntry(cashBack1, str)

    End Sub
    ''' <summary>
    ''' Same blank-to-"0" rule for the second preset amount.
    ''' </summary>
    Private Sub SaveCB2()

        Dim str As String = txtCashBack2.Text.Trim
        If str.Length < 1 Then str = "0"

        _regtalk.EncryptAndStoreRegEntry(cashBack2, str)

    End Sub
    ''' <summary>
    ''' Same blank-to-"0" rule for the third preset amount.
    ''' </summary>
    Private Sub SaveCB3()

        Dim str As String = txtCashBack3.Text.Trim
        If str.Length < 1 Then str = "0"

        _regtalk.EncryptAndStoreRegEntry(cashBack3, str)

    End Sub

    ''' <summary>
    ''' Saves every setting in one synchronous pass, writing entries in the order listed below.
    ''' sender and e are forwarded to the other button handlers so each receives this click's
    ''' arguments. If any step throws, the steps after it are skipped and Feedback is not shown,
    ''' while entries already written stay written.
    ''' </summary>
    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click

        Call btnCustInqFilePath_Click(sender, e)
        Call btnRMSCustomFilePath_Click(sender, e)
        Call Btn_CustInqAcctLkupDetDisplay_Click(sender, e)
        Call btnDataTargetURL_Click(sender, e)
        Call btnPOTargetURL_Click(sender, e)
        Call btnPOFUPTargetURL_Click(sender, e)
        Call SaveStoreID()
        Call SaveStoreKey()
        Call SavePOSSystem()
        Call SaveWebServiceURL()
        Call SaveStoreName()
        Call btnRxDiscount_Click(sender, e)
        Call btnLogPriorityLevel_Click(sender, e)
        Call btnDotNetConnString_Click(sender, e)
        Call btnVB6ConnString_Click(sender, e)
        Call SaveIPAddress()
        Call SaveShowSubRx()
        Call SaveRxDesc()
        Call SaveStoreRx()
        Call btnRxCategoryName_Click(sender, e)
        Call btnRxCompoundCat_Click(sender, e)
        Call btnCCProcessor_Click(sender, e)

        ' Card-processor settings: merchant ID, tender names, phone numbers, server list and the
        ' two timeouts. The timeouts are skipped when blank or non-numeric.
        Call btnMercMerchID_Click(sender, e)
        Call SaveTenderNames()
        Call SaveVisaPhone()
        Call SaveMCPhone()
        Call SaveAmExPhone()
        Call SaveAmExSE()
        Call SaveDiscPhone()
        Call SaveMercWSTimeout()
        Call SaveMercServers()
        Call SaveMercRespTimeout()

        ' Second processor group. The processor is written only when selected; the remaining
        ' fields are written even if blank.
        Call SaveNLPayMID()
        Call SaveNLPayTID()
        Call SaveNLPayDID()
        Call SaveNLPayProcessor()
        Call SaveNLPaySaveCards()
        Call SaveReqCvv()

        Call SaveNLPayServPass()
        Call SaveNLPayServURL()
        Call SaveNLPayServUser()

        ' Device, signature, cash-back and screen-text settings, followed by the three preset
        ' amounts.
        Call SavePinPad()
        Call SaveComPort()
        Call SaveSigPad()
        Call SaveSigPath()
        Call SaveSigCapTimeout()
        Call SaveEBT()
        Call SaveCashBack()
        Call SaveCashBackLimit()

        Call SaveScreenText()
        Call SaveCB1()
        Call SaveCB2()
        Call SaveCB3()

        ' Remaining button handlers interleaved with the flag and combo savers. Order matters only
        ' where two steps write the same key.
        Call btnSocketListenCap_Click(sender, e)
        Call btnCheckForEZCaps_Click(sender, e)
        Call btnCheckForHIPPA_Click(sender, e)
        Call btnCheckForSuda_Click(sender, e)
        Call btnCheckForUnsoldItems_Click(sender, e)
        Call btnSSHostIP_Click(sender, e)
        Call btnRxSigCapCheck_Click(sender, e)
        Call SaveCCSigCapCheck()
        Call SaveSSEnabled()
        Call SaveSuppressRxCheckout()
        Call SavePMSAccount()
        Call SaveAcctSigCapCheck()
        Call SaveCheckdigit()
        Call btnAuditorPort_Click(sender, e)
        Call SaveMessageVersion()
        Call SavePreventDupe()
        saveReturnCheck()

        Call SaveCustomerFile()

        ' Check-service settings. SaveDefaultState and the ID/URL savers skip writing on an empty
        ' input, while SaveMethEnabled and SaveNCPDP always write.
        Call SaveMethEnabled()
        Call SaveNCPDP()
        Call SavePharmacyID()
        Call SaveSiteID()
        Call SaveDefaultState()
        Call SaveMethURL()

        ' Clears any focus hint left in the status label before Feedback reports the save.
        ssLabel.Text = ""


        Feedback("Settings have been saved")

    End Sub

    ''' <summary>
    ''' This handler only closes the form; it does not run any Save routine itself.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the project's default About form instance modelessly, so this form stays usable while
    ''' About is open.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        My.Forms.About.Show()
    End Sub
    ''' <summary>
    ''' Each GotFocus handler below puts a one-line hint for its control into ssLabel. The text
    ''' stays until another control with such a handler takes focus, a tab change clears it, or a
    ''' save clears it.
    ''' </summary>
    Private Sub CBox_CustInqAcctLkupDetDisplay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBox_CustInqAcctLkupDetDisplay.GotFocus
        ssLabel.Text = "Display detailed account info in CIP?"
    End Sub
    Private Sub cbCCProcessor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCCProcessor.GotFocus
        ssLabel.Text = "Select CC Processor"
    End Sub
    Private Sub cboCheckdigit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCheckdigit.GotFocus
        ssLabel.Text = "Add checkdigit to incoming ItemLookupCode?"
    End Sub
    Private Sub chkEZCap_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEZCap.GotFocus
        ssLabel.Text = "Check customer for EZ-Cap requirement?"
    End Sub
    Private Sub chkHipaa_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHipaa.GotFocus
        ssLabel.Text = "Check customer for HIPAA signature requirement?"
    End Sub
    Private Sub chkSuda_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSuda.GotFocus
        ssLabel.Text = "Request signature if transaction contains Pseudoephedra item?"
    End Sub
    Private Sub cboCheckUnsold_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCheckUnsold.GotFocus
        ssLabel.Text = "Check customer for unsold items?"
    End Sub
    Private Sub cboDefaultStates_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDefaultStates.GotFocus
        ssLabel.Text = "Set default state in MethCheck form"
    End Sub
    Private Sub cboLogLevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLogLevel.GotFocus
        ssLabel.Text = "Logging priority level - LOW = All events, HIGH = only high priority events."
    End Sub
    Private Sub cboMessageVersion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMessageVersion.GotFocus
        ssLabel.Text = "Interface messaging version."
    End Sub
    Private Sub cboMethEnabled_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMethEnabled.GotFocus
        ssLabel.Text = "MethCheck enabled?"
    End Sub
    Private Sub cboPinPad_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPinPad.GotFocus
        ssLabel.Text = "Select PIN Pad."
    End Sub
    Private Sub cboPMSAcct_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPMSAcct.GotFocus
        ssLabel.Text = "Account integration enabled? Charges, balances, etc..."
    End Sub
    Private Sub cboPOSSystem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPOSSystem.GotFocus
        ssLabel.Text = "POS system installed?"
    End Sub
    Private Sub chkRequestSig_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRequestSig.GotFocus
        ssLabel.Text = "Request signature on Rx purchase?"
    End Sub
    Private Sub chkRequestSigAcct_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRequestSigAcct.GotFocus
        ssLabel.Text = "Request signature on account tender?"
    End Sub
    Private Sub chkRequestSigCC_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRequestSigCC.GotFocus
        ssLabel.Text = "Request signature on credit card tender?"
    End Sub
    Private Sub chkSuppressRx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSuppressRx.GotFocus
        ssLabel.Text = "Suppress the RxCheckedOut message?"
    End Sub
    Private Sub cboRxDiscount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRxDiscount.GotFocus
        ssLabel.Text = "Allow Rx to be discountable?"
    End Sub
    Private Sub cboShowSubRx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShowSubRx.GotFocus
        ssLabel.Text = "Display unsold Rx's for sub-accounts?"
    End Sub
    Private Sub cboSigCapTimeout_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSigCapTimeout.GotFocus
        ssLabel.Text = "Timeout period for signature capture device."
    End Sub
    Private Sub cboSigPad_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSigPad.GotFocus
        ssLabel.Text = "Signature pad to use."
    End Sub
    Private Sub cboSSEnabled_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSSEnabled.GotFocus
        ssLabel.Text = "PMS system integrated?"
    End Sub
    Private Sub cboStoreRx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStoreRx.GotFocus
        ssLabel.Text = "On Rx scan, account to pull up on screen."
    End Sub
    Private Sub txtAmexPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmexPhone.GotFocus
        ssLabel.Text = "Phone # to display on failed AMEX transaction."
    End Sub
    Private Sub txtAmExSE_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmExSE.GotFocus
        ssLabel.Text = "AMEX ID # for obtaining authorizations."
    End Sub
    Private Sub txtAuditorPort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuditorPort.GotFocus
        ssLabel.Text = "Port Auditor should listen on."
    End Sub
    Private Sub txtComPort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComPort.GotFocus
        ssLabel.Text = "COM port of PIN Pad. Ex: COM1, COM6."
    End Sub
    Private Sub txtCustInqFilePath_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustInqFilePath.GotFocus
        ssLabel.Text = "Full Path to Customer Inquiry Program."
    End Sub
    Private Sub txtDataTargetURL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDataTargetURL.GotFocus
        ssLabel.Text = "NL Data URL."
    End Sub
    Private Sub txtDiscPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiscPhone.GotFocus
        ssLabel.Text = "Phone # to display on failed Discover transaction."
    End Sub
    Private Sub txtDotNetConnString_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDotNetConnString.GotFocus
        ssLabel.Text = "Database connection string for use in .NET apps."
    End Sub
    Private Sub txtIPAddress_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPAddress.GotFocus
        ssLabel.Text = "Static IP of POS machine."
    End Sub
    Private Sub txtMCPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMCPhone.GotFocus
        ssLabel.Text = "Phone # to display on failed MasterCard transaction."
    End Sub
    Private Sub txtMercMerchID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMercMerchID.GotFocus
        ssLabel.Text = "Merchant ID for processor."
    End Sub
    Private Sub txtMercuryServers_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMercuryServers.GotFocus
        ssLabel.Text = "Semicolon delimited list of Mercury servers."
    End Sub
    Private Sub txtMercWSTimeout_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMercWSTimeout.GotFocus
        ssLabel.Text = "Default Mercury web service timeout period in seconds."
    End Sub
    Private Sub txtMethCheckURL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMethCheckURL.GotFocus
        ssLabel.Text = "URL to MethCheck service."
    End Sub
    Private Sub txtNCPDP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNCPDP.GotFocus
        ssLabel.Text = "NCPDP - not currently used."
    End Sub
    Private Sub txtPharmacyID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyID.GotFocus
        ssLabel.Text = "Pharmacy ID for MethCheck service. Should be set to DEA #."
    End Sub
    Private Sub txtPOFUPTargetURL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPOFUPTargetURL.GotFocus
        ssLabel.Text = "NL POFUP URL."
    End Sub
    Private Sub txtPOTargetURL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPOTargetURL.GotFocus
        ssLabel.Text = "NL PO URL."
    End Sub
    Private Sub txtRespTimeout_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRespTimeout.GotFocus
        ssLabel.Text = "Default response timeout."
    End Sub
    Private Sub txtRMSCustomFilePath_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRMSCustomFilePath.GotFocus
        ssLabel.Text = "Full path to NL_RMS custom assemblies."
    End Sub
    Private Sub txtRxCategoryName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRxCategoryName.GotFocus
        ssLabel.Text = "Default category for Rx."
    End Sub
    Private Sub txtRxDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRxDesc.GotFocus
        ssLabel.Text = "Item description prefix to Rx number."
    End Sub
    Private Sub txtSigImage_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSigImage.GotFocus
        ssLabel.Text = "Full path to signature image storage location."
    End Sub
    Private Sub txtSiteID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSiteID.GotFocus
        ssLabel.Text = "MethCheck service site ID. All NL customers should be set to 83052"
    End Sub
    Private Sub txtSocketListenCap_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSocketListenCap.GotFocus
        ssLabel.Text = "Maximum socket connections. Default to 100."
    End Sub
    Private Sub txtSSHostIP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSSHostIP.GotFocus
        ssLabel.Text = "IP address of PMS."
    End Sub
    Private Sub txtStoreID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStoreID.GotFocus
        ssLabel.Text = "Store ID in CashierLive."
    End Sub
    Private Sub txtStoreKey_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStoreKey.GotFocus
        ssLabel.Text = "Web service GUID."
    End Sub
    Private Sub txtStoreName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStoreName.GotFocus
        ssLabel.Text = "Store name to be displayed on signature pad. "
    End Sub
    Private Sub txtTenderNames_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTenderNames.GotFocus
        ssLabel.Text = "Comma delimited list of tenders that should be processed as credit cards."
    End Sub
    Private Sub txtVB6ConnString_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVB6ConnString.GotFocus
        ssLabel.Text = "Database connection string for use in VB6 apps."
    End Sub
    Private Sub txtVisaPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVisaPhone.GotFocus
        ssLabel.Text = "Phone # to display on failed Visa transaction."
    End Sub
    Private Sub txtWebService_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWebService.GotFocus
        ssLabel.Text = "URL to CashierLive Auditor web service."
    End Sub
    ''' <summary>
    ''' Clears the hint when the user switches tabs, so a hint for a control on the previous tab is
    ''' not left showing.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ssLabel.Text = ""
    End Sub
    ''' <summary>
    ''' TabIndexChanged fires when the control's TabIndex property changes, not when the user picks
    ''' a tab; this handler clears the hint the same way.
    ''' </summary>
    Private Sub TabControl1_TabIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.TabIndexChanged
        ssLabel.Text = ""
    End Sub
    Private Sub chkPreventDupe_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPreventDupe.GotFocus
        ssLabel.Text = "Prevent Rx item from being added multiple times."
    End Sub
    ''' <summary>
    ''' Hint for the flag that saveReturnCheck stores as "True" or "False".
    ''' </summary>
    Private Sub chkReturnCheck_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkReturnCheck.GotFocus
        ssLabel.Text = "Issue change in the form of a check."
    End Sub

End Class
