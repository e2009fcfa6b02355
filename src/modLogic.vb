' Holds shared state and routines for the main form and its helper forms: screenshot capture and
' saving, applying the topmost setting, navigating the main browser to a world, the timer sound,
' and the world map's drag fields. A screenshot is captured into the single bitmap bmp by
' PrintScreen. It is then saved at once under a numbered name, or it waits, with screenshotwaiting
' True, until FinishScreenshot saves it under a typed name. FinishScreenshot therefore relies on
' an earlier PrintScreen having filled bmp.
Imports System.Windows.Forms

Module modLogic
    'Screenshot
    Public screenshotwaiting As Boolean
    Public BPrintScreen As Boolean
    Public Declare Function GetKeyState Lib "user32" (ByVal vKey As Integer) As Integer
    ''' <summary>
    ''' Sized once from frmMain when the module is first used, 11 pixels shorter to match the
    ''' capture, which starts 11 pixels below the form's top.
    ''' </summary>
    Public bmp As New Bitmap(frmMain.Width, frmMain.Height - 11)
    Private gfx As Graphics = Graphics.FromImage(bmp)
    Function DetectKeyPress(ByVal keynumber As Integer) As Boolean
        If My.Settings.ScreenshotHotkeyEnabled = True Then
            ' The high bit of GetKeyState means the key is down. -128 is down untoggled and -127
            ' is down toggled, so either value counts as a press.
            If GetKeyState(keynumber) = -127 Or GetKeyState(keynumber) = -128 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    'Browser
    Public Sub LoadSettings()
        LoadTopMost()
        ' The default world number is spliced into the host name of the address.
        frmMain.browser.Navigate("http://oldschool" & My.Settings.DefaultWorld & ".runescape.com/j1")
    End Sub
    Public Sub LoadTopMost()
        frmMain.TopMost = My.Settings.Topmost
        frmBrowser.TopMost = My.Settings.Topmost
        frmSettings.TopMost = My.Settings.Topmost
        frmWorldMap.TopMost = My.Settings.Topmost
    End Sub
    Public Sub HopWorld(ByVal number As Integer)
        ' Navigating hides the world panel and resets its label.
        frmMain.browser.Navigate("http://oldschool" & number & ".runescape.com/j1")
        frmMain.pnlWorlds.Visible = False
        frmMain.lblWorld.Text = "World"
    End Sub
    'Timer
    Public Sub MakeSound()
        If My.Settings.TimerSoundEnabled = True Then
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)
        End If
    End Sub

    'WorldMap
    Public tempX As Integer
    Public tempY As Integer
    Public alhaalla As Boolean

    'Subs
    Public Sub PrintScreen()
        Try
            If FileIO.FileSystem.DirectoryExists(My.Settings.Screenshotpath) = False Then
                ' File names are appended directly to Screenshotpath, so the path must already end
                ' with its separator.
                FileIO.FileSystem.CreateDirectory(My.Settings.Screenshotpath)
            End If

            ' While a typed name is awaited, further presses do nothing, so bmp is not overwritten
            ' before FinishScreenshot saves it.
            If screenshotwaiting = False Then
                frmMain.lblPrintScreen.BackColor = Color.ForestGreen
                gfx.CopyFromScreen(New Point(frmMain.Left, frmMain.Top + 11), New Point(0, 0), New Size(frmMain.Width, frmMain.Height - 11))

                If My.Settings.ScreenshotAutoNaming = True Then
                    ' If 5.png already exists and the counter is 5, the image is saved as
                    ' 5_another.png. The counter moves to 6 in either branch.
                    If FileIO.FileSystem.FileExists(My.Settings.Screenshotpath & My.Settings.Screenshotnumber & ".png") = True Then
                        bmp.Save(My.Settings.Screenshotpath & My.Settings.Screenshotnumber & "_another" & ".png", Imaging.ImageFormat.Png)
                        My.Settings.Screenshotnumber = My.Settings.Screenshotnumber + 1 : frmMain.tmrChangecolour.Start()
                    Else
                        bmp.Save(My.Settings.Screenshotpath & My.Settings.Screenshotnumber & ".png", Imaging.ImageFormat.Png)
                        My.Settings.Screenshotnumber = My.Settings.Screenshotnumber + 1 : frmMain.tmrChangecolour.Start()
                    End If
                Else
                    ' Only shows the name box here; saving happens later in FinishScreenshot.
                    frmMain.txtScreenshotName.Visible = True
                    frmMain.txtScreenshotName.Focus()
                    screenshotwaiting = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub FinishScreenshot(ByVal screenshotname As String)
        Try
            ' If the name is taken, the counter is appended. For example, boss with counter 7
            ' becomes boss7.png and the counter moves to 8. Otherwise the counter is unchanged.
            If FileIO.FileSystem.FileExists(My.Settings.Screenshotpath & screenshotname & ".png") Then
                bmp.Save(My.Settings.Screenshotpath & screenshotname & My.Settings.Screenshotnumber & ".png", Imaging.ImageFormat.Png)
                My.Settings.Screenshotnumber = My.Settings.Screenshotnumber + 1
            Else
                bmp.Save(My.Settings.Screenshotpath & screenshotname & ".png", Imaging.ImageFormat.Png)
            End If

            ' Hiding the box and clearing screenshotwaiting lets the next PrintScreen capture
            ' again.
            frmMain.txtScreenshotName.Text = ""
            frmMain.txtScreenshotName.Visible = False
            screenshotwaiting = False
            frmMain.tmrChangecolour.Start()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Module
