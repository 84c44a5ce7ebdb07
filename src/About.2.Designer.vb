<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.App_Name = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.App_Version = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ShadowForm1 = New Guna.UI2.WinForms.Guna2ShadowForm(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.G2HL1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.LL2 = New System.Windows.Forms.LinkLabel()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.LL1 = New System.Windows.Forms.LinkLabel()
        Me.App_OEM = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.App_Logo = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.App_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'App_Name
        '
        Me.App_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Name.AutoSize = False
        Me.App_Name.BackColor = System.Drawing.Color.Transparent
        Me.App_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Name.Location = New System.Drawing.Point(109, 13)
        Me.App_Name.Name = "App_Name"
        Me.App_Name.Size = New System.Drawing.Size(298, 35)
        Me.App_Name.TabIndex = 1
        Me.App_Name.Text = "XBrowser"
        '
        'App_Version
        '
        Me.App_Version.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Version.AutoSize = False
        Me.App_Version.BackColor = System.Drawing.Color.Transparent
        Me.App_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Version.Location = New System.Drawing.Point(109, 54)
        Me.App_Version.Name = "App_Version"
        Me.App_Version.Size = New System.Drawing.Size(298, 15)
        Me.App_Version.TabIndex = 2
        Me.App_Version.Text = "x.x.x.x"
        Me.App_Version.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Guna2ShadowForm1
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.G2HL1)
        Me.Panel1.Controls.Add(Me.LL2)
        Me.Panel1.Controls.Add(Me.Guna2Button1)
        Me.Panel1.Controls.Add(Me.LL1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 116)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(419, 35)
        Me.Panel1.TabIndex = 5
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(151, 11)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(20, 13)
        Me.Guna2HtmlLabel1.TabIndex = 10
        Me.Guna2HtmlLabel1.Text = "|"
        Me.Guna2HtmlLabel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(168, 12)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(72, 13)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Was ist neu ?"
        '
        'G2HL1
        '
        Me.G2HL1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.G2HL1.AutoSize = False
        Me.G2HL1.BackColor = System.Drawing.Color.Transparent
        Me.G2HL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G2HL1.Location = New System.Drawing.Point(99, 11)
        Me.G2HL1.Name = "G2HL1"
        Me.G2HL1.Size = New System.Drawing.Size(20, 13)
        Me.G2HL1.TabIndex = 8
        Me.G2HL1.Text = "|"
        Me.G2HL1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LL2
        '
        Me.LL2.ActiveLinkColor = System.Drawing.Color.Silver
        Me.LL2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LL2.AutoSize = True
        Me.LL2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LL2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LL2.Location = New System.Drawing.Point(116, 12)
        Me.LL2.Name = "LL2"
        Me.LL2.Size = New System.Drawing.Size(38, 13)
        Me.LL2.TabIndex = 7
        Me.LL2.TabStop = True
        Me.LL2.Text = "Github"
        '
        'Guna2Button1
        '
        Me.Guna2Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2Button1.Animated = True
        Me.Guna2Button1.AutoRoundedCorners = True
        Me.Guna2Button1.BorderRadius = 12
        Me.Guna2Button1.CheckedState.Parent = Me.Guna2Button1
        Me.Guna2Button1.CustomImages.Parent = Me.Guna2Button1
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.HoverState.Parent = Me.Guna2Button1
        Me.Guna2Button1.Location = New System.Drawing.Point(349, 5)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.Parent = Me.Guna2Button1
        Me.Guna2Button1.Size = New System.Drawing.Size(66, 26)
        Me.Guna2Button1.TabIndex = 6
        Me.Guna2Button1.Text = "Ok"
        '
        'LL1
        '
        Me.LL1.ActiveLinkColor = System.Drawing.Color.Silver
        Me.LL1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LL1.AutoSize = True
        Me.LL1.Enabled = False
        Me.LL1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LL1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LL1.Location = New System.Drawing.Point(9, 11)
        Me.LL1.Name = "LL1"
        Me.LL1.Size = New System.Drawing.Size(93, 13)
        Me.LL1.TabIndex = 5
        Me.LL1.TabStop = True
        Me.LL1.Text = "GUNA-Framework"
        '
        'App_OEM
        '
        Me.App_OEM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_OEM.AutoSize = False
        Me.App_OEM.BackColor = System.Drawing.Color.Transparent
        Me.App_OEM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_OEM.Location = New System.Drawing.Point(109, 75)
        Me.App_OEM.Name = "App_OEM"
        Me.App_OEM.Size = New System.Drawing.Size(298, 15)
        Me.App_OEM.TabIndex = 6
        Me.App_OEM.Text = "meltavio-studio ©"
        Me.App_OEM.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'App_Logo
        '
        Me.App_Logo.BackColor = System.Drawing.Color.Transparent
        Me.App_Logo.Image = My.Resources.Resources.browser1
        Me.App_Logo.Location = New System.Drawing.Point(13, 13)
        Me.App_Logo.Name = "App_Logo"
        Me.App_Logo.Size = New System.Drawing.Size(90, 77)
        Me.App_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.App_Logo.TabIndex = 0
        Me.App_Logo.TabStop = False
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(419, 151)
        Me.Controls.Add(Me.App_OEM)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.App_Version)
        Me.Controls.Add(Me.App_Name)
        Me.Controls.Add(Me.App_Logo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.App_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents App_Logo As PictureBox
    Friend WithEvents App_Name As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents App_Version As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2ShadowForm1 As Guna.UI2.WinForms.Guna2ShadowForm
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LL1 As LinkLabel
    Friend WithEvents App_OEM As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents G2HL1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents LL2 As LinkLabel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
