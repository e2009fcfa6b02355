<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorldMap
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
        Me.browser = New System.Windows.Forms.WebBrowser()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlBackGround.SuspendLayout
        Me.SuspendLayout
        '
        'browser
        '
        Me.browser.AllowNavigation = false
        Me.browser.AllowWebBrowserDrop = false
        Me.browser.IsWebBrowserContextMenuEnabled = false
        Me.browser.Location = New System.Drawing.Point(0, 0)
        Me.browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.browser.Name = "browser"
        Me.browser.ScriptErrorsSuppressed = true
        Me.browser.ScrollBarsEnabled = false
        Me.browser.Size = New System.Drawing.Size(3627, 3074)
        Me.browser.TabIndex = 1
        Me.browser.Url = New System.Uri("http://www.pictureshack.us/images/35107_Runescape07MapJuly24.jpg", System.UriKind.Absolute)
        '
        'lblClose
        '
        Me.lblClose.BackColor = System.Drawing.Color.BurlyWood
        Me.lblClose.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.Black
        Me.lblClose.Location = New System.Drawing.Point(67, -1)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(382, 12)
        Me.lblClose.TabIndex = 3
        Me.lblClose.Text = "Close. Tips: Left click to zoom in cursor position, right/middle click to move"
        Me.lblClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlBackGround
        '
        Me.pnlBackGround.Controls.Add(Me.browser)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 11)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(518, 500)
        Me.pnlBackGround.TabIndex = 5
        '
        'frmWorldMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(518, 511)
        Me.Controls.Add(Me.pnlBackGround)
        Me.Controls.Add(Me.lblClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmWorldMap"
        Me.Text = "World Map"
        Me.pnlBackGround.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents browser As System.Windows.Forms.WebBrowser
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
End Class
