Imports Microsoft.Win32

Public Class RegTalkTests
    Inherits SettingsStore

    <Fact>
    Public Sub StoredValueReadsBackEqualAndIsNotKeptAsPlainText()
        Store.EncryptAndStoreRegEntry("SQLConnString", "Data Source=pos;Password=secret")

        Assert.Equal("Data Source=pos;Password=secret", Store.DecryptAndReadRegEntry("SQLConnString"))
        ' Reads the raw registry value, bypassing RegTalk, to inspect what is actually stored.
        Using key = Registry.CurrentUser.OpenSubKey(KeyPath)
            Dim raw = CStr(key.GetValue("SQLConnString"))
            Assert.DoesNotContain("secret", raw)
            ' Both the base64 text and its decoded bytes are checked, so that neither holds the
            ' plain text.
            Assert.DoesNotContain("secret", Text.Encoding.UTF8.GetString(Convert.FromBase64String(raw)))
        End Using
    End Sub

    <Fact>
    Public Sub AbsentNameReadsAsEmpty()
        ' The base constructor emptied the key, so this name is certainly absent.
        Assert.Equal("", Store.DecryptAndReadRegEntry("NoSuchSetting"))
    End Sub

End Class
