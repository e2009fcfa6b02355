Imports System.Diagnostics

''' <summary>Screenshots by the PrintScr label and by the hotkey.</summary>
Public Class ScreenshotTests
    Inherits ProgramTest

    <Fact>
    Public Sub PrintScr_saves_numbered_shots_in_a_new_folder_without_overwriting_and_flashes()
        Dim main = Forms.frmMain
        main.Show()
        ' One press on an empty Shots folder saves 0.png, advances Screenshotnumber to 1, and
        ' flashes the label ForestGreen until the next tmrChangecolour tick.
        Press(main.lblPrintScreen)
        Assert.Equal({"0.png"}, Saved())
        Assert.Equal(1, Settings.Screenshotnumber)
        Assert.Equal(Color.ForestGreen, main.lblPrintScreen.BackColor)
        Using shot As New Bitmap(Shots & "0.png")
            ' The image is 11 pixels shorter than the window; a window 40 high, for example, gives
            ' a 29-high PNG.
            Assert.Equal(New Size(main.Width, main.Height - 11), shot.Size)
        End Using
        Tick(main.tmrChangecolour)
        Assert.Equal(Color.BurlyWood, main.lblPrintScreen.BackColor)

        ' Rewinding the counter to 0 makes the next name clash with 0.png; the old file is kept
        ' and the new one gets the _another suffix.
        Settings.Screenshotnumber = 0
        Press(main.lblPrintScreen)
        Assert.Equal({"0.png", "0_another.png"}, Saved())
        Assert.Equal(1, Settings.Screenshotnumber)
    End Sub

    <Fact>
    Public Sub PrintScr_without_automatic_names_waits_for_a_name_and_cleans_numbers_or_extends_it()
        Settings.ScreenshotAutoNaming = False
        Dim main = Forms.frmMain
        main.Show()
        Press(main.lblPrintScreen)
        Assert.True(main.txtScreenshotName.Visible)
        Lorlerio.modLogic.bmp.SetPixel(0, 0, Color.Red) ' marks the capture that waits for its name
        ' A press while the name box is open is expected to save nothing.
        Press(main.lblPrintScreen)
        Assert.Empty(Saved())

        ' The colon and the dot each become a space, so a:b.c is saved as a b c.png.
        Name(main, "a:b.c")
        Assert.Equal({"a b c.png"}, Saved())
        Assert.False(main.txtScreenshotName.Visible)
        Using shot As New Bitmap(Shots & "a b c.png")
            Assert.Equal(Color.Red.ToArgb(), shot.GetPixel(0, 0).ToArgb())
        End Using

        Press(main.lblPrintScreen)
        ' An empty name is expected to save under a numeric name and advance Screenshotnumber,
        ' while a name that already exists gets 1 appended rather than overwriting.
        Name(main, "")
        Press(main.lblPrintScreen)
        Name(main, "a b c")
        Assert.Equal({"100001.png", "a b c.png", "a b c1.png"}, Saved())
        Assert.Equal(2, Settings.Screenshotnumber)
    End Sub

    <Fact>
    Public Sub Hotkey_saves_one_shot_a_press_and_none_when_turned_off()
        Dim main = Forms.frmMain
        main.Show()
        ' Each enabled pass saves exactly once even though Print stays down for three ticks, and
        ' the tick after keyup lets the next pass save again; the disabled pass saves nothing.
        For Each enabled In {True, True, False}
            Settings.ScreenshotHotkeyEnabled = enabled
            Try
                Xdotool("keydown Print")
                For i = 1 To 3
                    Tick(main.tmrCheckPrintScreenButton)
                Next
            Finally
                ' Finally releases Print even if a tick throws, so a held key cannot reach later
                ' tests on the same X display.
                Xdotool("keyup Print")
            End Try
            Tick(main.tmrCheckPrintScreenButton)
        Next
        Assert.Equal({"0.png", "1.png"}, Saved())
    End Sub

    Private Shared Sub Name(main As Lorlerio.frmMain, text As String)
        main.txtScreenshotName.Text = text
        ' Enter, raised through OnKeyDown, commits the capture that is waiting, under the typed
        ' text.
        Raise(main.txtScreenshotName, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Private Shared Sub Xdotool(args As String)
        Process.Start("xdotool", args).WaitForExit()
    End Sub
End Class
