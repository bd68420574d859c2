Imports System.Security.Principal
Imports System.Threading

''' <summary>
''' Starts the settings editor and keeps the program alive until Form1 closes.
''' </summary>
Public Module Main

    ''' <summary>
    ''' True when the user running the editor is in the Administrators role; Form1_Load hides the
    ''' Credit and MethCheck tabs otherwise.
    ''' </summary>
    Public isAdmin As Boolean

    ''' <summary>
    ''' True while the editor is open. Form1 clears it when it closes.
    ''' </summary>
    Public StillRunning As Boolean

    Public Sub Main()
        isAdmin = New WindowsPrincipal(WindowsIdentity.GetCurrent()).IsInRole(WindowsBuiltInRole.Administrator)
        StillRunning = True
        My.Forms.Form1.Show()
        While StillRunning
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

End Module
