Imports Microsoft.Win32
Imports NLRegTalk

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests that touch the settings key: it empties the key before a test and puts the
''' values that were there back afterwards, so each test starts clean and removes what it wrote.
''' </summary>
Public MustInherit Class SettingsStore
    Implements IDisposable

    Protected Const KeyPath As String = "Software\NLRegTalk"
    Protected ReadOnly Store As New RegTalk
    Private ReadOnly saved As New Dictionary(Of String, Object)

    Protected Sub New()
        Using key = Registry.CurrentUser.CreateSubKey(KeyPath)
            For Each name In key.GetValueNames()
                saved(name) = key.GetValue(name)
                key.DeleteValue(name)
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Using key = Registry.CurrentUser.CreateSubKey(KeyPath)
            For Each name In key.GetValueNames()
                key.DeleteValue(name)
            Next
            For Each pair In saved
                key.SetValue(pair.Key, pair.Value)
            Next
        End Using
    End Sub

End Class
