<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class About
    Inherits MetroSuite.MetroForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.Button_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Browser_Name = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Browser_Version = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Browser_OEM = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Browser_Logo = New System.Windows.Forms.PictureBox()
        Me.Browser_Engine = New Guna.UI2.WinForms.Guna2HtmlLabel()
        CType(Me.Browser_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_OK.Animated = True
        Me.Button_OK.AnimatedGIF = True
        Me.Button_OK.BackColor = System.Drawing.Color.Transparent
        Me.Button_OK.BorderRadius = 5
        Me.Button_OK.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Button_OK.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Button_OK.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button_OK.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Button_OK.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Button_OK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_OK.ForeColor = System.Drawing.Color.Silver
        Me.Button_OK.ImageSize = New System.Drawing.Size(28, 28)
        Me.Button_OK.Location = New System.Drawing.Point(107, 208)
        Me.Button_OK.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(71, 39)
        Me.Button_OK.TabIndex = 3
        Me.Button_OK.Text = "&OK"
        Me.Button_OK.UseTransparentBackground = True
        '
        'Browser_Name
        '
        Me.Browser_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser_Name.AutoSize = False
        Me.Browser_Name.BackColor = System.Drawing.Color.Transparent
        Me.Browser_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser_Name.ForeColor = System.Drawing.Color.Silver
        Me.Browser_Name.Location = New System.Drawing.Point(14, 89)
        Me.Browser_Name.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Browser_Name.Name = "Browser_Name"
        Me.Browser_Name.Size = New System.Drawing.Size(257, 29)
        Me.Browser_Name.TabIndex = 4
        Me.Browser_Name.Text = "xBrowser"
        Me.Browser_Name.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Browser_Version
        '
        Me.Browser_Version.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser_Version.AutoSize = False
        Me.Browser_Version.BackColor = System.Drawing.Color.Transparent
        Me.Browser_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser_Version.ForeColor = System.Drawing.Color.Silver
        Me.Browser_Version.Location = New System.Drawing.Point(14, 121)
        Me.Browser_Version.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Browser_Version.Name = "Browser_Version"
        Me.Browser_Version.Size = New System.Drawing.Size(257, 22)
        Me.Browser_Version.TabIndex = 5
        Me.Browser_Version.Text = "v0.00"
        Me.Browser_Version.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Browser_OEM
        '
        Me.Browser_OEM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser_OEM.AutoSize = False
        Me.Browser_OEM.BackColor = System.Drawing.Color.Transparent
        Me.Browser_OEM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser_OEM.ForeColor = System.Drawing.Color.Silver
        Me.Browser_OEM.Location = New System.Drawing.Point(14, 179)
        Me.Browser_OEM.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Browser_OEM.Name = "Browser_OEM"
        Me.Browser_OEM.Size = New System.Drawing.Size(257, 22)
        Me.Browser_OEM.TabIndex = 6
        Me.Browser_OEM.Text = "meltavio-studio ©"
        Me.Browser_OEM.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Browser_Logo
        '
        Me.Browser_Logo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Browser_Logo.Image = My.Resources.Resources.Google_Chromium_icon
        Me.Browser_Logo.Location = New System.Drawing.Point(14, 14)
        Me.Browser_Logo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Browser_Logo.Name = "Browser_Logo"
        Me.Browser_Logo.Size = New System.Drawing.Size(257, 74)
        Me.Browser_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Browser_Logo.TabIndex = 7
        Me.Browser_Logo.TabStop = False
        '
        'Browser_Engine
        '
        Me.Browser_Engine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser_Engine.AutoSize = False
        Me.Browser_Engine.BackColor = System.Drawing.Color.Transparent
        Me.Browser_Engine.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Browser_Engine.ForeColor = System.Drawing.Color.Silver
        Me.Browser_Engine.Location = New System.Drawing.Point(14, 150)
        Me.Browser_Engine.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Browser_Engine.Name = "Browser_Engine"
        Me.Browser_Engine.Size = New System.Drawing.Size(257, 22)
        Me.Browser_Engine.TabIndex = 8
        Me.Browser_Engine.Text = "v0.00"
        Me.Browser_Engine.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Darkmode
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(285, 261)
        Me.Controls.Add(Me.Browser_Engine)
        Me.Controls.Add(Me.Browser_Logo)
        Me.Controls.Add(Me.Browser_OEM)
        Me.Controls.Add(Me.Browser_Version)
        Me.Controls.Add(Me.Browser_Name)
        Me.Controls.Add(Me.Button_OK)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.State = MetroSuite.MetroForm.FormState.Default
        Me.Style = MetroSuite.Design.Style.Dark
        Me.Text = "About"
        CType(Me.Browser_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Browser_Name As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Browser_Version As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Browser_OEM As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Browser_Logo As PictureBox
    Friend WithEvents Browser_Engine As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
