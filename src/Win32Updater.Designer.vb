<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Win32Updater
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Win32Updater))
        Me.Label_Status = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Button_Update = New Guna.UI2.WinForms.Guna2Button()
        Me.ClientUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.Preloader = New System.Windows.Forms.PictureBox()
        Me.Browser_Logo = New System.Windows.Forms.PictureBox()
        Me.ClientDownload = New System.Windows.Forms.Timer(Me.components)
        Me.Update_Installer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Preloader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Browser_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Status
        '
        Me.Label_Status.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Status.AutoSize = False
        Me.Label_Status.BackColor = System.Drawing.Color.Transparent
        Me.Label_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Status.IsContextMenuEnabled = False
        Me.Label_Status.Location = New System.Drawing.Point(13, 118)
        Me.Label_Status.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.Size = New System.Drawing.Size(578, 60)
        Me.Label_Status.TabIndex = 9
        Me.Label_Status.Text = "Keine Aktualisierung notwendig."
        Me.Label_Status.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Update
        '
        Me.Button_Update.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Update.Animated = True
        Me.Button_Update.AnimatedGIF = True
        Me.Button_Update.BackColor = System.Drawing.Color.Transparent
        Me.Button_Update.BorderRadius = 5
        Me.Button_Update.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Button_Update.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Button_Update.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button_Update.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Button_Update.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Button_Update.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_Update.ForeColor = System.Drawing.Color.Silver
        Me.Button_Update.ImageSize = New System.Drawing.Size(28, 28)
        Me.Button_Update.Location = New System.Drawing.Point(247, 260)
        Me.Button_Update.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button_Update.Name = "Button_Update"
        Me.Button_Update.Size = New System.Drawing.Size(110, 39)
        Me.Button_Update.TabIndex = 10
        Me.Button_Update.Text = "Update Suchen"
        Me.Button_Update.UseTransparentBackground = True
        '
        'ClientUpdate
        '
        Me.ClientUpdate.Interval = 4256
        '
        'Preloader
        '
        Me.Preloader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Preloader.BackColor = System.Drawing.Color.Transparent
        Me.Preloader.Image = My.Resources.Resources.Progressbar1
        Me.Preloader.Location = New System.Drawing.Point(13, 184)
        Me.Preloader.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Preloader.Name = "Preloader"
        Me.Preloader.Size = New System.Drawing.Size(578, 40)
        Me.Preloader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Preloader.TabIndex = 11
        Me.Preloader.TabStop = False
        Me.Preloader.Visible = False
        '
        'Browser_Logo
        '
        Me.Browser_Logo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Browser_Logo.Image = My.Resources.Resources.Google_Chromium_icon
        Me.Browser_Logo.Location = New System.Drawing.Point(13, 12)
        Me.Browser_Logo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Browser_Logo.Name = "Browser_Logo"
        Me.Browser_Logo.Size = New System.Drawing.Size(578, 100)
        Me.Browser_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Browser_Logo.TabIndex = 8
        Me.Browser_Logo.TabStop = False
        '
        'ClientDownload
        '
        Me.ClientDownload.Interval = 2048
        '
        'Update_Installer
        '
        Me.Update_Installer.Interval = 2048
        '
        'Win32Updater
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 311)
        Me.Controls.Add(Me.Preloader)
        Me.Controls.Add(Me.Button_Update)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.Browser_Logo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Win32Updater"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Browser-Updater"
        CType(Me.Preloader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Browser_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Browser_Logo As PictureBox
    Friend WithEvents Label_Status As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Button_Update As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents ClientUpdate As Timer
    Friend WithEvents Preloader As PictureBox
    Friend WithEvents ClientDownload As Timer
    Friend WithEvents Update_Installer As Timer
End Class
