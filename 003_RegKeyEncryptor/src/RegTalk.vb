Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.Win32

Namespace Global.NLRegTalk

    ''' <summary>
    ''' The encrypted settings store. Each setting is a string value under
    ''' HKEY_CURRENT_USER\Software\NLRegTalk, encrypted for the current user with DPAPI and kept
    ''' base64-encoded, so no setting is stored in plain text.
    ''' </summary>
    Public Class RegTalk

        Private Const keyPath As String = "Software\NLRegTalk"

        Public Sub EncryptAndStoreRegEntry(ByVal name As String, ByVal value As String)
            Dim cipher As Byte() = ProtectedData.Protect(Encoding.UTF8.GetBytes(value), Nothing, DataProtectionScope.CurrentUser)
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(keyPath)
                key.SetValue(name, Convert.ToBase64String(cipher))
            End Using
        End Sub

        ''' <summary>
        ''' Returns String.Empty when the value is absent. A value that does not decrypt raises.
        ''' </summary>
        Public Function DecryptAndReadRegEntry(ByVal name As String) As String
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(keyPath)
                Dim stored As Object = If(key Is Nothing, Nothing, key.GetValue(name))
                If stored Is Nothing Then Return String.Empty
                Dim plain As Byte() = ProtectedData.Unprotect(Convert.FromBase64String(CStr(stored)), Nothing, DataProtectionScope.CurrentUser)
                Return Encoding.UTF8.GetString(plain)
            End Using
        End Function

    End Class

End Namespace
