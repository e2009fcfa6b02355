<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.browser = New System.Windows.Forms.WebBrowser()
        Me.lblExit = New System.Windows.Forms.Label()
        Me.lblMinimize = New System.Windows.Forms.Label()
        Me.lblSettings = New System.Windows.Forms.Label()
        Me.lblHelpSite = New System.Windows.Forms.Label()
        Me.lblWorld = New System.Windows.Forms.Label()
        Me.pnlWorlds = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.lblHighscores = New System.Windows.Forms.Label()
        Me.lblWorldMap = New System.Windows.Forms.Label()
        Me.lblHidePersonal = New System.Windows.Forms.Label()
        Me.lblHideLogin = New System.Windows.Forms.Label()
        Me.lblHideIP = New System.Windows.Forms.Label()
        Me.lblTimer = New System.Windows.Forms.Label()
        Me.tmrStopwatch = New System.Windows.Forms.Timer(Me.components)
        Me.lblPrintScreen = New System.Windows.Forms.Label()
        Me.tmrChangecolour = New System.Windows.Forms.Timer(Me.components)
        Me.lblHideName = New System.Windows.Forms.Label()
        Me.tmrCheckPrintScreenButton = New System.Windows.Forms.Timer(Me.components)
        Me.txtScreenshotName = New System.Windows.Forms.TextBox()
        Me.pnlWorlds.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'browser
        '
        Me.browser.AllowWebBrowserDrop = False
        Me.browser.IsWebBrowserContextMenuEnabled = False
        Me.browser.Location = New System.Drawing.Point(-2, -29)
        Me.browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.browser.Name = "browser"
        Me.browser.ScriptErrorsSuppressed = True
        Me.browser.Size = New System.Drawing.Size(767, 535)
        Me.browser.TabIndex = 0
        Me.browser.Url = New System.Uri("", System.UriKind.Relative)
        Me.browser.WebBrowserShortcutsEnabled = False
        '
        'lblExit
        '
        Me.lblExit.BackColor = System.Drawing.Color.BurlyWood
        Me.lblExit.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExit.ForeColor = System.Drawing.Color.Black
        Me.lblExit.Location = New System.Drawing.Point(713, -1)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(51, 12)
        Me.lblExit.TabIndex = 1
        Me.lblExit.Text = "Exit"
        Me.lblExit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMinimize
        '
        Me.lblMinimize.BackColor = System.Drawing.Color.BurlyWood
        Me.lblMinimize.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinimize.ForeColor = System.Drawing.Color.Black
        Me.lblMinimize.Location = New System.Drawing.Point(661, -1)
        Me.lblMinimize.Name = "lblMinimize"
        Me.lblMinimize.Size = New System.Drawing.Size(51, 12)
        Me.lblMinimize.TabIndex = 2
        Me.lblMinimize.Text = "Minimize"
        Me.lblMinimize.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSettings
        '
        Me.lblSettings.BackColor = System.Drawing.Color.BurlyWood
        Me.lblSettings.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSettings.ForeColor = System.Drawing.Color.Black
        Me.lblSettings.Location = New System.Drawing.Point(0, -1)
        Me.lblSettings.Name = "lblSettings"
        Me.lblSettings.Size = New System.Drawing.Size(51, 12)
        Me.lblSettings.TabIndex = 3
        Me.lblSettings.Text = "Settings"
        Me.lblSettings.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHelpSite
        '
        Me.lblHelpSite.BackColor = System.Drawing.Color.BurlyWood
        Me.lblHelpSite.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelpSite.ForeColor = System.Drawing.Color.Black
        Me.lblHelpSite.Location = New System.Drawing.Point(104, -1)
        Me.lblHelpSite.Name = "lblHelpSite"
        Me.lblHelpSite.Size = New System.Drawing.Size(51, 12)
        Me.lblHelpSite.TabIndex = 4
        Me.lblHelpSite.Text = "HelpSite"
        Me.lblHelpSite.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWorld
        '
        Me.lblWorld.BackColor = System.Drawing.Color.BurlyWood
        Me.lblWorld.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorld.ForeColor = System.Drawing.Color.Black
        Me.lblWorld.Location = New System.Drawing.Point(52, -1)
        Me.lblWorld.Name = "lblWorld"
        Me.lblWorld.Size = New System.Drawing.Size(51, 12)
        Me.lblWorld.TabIndex = 8
        Me.lblWorld.Text = "World"
        Me.lblWorld.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlWorlds
        '
        Me.pnlWorlds.Controls.Add(Me.Label6)
        Me.pnlWorlds.Controls.Add(Me.Label5)
        Me.pnlWorlds.Controls.Add(Me.Label4)
        Me.pnlWorlds.Controls.Add(Me.Label3)
        Me.pnlWorlds.Controls.Add(Me.Label2)
        Me.pnlWorlds.Controls.Add(Me.Label1)
        Me.pnlWorlds.Location = New System.Drawing.Point(51, 11)
        Me.pnlWorlds.Name = "pnlWorlds"
        Me.pnlWorlds.Size = New System.Drawing.Size(53, 79)
        Me.pnlWorlds.TabIndex = 9
        Me.pnlWorlds.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.BurlyWood
        Me.Label6.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "W 10"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.BurlyWood
        Me.Label5.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 12)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "W 9"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.BurlyWood
        Me.Label4.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "W 6"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.BurlyWood
        Me.Label3.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "W 5"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.BurlyWood
        Me.Label2.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "W 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.BurlyWood
        Me.Label1.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 12)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "W 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlBackGround
        '
        Me.pnlBackGround.BackColor = System.Drawing.Color.Gray
        Me.pnlBackGround.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlBackGround.Controls.Add(Me.browser)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 11)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(762, 500)
        Me.pnlBackGround.TabIndex = 10
        '
        'lblHighscores
        '
        Me.lblHighscores.BackColor = System.Drawing.Color.BurlyWood
        Me.lblHighscores.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighscores.ForeColor = System.Drawing.Color.Black
        Me.lblHighscores.Location = New System.Drawing.Point(156, -1)
        Me.lblHighscores.Name = "lblHighscores"
        Me.lblHighscores.Size = New System.Drawing.Size(51, 12)
        Me.lblHighscores.TabIndex = 11
        Me.lblHighscores.Text = "Hiscores"
        Me.lblHighscores.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWorldMap
        '
        Me.lblWorldMap.BackColor = System.Drawing.Color.BurlyWood
        Me.lblWorldMap.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorldMap.ForeColor = System.Drawing.Color.Black
        Me.lblWorldMap.Location = New System.Drawing.Point(208, -1)
        Me.lblWorldMap.Name = "lblWorldMap"
        Me.lblWorldMap.Size = New System.Drawing.Size(51, 12)
        Me.lblWorldMap.TabIndex = 13
        Me.lblWorldMap.Text = "Map"
        Me.lblWorldMap.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHidePersonal
        '
        Me.lblHidePersonal.BackColor = System.Drawing.Color.BurlyWood
        Me.lblHidePersonal.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHidePersonal.ForeColor = System.Drawing.Color.Black
        Me.lblHidePersonal.Location = New System.Drawing.Point(312, -1)
        Me.lblHidePersonal.Name = "lblHidePersonal"
        Me.lblHidePersonal.Size = New System.Drawing.Size(51, 12)
        Me.lblHidePersonal.TabIndex = 16
        Me.lblHidePersonal.Text = "HideIP"
        Me.lblHidePersonal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHideLogin
        '
        Me.lblHideLogin.Location = New System.Drawing.Point(311, 264)
        Me.lblHideLogin.Name = "lblHideLogin"
        Me.lblHideLogin.Size = New System.Drawing.Size(237, 28)
        Me.lblHideLogin.TabIndex = 17
        Me.lblHideLogin.Visible = False
        '
        'lblHideIP
        '
        Me.lblHideIP.Location = New System.Drawing.Point(368, 50)
        Me.lblHideIP.Name = "lblHideIP"
        Me.lblHideIP.Size = New System.Drawing.Size(250, 15)
        Me.lblHideIP.TabIndex = 18
        Me.lblHideIP.Visible = False
        '
        'lblTimer
        '
        Me.lblTimer.BackColor = System.Drawing.Color.BurlyWood
        Me.lblTimer.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimer.ForeColor = System.Drawing.Color.Black
        Me.lblTimer.Location = New System.Drawing.Point(260, -1)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(51, 12)
        Me.lblTimer.TabIndex = 19
        Me.lblTimer.Text = "Timer"
        Me.lblTimer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tmrStopwatch
        '
        Me.tmrStopwatch.Interval = 1000
        '
        'lblPrintScreen
        '
        Me.lblPrintScreen.BackColor = System.Drawing.Color.BurlyWood
        Me.lblPrintScreen.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintScreen.ForeColor = System.Drawing.Color.Black
        Me.lblPrintScreen.Location = New System.Drawing.Point(364, -1)
        Me.lblPrintScreen.Name = "lblPrintScreen"
        Me.lblPrintScreen.Size = New System.Drawing.Size(51, 12)
        Me.lblPrintScreen.TabIndex = 20
        Me.lblPrintScreen.Text = "PrintScr"
        Me.lblPrintScreen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tmrChangecolour
        '
        Me.tmrChangecolour.Interval = 200
        '
        'lblHideName
        '
        Me.lblHideName.Location = New System.Drawing.Point(10, 471)
        Me.lblHideName.Name = "lblHideName"
        Me.lblHideName.Size = New System.Drawing.Size(140, 17)
        Me.lblHideName.TabIndex = 21
        Me.lblHideName.Visible = False
        '
        'tmrCheckPrintScreenButton
        '
        Me.tmrCheckPrintScreenButton.Enabled = True
        Me.tmrCheckPrintScreenButton.Interval = 10
        '
        'txtScreenshotName
        '
        Me.txtScreenshotName.BackColor = System.Drawing.Color.PowderBlue
        Me.txtScreenshotName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtScreenshotName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScreenshotName.Location = New System.Drawing.Point(416, -2)
        Me.txtScreenshotName.Name = "txtScreenshotName"
        Me.txtScreenshotName.Size = New System.Drawing.Size(192, 13)
        Me.txtScreenshotName.TabIndex = 22
        Me.txtScreenshotName.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(762, 511)
        Me.Controls.Add(Me.txtScreenshotName)
        Me.Controls.Add(Me.lblHideName)
        Me.Controls.Add(Me.lblPrintScreen)
        Me.Controls.Add(Me.lblTimer)
        Me.Controls.Add(Me.lblHideIP)
        Me.Controls.Add(Me.lblHideLogin)
        Me.Controls.Add(Me.lblHidePersonal)
        Me.Controls.Add(Me.lblWorldMap)
        Me.Controls.Add(Me.lblHighscores)
        Me.Controls.Add(Me.pnlWorlds)
        Me.Controls.Add(Me.lblWorld)
        Me.Controls.Add(Me.lblHelpSite)
        Me.Controls.Add(Me.lblSettings)
        Me.Controls.Add(Me.lblMinimize)
        Me.Controls.Add(Me.lblExit)
        Me.Controls.Add(Me.pnlBackGround)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Lorlerio by Jordan Vale"
        Me.TopMost = True
        Me.pnlWorlds.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents browser As System.Windows.Forms.WebBrowser
    Friend WithEvents lblExit As System.Windows.Forms.Label
    Friend WithEvents lblMinimize As System.Windows.Forms.Label
    Friend WithEvents lblSettings As System.Windows.Forms.Label
    Friend WithEvents lblHelpSite As System.Windows.Forms.Label
    Friend WithEvents lblWorld As System.Windows.Forms.Label
    Friend WithEvents pnlWorlds As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents lblHighscores As System.Windows.Forms.Label
    Friend WithEvents lblWorldMap As System.Windows.Forms.Label
    Friend WithEvents lblHidePersonal As System.Windows.Forms.Label
    Friend WithEvents lblHideLogin As System.Windows.Forms.Label
    Friend WithEvents lblHideIP As System.Windows.Forms.Label
    Friend WithEvents lblTimer As System.Windows.Forms.Label
    Friend WithEvents tmrStopwatch As System.Windows.Forms.Timer
    Friend WithEvents lblPrintScreen As System.Windows.Forms.Label
    Friend WithEvents tmrChangecolour As System.Windows.Forms.Timer
    Friend WithEvents lblHideName As System.Windows.Forms.Label
    Friend WithEvents tmrCheckPrintScreenButton As System.Windows.Forms.Timer
    Friend WithEvents txtScreenshotName As System.Windows.Forms.TextBox

End Class
