''' <summary>frmSettings, and the settings that it and the program keep.</summary>
Public Class SettingsTests
    Inherits ProgramTest

    <Fact>
    Public Sub Settings_opens_above_the_main_window_when_there_is_room_else_below_with_each_control_holding_its_setting()
        ' Each setting gets its own distinct value, so the checks below catch any control that is
        ' not loaded from its setting.
        Settings.StartPosX = 30 : Settings.StartPosY = 400 : Settings.Topmost = False : Settings.DefaultWorld = 5
        Settings.AutotalkerInterval = 20 : Settings.BrowserBelow = False : Settings.DisableDragDrop = True
        Settings.TimerSoundEnabled = True : Settings.TimerSoundInterval = 30 : Settings.HelpSiteUrl = "http://help.invalid/"
        Settings.ScreenshotHotkeyEnabled = False : Settings.ScreenshotButton = 65 : Settings.ScreenshotAutoNaming = False
        Dim main = Forms.frmMain
        main.Show()
        Click(main.lblSettings)
        Dim s = Forms.frmSettings
        Assert.True(s.Visible)
        ' At Y 400 there is room above, so the settings window's bottom edge meets the main
        ' window's top: Y is 400 minus its height.
        Assert.Equal(New Point(30, 400 - s.Height), s.Location)
        ' The hotkey box stays enabled while unchecked; it is the key box that it disables, as
        ' checked further down.
        Assert.Equal({False, True, True, False, False, True, False},
                     {s.boxTopMost.Checked, s.boxDisableDragDrop.Checked, s.boxTimerSound.Checked, s.boxBrowserBelow.Checked,
                      s.boxScreenShotHotkey.Checked, s.boxScreenShotHotkey.Enabled, s.boxAutonameScreenshots.Checked})
        Assert.Equal({5D, 30D, 400D, 20D, 30D},
                     {s.numWorldnumber.Value, s.numStartPosX.Value, s.numStartPosY.Value, s.numInterval.Value, s.numTimerSoundInterval.Value})
        Assert.Equal({Shots, "http://help.invalid/", "65"}, {s.txtScreenshotpath.Text, s.txtHelpSiteUrl.Text, s.txtPrintScreenButton.Text})
        Assert.False(s.txtPrintScreenButton.Enabled)
        s.Close()

        ' At Y 10 there is no room above, so the window opens under the main window at 10 plus the
        ' main window's height.
        main.Top = 10
        Click(main.lblSettings)
        Assert.Equal(New Point(30, 10 + main.Height), Forms.frmSettings.Location)
    End Sub

    <Fact>
    Public Sub Accept_writes_every_control_back_moves_the_main_window_applies_topmost_and_closes()
        Dim main = Forms.frmMain
        main.Show()
        Click(main.lblSettings)
        Dim s = Forms.frmSettings
        ' Every control is changed before Accept, so any setting that is not written back fails
        ' one of the checks below.
        s.boxTopMost.Checked = False : s.numWorldnumber.Value = 7 : s.numStartPosX.Value = 120 : s.numStartPosY.Value = 340
        s.numInterval.Value = 15 : s.boxBrowserBelow.Checked = False : s.boxDisableDragDrop.Checked = True
        s.boxTimerSound.Checked = True : s.numTimerSoundInterval.Value = 60 : s.txtScreenshotpath.Text = "/tmp/other/"
        s.txtHelpSiteUrl.Text = "http://help.invalid/" : s.txtPrintScreenButton.Text = "65"
        s.boxScreenShotHotkey.Checked = False : s.boxAutonameScreenshots.Checked = False
        Click(s.btnAccept)

        Assert.Equal({False, False, True, True, False, False},
                     {Settings.Topmost, Settings.BrowserBelow, Settings.DisableDragDrop, Settings.TimerSoundEnabled,
                      Settings.ScreenshotHotkeyEnabled, Settings.ScreenshotAutoNaming})
        Assert.Equal({7, 120, 340, 15, 60, 65},
                     {Settings.DefaultWorld, Settings.StartPosX, Settings.StartPosY, Settings.AutotalkerInterval,
                      Settings.TimerSoundInterval, Settings.ScreenshotButton})
        Assert.Equal({"/tmp/other/", "http://help.invalid/"}, {Settings.Screenshotpath, Settings.HelpSiteUrl})
        ' Accept moves the main window to the new start position at once, not only on the next
        ' start.
        Assert.Equal(New Point(120, 340), main.Location)
        ' frmSettings is left out because Accept has already disposed it.
        For Each f As Form In {main, Forms.frmBrowser, Forms.frmWorldMap}
            Assert.False(f.TopMost, f.Name)
        Next
        Assert.True(s.IsDisposed)
    End Sub

    <Fact>
    Public Sub Hotkey_box_enables_the_key_box_which_stores_a_pressed_key_as_its_number_and_resets_to_44()
        Forms.frmMain.Show()
        Click(Forms.frmMain.lblSettings)
        Dim s = Forms.frmSettings
        ' The hotkey checkbox alone drives whether the key box is enabled, in both directions.
        s.boxScreenShotHotkey.Checked = False
        Assert.False(s.txtPrintScreenButton.Enabled)
        s.boxScreenShotHotkey.Checked = True
        Assert.True(s.txtPrintScreenButton.Enabled)

        Dim key As New KeyEventArgs(Keys.F5)
        ' F5 is stored as its Keys value, 116, and SuppressKeyPress keeps the key from also being
        ' typed into the box.
        Raise(s.txtPrintScreenButton, "OnKeyDown", key)
        Assert.Equal("116", s.txtPrintScreenButton.Text)
        Assert.True(key.SuppressKeyPress)
        ' Reset restores 44, the Keys value of PrintScreen.
        Click(s.btnReset)
        Assert.Equal("44", s.txtPrintScreenButton.Text)
    End Sub

    <Fact>
    Public Sub A_save_on_a_first_run_keeps_the_settings_that_were_not_assigned()
        ' A first run: no user.config, every setting at its default.
        For Each company In Directory.GetDirectories(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
            ' Deleting user.config in every matching folder under each company folder gives a
            ' first run, whatever company name the test build uses.
            For Each folder In Directory.GetDirectories(company, "Lorlerio.Tests*")
                File.Delete(Path.Combine(folder, "user.config"))
            Next
        Next
        ' The first Save writes with only Topmost assigned; after Reload, the second Save writes
        ' with nothing assigned, which is the case the SettingsSaving handler guards.
        Settings.Reload()
        Settings.Topmost = False
        Settings.Save()
        Settings.Reload()
        Settings.Save()
        Settings.Reload()
        Assert.False(Settings.Topmost)
        ' The first Reload dropped the constructor's Shots path, so Screenshotpath must also come
        ' back as its declared default rather than empty.
        For Each name In {"HelpSiteUrl", "Screenshotpath"}
            Assert.Equal(Settings.Properties(name).DefaultValue, Settings(name))
        Next
    End Sub
End Class
