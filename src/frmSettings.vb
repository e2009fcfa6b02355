''' <summary>
''' Shows a dialog that copies the persisted user settings into its controls when it loads and
''' writes them back only when Accept is clicked. Accept then saves them, moves the main form to the
''' chosen start position, calls LoadTopMost and closes. The screenshot key is stored as the numeric
''' key code captured from a key press in its text box.
''' </summary>
Public Class frmSettings
    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dialog goes directly above the main form when there is strictly more room above it
        ' than the dialog's height. For example, a main Top of 500 and a dialog Height of 300
        ' gives Top 200. Otherwise the dialog goes directly below the main form.
        If frmMain.Top > Me.Height Then
            Me.Top = frmMain.Top - Me.Height
        Else
            Me.Top = frmMain.Top + frmMain.Height
        End If

        Me.Left = frmMain.Left

        Me.Icon = My.Resources.lorlerioicon48
        Me.boxTopMost.Checked = My.Settings.Topmost
        ' A NumericUpDown throws if Value is set outside its Minimum to Maximum range, so stored
        ' numbers must stay within the ranges the controls allow.
        Me.numWorldnumber.Value = My.Settings.DefaultWorld
        Me.numStartPosX.Value = My.Settings.StartPosX
        Me.numStartPosY.Value = My.Settings.StartPosY
        Me.numInterval.Value = My.Settings.AutotalkerInterval

        Me.boxBrowserBelow.Checked = My.Settings.BrowserBelow
        Me.boxDisableDragDrop.Checked = My.Settings.DisableDragDrop
        Me.boxTimerSound.Checked = My.Settings.TimerSoundEnabled
        Me.numTimerSoundInterval.Value = My.Settings.TimerSoundInterval
        Me.txtScreenshotpath.Text = My.Settings.Screenshotpath
        Me.txtHelpSiteUrl.Text = My.Settings.HelpSiteUrl

        Me.boxScreenShotHotkey.Checked = My.Settings.ScreenshotHotkeyEnabled
        ' The key is kept as the text of its numeric key code, the same form the KeyDown handler
        ' writes.
        Me.txtPrintScreenButton.Text = My.Settings.ScreenshotButton
        Me.boxAutonameScreenshots.Checked = My.Settings.ScreenshotAutoNaming

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        My.Settings.Topmost = Me.boxTopMost.Checked
        My.Settings.DefaultWorld = Me.numWorldnumber.Value
        My.Settings.StartPosX = Me.numStartPosX.Value
        My.Settings.StartPosY = Me.numStartPosY.Value

        My.Settings.AutotalkerInterval = Me.numInterval.Value

        My.Settings.BrowserBelow = Me.boxBrowserBelow.Checked
        My.Settings.DisableDragDrop = Me.boxDisableDragDrop.Checked
        My.Settings.TimerSoundEnabled = Me.boxTimerSound.Checked
        My.Settings.TimerSoundInterval = Me.numTimerSoundInterval.Value
        My.Settings.Screenshotpath = Me.txtScreenshotpath.Text
        My.Settings.HelpSiteUrl = Me.txtHelpSiteUrl.Text

        My.Settings.ScreenshotHotkeyEnabled = Me.boxScreenShotHotkey.Checked
        My.Settings.ScreenshotButton = Me.txtPrintScreenButton.Text
        My.Settings.ScreenshotAutoNaming = Me.boxAutonameScreenshots.Checked

        ' The assignments above change only the in-memory settings. This call makes them persist
        ' for later runs.
        My.Settings.Save()

        ' The main form is moved at once, using the same values just saved as the start position.
        frmMain.Left = Me.numStartPosX.Value
        frmMain.Top = Me.numStartPosY.Value

        ' LoadTopMost runs after the Topmost setting has been assigned, so any read of it there
        ' sees the new value.
        LoadTopMost()
        Me.Close()
    End Sub

    Private Sub btnChangeScreenshotDirectory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeScreenshotDirectory.Click
        If Me.dialogFolderScreenshot.ShowDialog() = DialogResult.OK Then
            ' Cancelling keeps the old path. The trailing separator ("\" on Windows) matches the
            ' form of the default path.
            Me.txtScreenshotpath.Text = Me.dialogFolderScreenshot.SelectedPath & IO.Path.DirectorySeparatorChar
        End If
    End Sub

    Private Sub boxScreenShotHotkey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxScreenShotHotkey.CheckedChanged
        If Me.boxScreenShotHotkey.Checked Then
            Me.txtPrintScreenButton.Enabled = True
        Else
            Me.txtPrintScreenButton.Enabled = False
        End If
    End Sub

    Private Sub txtPrintScreenButton_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrintScreenButton.KeyDown
        My.Application.DoEvents()
        Me.txtPrintScreenButton.Text = ""
        ' Assigning the Keys value to Text converts it to its number, so pressing Print Screen
        ' stores "44". Suppressing the key press keeps the typed character from being added after
        ' this.
        Me.txtPrintScreenButton.Text = e.KeyCode
        e.SuppressKeyPress = True
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' This restores the default key in the same numeric form, here "44".
        Me.txtPrintScreenButton.Text = Keys.PrintScreen
    End Sub

    Private Sub boxTimerSound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxTimerSound.CheckedChanged

    End Sub
End Class
