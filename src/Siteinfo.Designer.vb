<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Siteinfo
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Siteinfo))
        Me.Button_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.Label_Domain = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.L1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.L2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_Scheme = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.L3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_HostType = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.L4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_UNC = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.L5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_Port = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.L6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_DPI = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.G2TC1 = New Guna.UI2.WinForms.Guna2TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_SSL = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.G2TC1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Button_OK.Location = New System.Drawing.Point(534, 396)
        Me.Button_OK.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(71, 39)
        Me.Button_OK.TabIndex = 4
        Me.Button_OK.Text = "&OK"
        Me.Button_OK.UseTransparentBackground = True
        '
        'Label_Domain
        '
        Me.Label_Domain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Domain.AutoSize = False
        Me.Label_Domain.BackColor = System.Drawing.Color.Transparent
        Me.Label_Domain.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Domain.ForeColor = System.Drawing.Color.Silver
        Me.Label_Domain.Location = New System.Drawing.Point(118, 7)
        Me.Label_Domain.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_Domain.Name = "Label_Domain"
        Me.Label_Domain.Size = New System.Drawing.Size(341, 30)
        Me.Label_Domain.TabIndex = 5
        Me.Label_Domain.Text = "//"
        '
        'L1
        '
        Me.L1.AutoSize = False
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Silver
        Me.L1.IsContextMenuEnabled = False
        Me.L1.Location = New System.Drawing.Point(4, 7)
        Me.L1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(107, 30)
        Me.L1.TabIndex = 6
        Me.L1.Text = "Domain:"
        '
        'L2
        '
        Me.L2.AutoSize = False
        Me.L2.BackColor = System.Drawing.Color.Transparent
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Silver
        Me.L2.IsContextMenuEnabled = False
        Me.L2.Location = New System.Drawing.Point(4, 44)
        Me.L2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(107, 30)
        Me.L2.TabIndex = 8
        Me.L2.Text = "Scheme:"
        '
        'Label_Scheme
        '
        Me.Label_Scheme.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Scheme.AutoSize = False
        Me.Label_Scheme.BackColor = System.Drawing.Color.Transparent
        Me.Label_Scheme.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Scheme.ForeColor = System.Drawing.Color.Silver
        Me.Label_Scheme.Location = New System.Drawing.Point(118, 44)
        Me.Label_Scheme.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_Scheme.Name = "Label_Scheme"
        Me.Label_Scheme.Size = New System.Drawing.Size(341, 30)
        Me.Label_Scheme.TabIndex = 7
        Me.Label_Scheme.Text = "//"
        '
        'L3
        '
        Me.L3.AutoSize = False
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.Silver
        Me.L3.IsContextMenuEnabled = False
        Me.L3.Location = New System.Drawing.Point(4, 81)
        Me.L3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(107, 30)
        Me.L3.TabIndex = 10
        Me.L3.Text = "HostType:"
        '
        'Label_HostType
        '
        Me.Label_HostType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_HostType.AutoSize = False
        Me.Label_HostType.BackColor = System.Drawing.Color.Transparent
        Me.Label_HostType.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_HostType.ForeColor = System.Drawing.Color.Silver
        Me.Label_HostType.Location = New System.Drawing.Point(118, 81)
        Me.Label_HostType.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_HostType.Name = "Label_HostType"
        Me.Label_HostType.Size = New System.Drawing.Size(341, 30)
        Me.Label_HostType.TabIndex = 9
        Me.Label_HostType.Text = "//"
        '
        'L4
        '
        Me.L4.AutoSize = False
        Me.L4.BackColor = System.Drawing.Color.Transparent
        Me.L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.ForeColor = System.Drawing.Color.Silver
        Me.L4.IsContextMenuEnabled = False
        Me.L4.Location = New System.Drawing.Point(4, 118)
        Me.L4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(107, 30)
        Me.L4.TabIndex = 12
        Me.L4.Text = "UNC:"
        '
        'Label_UNC
        '
        Me.Label_UNC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_UNC.AutoSize = False
        Me.Label_UNC.BackColor = System.Drawing.Color.Transparent
        Me.Label_UNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UNC.ForeColor = System.Drawing.Color.Silver
        Me.Label_UNC.Location = New System.Drawing.Point(118, 118)
        Me.Label_UNC.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_UNC.Name = "Label_UNC"
        Me.Label_UNC.Size = New System.Drawing.Size(341, 30)
        Me.Label_UNC.TabIndex = 11
        Me.Label_UNC.Text = "//"
        '
        'L5
        '
        Me.L5.AutoSize = False
        Me.L5.BackColor = System.Drawing.Color.Transparent
        Me.L5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.ForeColor = System.Drawing.Color.Silver
        Me.L5.IsContextMenuEnabled = False
        Me.L5.Location = New System.Drawing.Point(4, 155)
        Me.L5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(107, 30)
        Me.L5.TabIndex = 14
        Me.L5.Text = "Port:"
        '
        'Label_Port
        '
        Me.Label_Port.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Port.AutoSize = False
        Me.Label_Port.BackColor = System.Drawing.Color.Transparent
        Me.Label_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port.ForeColor = System.Drawing.Color.Silver
        Me.Label_Port.Location = New System.Drawing.Point(118, 155)
        Me.Label_Port.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.Size = New System.Drawing.Size(341, 30)
        Me.Label_Port.TabIndex = 13
        Me.Label_Port.Text = "//"
        '
        'L6
        '
        Me.L6.AutoSize = False
        Me.L6.BackColor = System.Drawing.Color.Transparent
        Me.L6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.ForeColor = System.Drawing.Color.Silver
        Me.L6.IsContextMenuEnabled = False
        Me.L6.Location = New System.Drawing.Point(4, 192)
        Me.L6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(107, 30)
        Me.L6.TabIndex = 16
        Me.L6.Text = "DPI:"
        '
        'Label_DPI
        '
        Me.Label_DPI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_DPI.AutoSize = False
        Me.Label_DPI.BackColor = System.Drawing.Color.Transparent
        Me.Label_DPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DPI.ForeColor = System.Drawing.Color.Silver
        Me.Label_DPI.Location = New System.Drawing.Point(118, 192)
        Me.Label_DPI.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_DPI.Name = "Label_DPI"
        Me.Label_DPI.Size = New System.Drawing.Size(341, 30)
        Me.Label_DPI.TabIndex = 15
        Me.Label_DPI.Text = "//"
        '
        'G2TC1
        '
        Me.G2TC1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.G2TC1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.G2TC1.Controls.Add(Me.TabPage1)
        Me.G2TC1.Controls.Add(Me.TabPage2)
        Me.G2TC1.ItemSize = New System.Drawing.Size(100, 40)
        Me.G2TC1.Location = New System.Drawing.Point(14, 44)
        Me.G2TC1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.G2TC1.Name = "G2TC1"
        Me.G2TC1.SelectedIndex = 0
        Me.G2TC1.Size = New System.Drawing.Size(592, 330)
        Me.G2TC1.TabButtonHoverState.BorderColor = System.Drawing.Color.Empty
        Me.G2TC1.TabButtonHoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.G2TC1.TabButtonHoverState.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!)
        Me.G2TC1.TabButtonHoverState.ForeColor = System.Drawing.Color.White
        Me.G2TC1.TabButtonHoverState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.G2TC1.TabButtonIdleState.BorderColor = System.Drawing.Color.Empty
        Me.G2TC1.TabButtonIdleState.FillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.G2TC1.TabButtonIdleState.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!)
        Me.G2TC1.TabButtonIdleState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.G2TC1.TabButtonIdleState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.G2TC1.TabButtonSelectedState.BorderColor = System.Drawing.Color.Empty
        Me.G2TC1.TabButtonSelectedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.G2TC1.TabButtonSelectedState.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!)
        Me.G2TC1.TabButtonSelectedState.ForeColor = System.Drawing.Color.White
        Me.G2TC1.TabButtonSelectedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G2TC1.TabButtonSize = New System.Drawing.Size(100, 40)
        Me.G2TC1.TabIndex = 17
        Me.G2TC1.TabMenuBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Darkmode
        Me.TabPage1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.TabPage1.Controls.Add(Me.Label_SSL)
        Me.TabPage1.Controls.Add(Me.L1)
        Me.TabPage1.Controls.Add(Me.L6)
        Me.TabPage1.Controls.Add(Me.Label_Domain)
        Me.TabPage1.Controls.Add(Me.Label_DPI)
        Me.TabPage1.Controls.Add(Me.Label_Scheme)
        Me.TabPage1.Controls.Add(Me.L5)
        Me.TabPage1.Controls.Add(Me.L2)
        Me.TabPage1.Controls.Add(Me.Label_Port)
        Me.TabPage1.Controls.Add(Me.Label_HostType)
        Me.TabPage1.Controls.Add(Me.L4)
        Me.TabPage1.Controls.Add(Me.L3)
        Me.TabPage1.Controls.Add(Me.Label_UNC)
        Me.TabPage1.ForeColor = System.Drawing.Color.Silver
        Me.TabPage1.Location = New System.Drawing.Point(104, 4)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(484, 322)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Info"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.Silver
        Me.Guna2HtmlLabel1.IsContextMenuEnabled = False
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(4, 228)
        Me.Guna2HtmlLabel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(107, 30)
        Me.Guna2HtmlLabel1.TabIndex = 18
        Me.Guna2HtmlLabel1.Text = "SSL:"
        '
        'Label_SSL
        '
        Me.Label_SSL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_SSL.AutoSize = False
        Me.Label_SSL.BackColor = System.Drawing.Color.Transparent
        Me.Label_SSL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SSL.ForeColor = System.Drawing.Color.Silver
        Me.Label_SSL.Location = New System.Drawing.Point(118, 228)
        Me.Label_SSL.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Label_SSL.Name = "Label_SSL"
        Me.Label_SSL.Size = New System.Drawing.Size(341, 30)
        Me.Label_SSL.TabIndex = 17
        Me.Label_SSL.Text = "//"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage2.BackgroundImage = My.Resources.Resources.Darkmode
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.ForeColor = System.Drawing.Color.Silver
        Me.TabPage2.Location = New System.Drawing.Point(104, 4)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage2.Size = New System.Drawing.Size(484, 352)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "More"
        '
        'Siteinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Darkmode
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(620, 449)
        Me.Controls.Add(Me.G2TC1)
        Me.Controls.Add(Me.Button_OK)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Siteinfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.State = CType(0, MetroSuite.MetroForm.FormState)
        Me.Style = CType(1, MetroSuite.Design.Style)
        Me.Text = "Info"
        Me.G2TC1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Label_Domain As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents L1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents L2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_Scheme As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents L3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_HostType As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents L4 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_UNC As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents L5 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_Port As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents L6 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_DPI As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents G2TC1 As Guna.UI2.WinForms.Guna2TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Label_SSL As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
