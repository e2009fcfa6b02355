Option Strict On
Public Class frmMain
    ''' <summary>
    ''' timertime is the stopwatch count: each tmrStopwatch tick adds one, a left click that stops
    ''' the stopwatch sets it back to zero, and a right-click pause keeps it.
    ''' </summary>
    Public talktime As Integer, timertime As Integer, autotalktime As Integer
#Region " Form Events "
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The position comes from settings that frmMain_MouseMove writes during every drag, so the
        ' window reopens where it was last dragged. LoadSettings runs only after the position and
        ' icon are set.
        Me.Left = My.Settings.StartPosX
        Me.Top = My.Settings.StartPosY
        Me.Icon = My.Resources.lorlerioicon48
        LoadSettings()
    End Sub
#End Region
    Private Sub lblExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.Click
        Me.Close()
    End Sub

    Private Sub lblMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMinimize.Click
        Me.WindowState = FormWindowState.Minimized
        frmSettings.WindowState = FormWindowState.Minimized
        frmBrowser.WindowState = FormWindowState.Minimized
        frmWorldMap.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub lblSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSettings.Click
        frmSettings.WindowState = FormWindowState.Normal
        frmSettings.Show()
    End Sub

    Private Sub lblHelpSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHelpSite.Click
        ' frmBrowser is shared with lblHighscores_Click, so a click while it is open only closes
        ' it. Clicking this label while the highscore page is showing closes the browser instead
        ' of switching pages.
        If frmBrowser.Visible Then
            frmBrowser.Close()
        Else
            frmBrowser.WindowState = FormWindowState.Normal
            frmBrowser.Show()
            frmBrowser.browser.Navigate(My.Settings.HelpSiteUrl)
        End If
    End Sub

    Private Sub frmMain_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If Not My.Settings.DisableDragDrop Then
            ' The offset between the cursor and the form's top-left corner keeps the form from
            ' jumping under the cursor. Example: cursor at X 500 with Left 420 gives tempX 80, and
            ' moving the cursor to 600 gives Left 520. With DisableDragDrop set, alhaalla stays
            ' False and MouseMove does nothing.
            alhaalla = True
            tempX = MousePosition.X - Me.Left
            tempY = MousePosition.Y - Me.Top
        End If
    End Sub
    Private Sub frmMain_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If alhaalla Then
            Me.Left = MousePosition.X - tempX
            Me.Top = MousePosition.Y - tempY
            ' The position is saved on every move step, not just at MouseUp, so the last dragged
            ' place is always what frmMain_Load reads back.
            My.Settings.StartPosX = Me.Left
            My.Settings.StartPosY = Me.Top
        End If
    End Sub

    Private Sub frmMain_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' The flag is cleared whatever DisableDragDrop says, so a drag can never stay latched
        ' after the button is released.
        alhaalla = False
    End Sub

    Private Sub frmMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' DoEvents processes pending window messages, such as painting, right after the form first
        ' appears.
        My.Application.DoEvents()
    End Sub

    Private Sub lblWorld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWorld.Click
        If pnlWorlds.Visible = False Then    'show the world selection panel
            pnlWorlds.Visible = True
            ' The label text shows which action the next click takes.
            lblWorld.Text = "Close"
        Else
            pnlWorlds.Visible = False
            lblWorld.Text = "World"
        End If
    End Sub
    ''' <summary>
    ''' The labels map to world numbers that are not consecutive: Label1 to Label6 pass 1, 2, 5, 6,
    ''' 9 and 10.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        HopWorld(1)
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        HopWorld(2)
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        HopWorld(5)
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        HopWorld(6)
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        HopWorld(9)
    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        HopWorld(10)
    End Sub


    Private Sub lblHighscores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHighscores.Click
        If frmBrowser.Visible Then
            frmBrowser.Close()
        Else
            frmBrowser.WindowState = FormWindowState.Normal
            frmBrowser.Show()
            ' Passing False makes Navigate load the page in the existing browser control instead
            ' of opening a new window.
            frmBrowser.browser.Navigate("http://services.runescape.com/m=hiscore_oldschool/overall.ws", False)
        End If
    End Sub

    Private Sub lblWorldMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWorldMap.Click
        If Not frmWorldMap.Visible Then
            frmWorldMap.WindowState = FormWindowState.Normal
            frmWorldMap.Show()
        Else
            frmWorldMap.Close()
        End If
    End Sub

    Private Sub lblHidePersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHidePersonal.Click
        ' Only lblHideIP's visibility decides the state, and all three labels are switched
        ' together so they stay in step.
        If Not lblHideIP.Visible Then
            lblHideLogin.Visible = True
            lblHideIP.Visible = True
            lblHideName.Visible = True
        Else
            lblHideLogin.Visible = False
            lblHideIP.Visible = False
            lblHideName.Visible = False
        End If

    End Sub

    Private Sub tmrStopwatch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStopwatch.Tick
        timertime += 1
        lblTimer.Text = CStr(timertime)
        ' A sound plays when the count is a multiple of TimerSoundInterval. With an interval of 30
        ' it plays at ticks 30, 60 and 90. The interval must not be zero, because Integer Mod by
        ' zero throws.
        If (timertime Mod My.Settings.TimerSoundInterval) = 0 Then
            MakeSound()
        End If
    End Sub

    Private Sub lblPrintScreen_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPrintScreen.MouseDown
        PrintScreen()
    End Sub

    Private Sub tmrChangecolour_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrChangecolour.Tick
        ' This timer is a one-shot: it restores the button colour and then stops itself.
        lblPrintScreen.BackColor = Color.BurlyWood
        tmrChangecolour.Stop()
    End Sub

    ''' <summary>
    ''' BackColor is the only record of the stopwatch state: green running, yellow paused, red
    ''' stopped and reset, burlywood idle. Example: after a right-click pause at 40 ticks, a left
    ''' click restarts the stopwatch and counting resumes from 41.
    ''' </summary>
    Private Sub lblTimer_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTimer.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Not tmrStopwatch.Enabled Then
                tmrStopwatch.Start()
                lblTimer.BackColor = Color.PaleGreen
            Else
                tmrStopwatch.Stop()      'Reset the timer
                timertime = 0
                lblTimer.BackColor = Color.PaleVioletRed
            End If
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If tmrStopwatch.Enabled Then
                tmrStopwatch.Stop()
                lblTimer.BackColor = Color.LightGoldenrodYellow
            Else
                If lblTimer.BackColor = Color.LightGoldenrodYellow Then
                    lblTimer.BackColor = Color.PaleGreen
                    tmrStopwatch.Start()
                Else
                    ' This idle branch only resets the label. It leaves timertime alone, and only
                    ' a left-click stop sets that to zero.
                    lblTimer.Text = "Timer"
                    lblTimer.BackColor = Color.BurlyWood
                End If
            End If
        End If
    End Sub
    Private Sub tmrCheckPrintScreenButton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheckPrintScreenButton.Tick
        ' The BPrintScreen latch turns polling into edge detection, so holding the key down takes
        ' one screenshot. The key must be released before it can take another.
        If DetectKeyPress(My.Settings.ScreenshotButton) Then
            If BPrintScreen = False Then
                BPrintScreen = True
                PrintScreen()
            End If
        Else
            BPrintScreen = False
        End If
    End Sub

    Private Sub lblPrintScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrintScreen.Click

    End Sub

    Private Sub txtScreenshotName_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtScreenshotName.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Each colon and period in the name is replaced with a space before the name is passed
            ' to FinishScreenshot.
            If txtScreenshotName.Text.Contains(":") Then
                txtScreenshotName.Text = txtScreenshotName.Text.Replace(":", " ")
            End If
            If txtScreenshotName.Text.Contains(".") Then
                txtScreenshotName.Text = txtScreenshotName.Text.Replace(".", " ")
            End If

            If String.IsNullOrWhiteSpace(txtScreenshotName.Text) Then
                ' A blank name uses the persisted counter. Example: a counter of 41 becomes 42,
                ' and the name becomes "100042". Because the counter is kept in settings,
                ' generated names keep rising across runs.
                My.Settings.Screenshotnumber += 1
                txtScreenshotName.Text = CStr(100000 + My.Settings.Screenshotnumber)
            End If
            FinishScreenshot(txtScreenshotName.Text)
        End If
    End Sub

    Private Sub txtScreenshotName_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtScreenshotName.TextChanged

    End Sub
End Class
