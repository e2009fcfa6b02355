''' <summary>
''' On load, matches frmMain's left edge and width, then by the BrowserBelow setting fills either
''' the working area below frmMain or the space from screen top down to it.
''' </summary>
Public Class frmBrowser
    Private Sub frmBrowser_Load(sender As Object, e As EventArgs) Handles Me.Load
        Left = frmMain.Left
        If My.Settings.BrowserBelow Then
            Top = frmMain.Top + frmMain.Height
            Height = My.Computer.Screen.WorkingArea.Height - Top
        Else
            Top = 0
            Height = frmMain.Top
        End If
        Width = frmMain.Width
        Icon = My.Resources.lorlerioicon48
    End Sub

    Private Sub browser_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles browser.DocumentCompleted

    End Sub
End Class
