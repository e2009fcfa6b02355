' Shows a map page in an embedded browser next to the main form. A left click on the page switches
' between a 15 percent overview and a 100 percent view centred on the click. While zoomed, a right
' or middle click pans by 100 pixels. Mouse down, move and up on the form itself drag it. The zoom
' state is held in zoomed, and the drag state is held in the shared modLogic fields tempX, tempY
' and alhaalla.
Imports System.Windows.Forms

Public Class frmWorldMap
    ''' <summary>
    ''' True after a left click has zoomed in. The next left click zooms back out, and panning only
    ''' runs while this is True.
    ''' </summary>
    Dim zoomed As Boolean

    Private Enum Exec
        ''' <summary>
        ''' Command id passed to ExecWB; the third argument of ExecWB carries the zoom percentage.
        ''' </summary>
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum
    Private Enum execOpt
        OLECMDEXECOPT_DODEFAULT
        OLECMDEXECOPT_PROMPTUSER
        OLECMDEXECOPT_DONTPROMPTUSER
        OLECMDEXECOPT_SHOWHELP
    End Enum

    Private Sub frmWorldMap_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The map goes to the right of frmMain unless it would overrun the working area. Example:
        ' with a screen 1920 wide, frmMain at Left 1200 and 800 wide, and the map 600 wide, 1800 >
        ' 1120, so Left = 600.
        Me.Top = frmMain.Top
        If frmMain.Left + Width > My.Computer.Screen.WorkingArea.Width - frmMain.Width Then
            Me.Left = frmMain.Left - Width
        Else
            Me.Left = frmMain.Left + frmMain.Width
        End If
        Me.Icon = My.Resources.lorlerioicon48
    End Sub

    Private Sub browser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles browser.DocumentCompleted
        ' The document body exists only once loading completes, so the click handler is attached
        ' here and the page starts at 15 percent.
        AddHandler browser.Document.Body.MouseDown, AddressOf browser_MouseDown
        browser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 15, IntPtr.Zero)
    End Sub

    Private Sub browser_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.HtmlElementEventArgs)
        If e.MouseButtonsPressed = Windows.Forms.MouseButtons.Left Then
            If zoomed = False Then
                browser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 100, IntPtr.Zero)
                ' Centres the clicked point in the form. With a form 800 wide and a click at X
                ' 300, Left = -300 + 400 = 100, which the clamp below turns into 0.
                browser.Left = -e.MousePosition.X + Me.Width / 2
                browser.Top = -e.MousePosition.Y + (Me.Height - 12) / 2

                ' These clamps keep the zoomed browser covering the form, so no empty strip shows
                ' at any edge.
                If browser.Left > 0 Then browser.Left = 0
                If browser.Top > 0 Then browser.Top = 0
                If (browser.Left - Me.Width) < -browser.Width Then browser.Left = -browser.Width + Me.Width
                If (browser.Top - Me.Height) < -browser.Height Then browser.Top = -browser.Height + Me.Height - 12

                zoomed = True
            Else
                browser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, execOpt.OLECMDEXECOPT_PROMPTUSER, 15, IntPtr.Zero)
                ' Zooming out also clears any offset left by centring or panning.
                browser.Left = 0 : browser.Top = 0
                zoomed = False
            End If
        End If

        ' This check runs after the left-click branch, so a right or middle click only pans a zoom
        ' set by an earlier left click.
        If zoomed = True AndAlso (e.MouseButtonsPressed = Windows.Forms.MouseButtons.Right Or e.MouseButtonsPressed = Windows.Forms.MouseButtons.Middle) Then
            ' Pans 100 pixels toward the clicked side on each axis, no further than the clamps
            ' above allow. A cursor exactly on the centre line leaves that axis unchanged.
            If Windows.Forms.Cursor.Position.X - Me.Left < Me.Width / 2 Then browser.Left = Math.Min(browser.Left + 100, 0)
            If Windows.Forms.Cursor.Position.X - Me.Left > Me.Width / 2 Then browser.Left = Math.Max(browser.Left - 100, -browser.Width + Me.Width)
            If Windows.Forms.Cursor.Position.Y - Me.Top < Me.Height / 2 Then browser.Top = Math.Min(browser.Top + 100, 0)
            If Windows.Forms.Cursor.Position.Y - Me.Top > Me.Height / 2 Then browser.Top = Math.Max(browser.Top - 100, -browser.Height + Me.Height - 12)
        End If
    End Sub
    Private Sub lblClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClose.Click
        Me.Close()
    End Sub

    Private Sub frmWorldMap_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        alhaalla = True
        ' The cursor's offset from the form corner is stored so that MouseMove keeps that same
        ' point under the cursor.
        tempX = (Windows.Forms.Cursor.Position.X - Me.Left)
        tempY = (Windows.Forms.Cursor.Position.Y - Me.Top)
    End Sub
    Private Sub frmWorldMap_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If alhaalla = True Then
            Me.Left = Windows.Forms.Cursor.Position.X - tempX
            Me.Top = Windows.Forms.Cursor.Position.Y - tempY
        End If
    End Sub
    Private Sub frmWorldMap_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Ends the drag; without this, later mouse moves would keep moving the form.
        alhaalla = False
    End Sub
End Class
