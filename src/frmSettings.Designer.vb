<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.numWorldnumber = New System.Windows.Forms.NumericUpDown()
        Me.boxTopMost = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.numStartPosX = New System.Windows.Forms.NumericUpDown()
        Me.numStartPosY = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numInterval = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.boxBrowserBelow = New System.Windows.Forms.CheckBox()
        Me.boxDisableDragDrop = New System.Windows.Forms.CheckBox()
        Me.numTimerSoundInterval = New System.Windows.Forms.NumericUpDown()
        Me.lblSplit = New System.Windows.Forms.Label()
        Me.boxTimerSound = New System.Windows.Forms.CheckBox()
        Me.txtScreenshotpath = New System.Windows.Forms.TextBox()
        Me.dialogFolderScreenshot = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnChangeScreenshotDirectory = New System.Windows.Forms.Button()
        Me.txtHelpSiteUrl = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPrintScreenButton = New System.Windows.Forms.TextBox()
        Me.boxScreenShotHotkey = New System.Windows.Forms.CheckBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.boxAutonameScreenshots = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.numWorldnumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStartPosX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStartPosY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTimerSoundInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numWorldnumber
        '
        Me.numWorldnumber.Location = New System.Drawing.Point(7, 30)
        Me.numWorldnumber.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numWorldnumber.Name = "numWorldnumber"
        Me.numWorldnumber.Size = New System.Drawing.Size(51, 20)
        Me.numWorldnumber.TabIndex = 0
        Me.numWorldnumber.Value = New Decimal(New Integer() {68, 0, 0, 0})
        '
        'boxTopMost
        '
        Me.boxTopMost.AutoSize = True
        Me.boxTopMost.Checked = True
        Me.boxTopMost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.boxTopMost.Location = New System.Drawing.Point(7, 7)
        Me.boxTopMost.Name = "boxTopMost"
        Me.boxTopMost.Size = New System.Drawing.Size(92, 17)
        Me.boxTopMost.TabIndex = 1
        Me.boxTopMost.Text = "Always on top"
        Me.boxTopMost.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(64, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Default World"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(432, 161)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(129, 23)
        Me.btnAccept.TabIndex = 3
        Me.btnAccept.Text = "Accept and close"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'numStartPosX
        '
        Me.numStartPosX.Location = New System.Drawing.Point(7, 56)
        Me.numStartPosX.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numStartPosX.Name = "numStartPosX"
        Me.numStartPosX.Size = New System.Drawing.Size(51, 20)
        Me.numStartPosX.TabIndex = 4
        '
        'numStartPosY
        '
        Me.numStartPosY.Location = New System.Drawing.Point(191, 56)
        Me.numStartPosY.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numStartPosY.Name = "numStartPosY"
        Me.numStartPosY.Size = New System.Drawing.Size(51, 20)
        Me.numStartPosY.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(64, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "<--Main Position X | Y -->"
        '
        'numInterval
        '
        Me.numInterval.Location = New System.Drawing.Point(7, 82)
        Me.numInterval.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numInterval.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numInterval.Name = "numInterval"
        Me.numInterval.Size = New System.Drawing.Size(51, 20)
        Me.numInterval.TabIndex = 7
        Me.numInterval.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(64, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Autotalk interval (seconds)"
        '
        'boxBrowserBelow
        '
        Me.boxBrowserBelow.AutoSize = True
        Me.boxBrowserBelow.Checked = True
        Me.boxBrowserBelow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.boxBrowserBelow.Location = New System.Drawing.Point(7, 108)
        Me.boxBrowserBelow.Name = "boxBrowserBelow"
        Me.boxBrowserBelow.Size = New System.Drawing.Size(155, 17)
        Me.boxBrowserBelow.TabIndex = 9
        Me.boxBrowserBelow.Text = "Browser below main screen"
        Me.boxBrowserBelow.UseVisualStyleBackColor = True
        '
        'boxDisableDragDrop
        '
        Me.boxDisableDragDrop.AutoSize = True
        Me.boxDisableDragDrop.Location = New System.Drawing.Point(7, 131)
        Me.boxDisableDragDrop.Name = "boxDisableDragDrop"
        Me.boxDisableDragDrop.Size = New System.Drawing.Size(231, 30)
        Me.boxDisableDragDrop.TabIndex = 10
        Me.boxDisableDragDrop.Text = "Disable drag and drop movement of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "main form to prevent accidental movements"
        Me.boxDisableDragDrop.UseVisualStyleBackColor = True
        '
        'numTimerSoundInterval
        '
        Me.numTimerSoundInterval.Location = New System.Drawing.Point(220, 166)
        Me.numTimerSoundInterval.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numTimerSoundInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTimerSoundInterval.Name = "numTimerSoundInterval"
        Me.numTimerSoundInterval.Size = New System.Drawing.Size(50, 20)
        Me.numTimerSoundInterval.TabIndex = 11
        Me.numTimerSoundInterval.Value = New Decimal(New Integer() {280, 0, 0, 0})
        '
        'lblSplit
        '
        Me.lblSplit.BackColor = System.Drawing.Color.Black
        Me.lblSplit.Location = New System.Drawing.Point(276, 0)
        Me.lblSplit.Name = "lblSplit"
        Me.lblSplit.Size = New System.Drawing.Size(1, 185)
        Me.lblSplit.TabIndex = 12
        '
        'boxTimerSound
        '
        Me.boxTimerSound.AutoSize = True
        Me.boxTimerSound.Location = New System.Drawing.Point(7, 167)
        Me.boxTimerSound.Name = "boxTimerSound"
        Me.boxTimerSound.Size = New System.Drawing.Size(212, 17)
        Me.boxTimerSound.TabIndex = 13
        Me.boxTimerSound.Text = "Timer makes a sound every X seconds:"
        Me.boxTimerSound.UseVisualStyleBackColor = True
        '
        'txtScreenshotpath
        '
        Me.txtScreenshotpath.Location = New System.Drawing.Point(283, 36)
        Me.txtScreenshotpath.Name = "txtScreenshotpath"
        Me.txtScreenshotpath.Size = New System.Drawing.Size(278, 20)
        Me.txtScreenshotpath.TabIndex = 14
        Me.txtScreenshotpath.Text = "C:\LorlerioScreenshots\"
        '
        'btnChangeScreenshotDirectory
        '
        Me.btnChangeScreenshotDirectory.Location = New System.Drawing.Point(283, 7)
        Me.btnChangeScreenshotDirectory.Name = "btnChangeScreenshotDirectory"
        Me.btnChangeScreenshotDirectory.Size = New System.Drawing.Size(278, 23)
        Me.btnChangeScreenshotDirectory.TabIndex = 15
        Me.btnChangeScreenshotDirectory.Text = "Press here to select Screenshot folder"
        Me.btnChangeScreenshotDirectory.UseVisualStyleBackColor = True
        '
        'txtHelpSiteUrl
        '
        Me.txtHelpSiteUrl.Location = New System.Drawing.Point(283, 131)
        Me.txtHelpSiteUrl.Name = "txtHelpSiteUrl"
        Me.txtHelpSiteUrl.Size = New System.Drawing.Size(278, 20)
        Me.txtHelpSiteUrl.TabIndex = 16
        Me.txtHelpSiteUrl.Text = "http://2007.runescape.wikia.com/wiki/index.php?search=&fulltext=Search"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(464, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "HelpSite button url:"
        '
        'txtPrintScreenButton
        '
        Me.txtPrintScreenButton.Location = New System.Drawing.Point(443, 60)
        Me.txtPrintScreenButton.Name = "txtPrintScreenButton"
        Me.txtPrintScreenButton.Size = New System.Drawing.Size(60, 20)
        Me.txtPrintScreenButton.TabIndex = 18
        Me.txtPrintScreenButton.Text = "Prt Sc"
        '
        'boxScreenShotHotkey
        '
        Me.boxScreenShotHotkey.AutoSize = True
        Me.boxScreenShotHotkey.Checked = True
        Me.boxScreenShotHotkey.CheckState = System.Windows.Forms.CheckState.Checked
        Me.boxScreenShotHotkey.Location = New System.Drawing.Point(283, 62)
        Me.boxScreenShotHotkey.Name = "boxScreenShotHotkey"
        Me.boxScreenShotHotkey.Size = New System.Drawing.Size(154, 17)
        Me.boxScreenShotHotkey.TabIndex = 20
        Me.boxScreenShotHotkey.Text = "Enable Screenshot hotkey:"
        Me.boxScreenShotHotkey.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(509, 60)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(52, 20)
        Me.btnReset.TabIndex = 21
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'boxAutonameScreenshots
        '
        Me.boxAutonameScreenshots.AutoSize = True
        Me.boxAutonameScreenshots.Checked = True
        Me.boxAutonameScreenshots.CheckState = System.Windows.Forms.CheckState.Checked
        Me.boxAutonameScreenshots.Location = New System.Drawing.Point(283, 86)
        Me.boxAutonameScreenshots.Name = "boxAutonameScreenshots"
        Me.boxAutonameScreenshots.Size = New System.Drawing.Size(207, 17)
        Me.boxAutonameScreenshots.TabIndex = 22
        Me.boxAutonameScreenshots.Text = "Automatically give name to screenshot"
        Me.boxAutonameScreenshots.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(277, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(284, 1)
        Me.Label5.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(277, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(283, 1)
        Me.Label6.TabIndex = 24
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(563, 187)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.boxAutonameScreenshots)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.boxScreenShotHotkey)
        Me.Controls.Add(Me.txtPrintScreenButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtHelpSiteUrl)
        Me.Controls.Add(Me.btnChangeScreenshotDirectory)
        Me.Controls.Add(Me.txtScreenshotpath)
        Me.Controls.Add(Me.boxTimerSound)
        Me.Controls.Add(Me.lblSplit)
        Me.Controls.Add(Me.numTimerSoundInterval)
        Me.Controls.Add(Me.boxDisableDragDrop)
        Me.Controls.Add(Me.boxBrowserBelow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numInterval)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numStartPosY)
        Me.Controls.Add(Me.numStartPosX)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.boxTopMost)
        Me.Controls.Add(Me.numWorldnumber)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSettings"
        Me.Text = "Settings"
        Me.TopMost = True
        CType(Me.numWorldnumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStartPosX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStartPosY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTimerSoundInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numWorldnumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents boxTopMost As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents numStartPosX As System.Windows.Forms.NumericUpDown
    Friend WithEvents numStartPosY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents boxBrowserBelow As System.Windows.Forms.CheckBox
    Friend WithEvents boxDisableDragDrop As System.Windows.Forms.CheckBox
    Friend WithEvents numTimerSoundInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSplit As System.Windows.Forms.Label
    Friend WithEvents boxTimerSound As System.Windows.Forms.CheckBox
    Friend WithEvents txtScreenshotpath As System.Windows.Forms.TextBox
    Friend WithEvents dialogFolderScreenshot As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnChangeScreenshotDirectory As System.Windows.Forms.Button
    Friend WithEvents txtHelpSiteUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPrintScreenButton As System.Windows.Forms.TextBox
    Friend WithEvents boxScreenShotHotkey As System.Windows.Forms.CheckBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents boxAutonameScreenshots As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
