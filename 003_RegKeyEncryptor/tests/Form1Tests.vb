''' <summary>
''' Drives Form1 as Sub Main shows it: isAdmin set first, then the form shown, which loads every
''' setting through RegTalk.
''' </summary>
Public Class Form1Tests
    Inherits SettingsStore

    ''' <summary>
    ''' Holds the form under test for the current test, and each test closes it in its Finally
    ''' block. BoxCloser skips this instance, so any other open form counts as a box.
    ''' </summary>
    Private form As Form1

    ''' <summary>
    ''' The base class constructor has emptied the settings key, so the two codes written here and
    ''' the values a test stores before calling this are the only settings the form can load.
    ''' </summary>
    Private Sub ShowForm(ByVal admin As Boolean)
        ' Codes that Form1_Load shows as True in both lists.
        Store.EncryptAndStoreRegEntry("RxNotDiscountable", "0")
        Store.EncryptAndStoreRegEntry("CustInqAcctLkupDetDisplay", "1")
        ' The flag has to be set before the form is constructed and shown, because Form1_Load
        ' reads it to decide which tabs stay.
        isAdmin = admin
        form = New Form1
        form.Show()
        ' Lets the pending load and layout messages run, so that the asserts see the loaded
        ' controls.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Closes each box that opens over the form as soon as it is open, and keeps its caption.
    ''' </summary>
    Private Function BoxCloser(ByVal captions As List(Of String)) As Timer
        ' Runs on the UI thread every 50 ms, and a modal box's own message loop keeps it ticking,
        ' so it can close a box while the call that opened it is still blocked.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    ' ToList copies the forms first, because closing a form
                                    ' removes it from OpenForms, and that would break an
                                    ' enumeration of the live collection.
                                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                                        captions.Add(box.Text)
                                        box.Close()
                                    Next
                                End Sub
        ' The timer is returned stopped, so the caller starts it just before the step that may
        ' open a box and stops it in Finally.
        Return closer
    End Function

    <Fact>
    Public Sub AdminLoadShowsStoredValuesThroughTheMappingRules()
        ' Stored codes and the items expected on screen are: "T" shows as "TSYS", "VF1000SE" as
        ' "VeriFone 1000SE", "TRUE" as "Self", and lowercase "low" as "LOW".
        Store.EncryptAndStoreRegEntry("CCProcessor", "T")
        Store.EncryptAndStoreRegEntry("PINPadDevice", "VF1000SE")
        Store.EncryptAndStoreRegEntry("SigPadDevice", "Topaz4x5")
        Store.EncryptAndStoreRegEntry("CheckForUnsoldItems", "TRUE")
        Store.EncryptAndStoreRegEntry("LogPriorityLevel", "low")
        Store.EncryptAndStoreRegEntry("POSStoreID", "1042")
        Store.EncryptAndStoreRegEntry("CheckForHIPPA", "true")
        ShowForm(True)
        Try
            Assert.Equal("True", form.cboRxDiscount.SelectedItem)
            Assert.Equal("True", form.CBox_CustInqAcctLkupDetDisplay.SelectedItem)
            Assert.Equal("TSYS", form.cbCCProcessor.SelectedItem)
            Assert.Equal("VeriFone 1000SE", form.cboPinPad.SelectedItem)
            Assert.Equal("Topaz 4x5", form.cboSigPad.SelectedItem)
            Assert.Equal("Self", form.cboCheckUnsold.SelectedItem)
            Assert.Equal("LOW", form.cboLogLevel.SelectedItem)
            Assert.Equal("1042", form.txtStoreID.Text)
            Assert.True(form.chkHipaa.Checked)
            ' An empty server list is replaced by the default pair, written and read back.
            Assert.Equal("x1.mercurypay.com;b1.backuppay.com", Store.DecryptAndReadRegEntry("MercuryServers"))
            ' For an admin, the Credit tab stays and the title is the RMS one. The non-admin test
            ' expects "CashierLive Settings" instead.
            Assert.Contains(form.tpCredit, form.TabControl1.TabPages.Cast(Of TabPage))
            Assert.Equal("RMS Reg Key Settings", form.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EmptyOrTextYesNoCodesShowBlankAndTheLoadGoesOn()
        Store.EncryptAndStoreRegEntry("CustInqAcctLkupDetDisplay", "yes")
        Store.EncryptAndStoreRegEntry("LogPriorityLevel", "high")
        Dim boxes As New List(Of String)
        Dim closer = BoxCloser(boxes)
        ' ShowForm is not used here, because it would store valid codes and show the form before
        ' the closer starts.
        isAdmin = True
        form = New Form1
        ' Started before Show, so any box raised during the load is closed and recorded, and
        ' Assert.Empty then fails.
        closer.Start()
        Try
            form.Show()
            Application.DoEvents()
            Assert.Empty(boxes)
            ' RxNotDiscountable was never stored in this test, so the absent value and the text
            ' "yes" both show as a blank item.
            Assert.Equal("", form.cboRxDiscount.SelectedItem)
            Assert.Equal("", form.CBox_CustInqAcctLkupDetDisplay.SelectedItem)
            Assert.Equal("HIGH", form.cboLogLevel.SelectedItem)
        Finally
            closer.Stop()
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NonAdminLoadRemovesCreditAndMethCheckTabs()
        ShowForm(False)
        Try
            Dim names = form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name).ToList()
            Assert.DoesNotContain("tpCredit", names)
            Assert.DoesNotContain("tpMeth", names)
            Assert.Contains("tpPeripherals", names)
            Assert.Equal("CashierLive Settings", form.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveSettingsStoresTheScreenBackWithItsRules()
        Store.EncryptAndStoreRegEntry("MercWSTimeout", "30")
        Store.EncryptAndStoreRegEntry("SSEnabled", "RNA")
        ShowForm(True)
        Dim captions As New List(Of String)
        ' The "Settings have been saved" box is modal: close it as soon as it is open.
        Dim closer = BoxCloser(captions)
        Try
            Assert.Equal("RNA", form.cboSSEnabled.SelectedItem)
            ' "False" is expected to be saved as "1", index 0 as "", an unparsable timeout to keep
            ' the stored 30, "abc" to become "0", and a blank description to become
            ' "Prescription".
            form.cboRxDiscount.SelectedItem = "False"
            form.cboSSEnabled.SelectedIndex = 0
            form.cboPinPad.SelectedItem = "MagTek IPAD"
            form.cboCheckUnsold.SelectedItem = "Master/Sub Account"
            form.txtMercWSTimeout.Text = "thirty"
            form.txtCashBackLimit.Text = "abc"
            form.txtRxDesc.Text = "  "
            form.chkAcceptEBT.Checked = True
            closer.Start()
            form.btnSettings.PerformClick()
        Finally
            closer.Stop()
            form.Close()
        End Try

        ' Exactly one box is raised by the save, the confirmation box with this caption.
        Assert.Equal({"Registry Key Editor"}, captions)
        Assert.Equal("1", Store.DecryptAndReadRegEntry("RxNotDiscountable"))
        Assert.Equal("", Store.DecryptAndReadRegEntry("SSEnabled"))
        Assert.Equal("MAGTEK", Store.DecryptAndReadRegEntry("PINPadDevice"))
        Assert.Equal("SUBACCT", Store.DecryptAndReadRegEntry("CheckForUnsoldItems"))
        Assert.Equal("30", Store.DecryptAndReadRegEntry("MercWSTimeout"))
        Assert.Equal("0", Store.DecryptAndReadRegEntry("CashBackLimit"))
        Assert.Equal("Prescription", Store.DecryptAndReadRegEntry("RxDescription"))
        Assert.Equal("True", Store.DecryptAndReadRegEntry("AcceptEBT"))
    End Sub

    <Fact>
    Public Sub PeripheralsFieldsPutTheirHelpOnTheStatusBar()
        ShowForm(True)
        Try
            ' The tab is selected first, because Focus only takes effect on a visible control.
            form.TabControl1.SelectedTab = form.tpPeripherals
            Application.DoEvents()
            Dim fields As (Control, String)() = {
                (form.cboPinPad, "Select PIN Pad."),
                (form.txtComPort, "COM port of PIN Pad. Ex: COM1, COM6."),
                (form.cboSigPad, "Signature pad to use."),
                (form.txtSigImage, "Full path to signature image storage location."),
                (form.cboSigCapTimeout, "Timeout period for signature capture device.")}
            For Each field In fields
                field.Item1.Focus()
                ' Lets the focus events run, which update the status bar label before it is read.
                Application.DoEvents()
                Assert.Equal(field.Item2, form.ssLabel.Text)
            Next
        Finally
            form.Close()
        End Try
    End Sub

End Class
