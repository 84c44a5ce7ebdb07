<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
    Inherits MetroSuite.MetroForm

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
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.Button_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.G2TC1 = New Guna.UI2.WinForms.Guna2TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.G2CB1 = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.G2CB2 = New Guna.UI2.WinForms.Guna2CheckBox()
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
        Me.Button_OK.TabIndex = 6
        Me.Button_OK.Text = "&OK"
        Me.Button_OK.UseTransparentBackground = True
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
        Me.G2TC1.TabIndex = 19
        Me.G2TC1.TabMenuBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage1.BackgroundImage = Global.XBrowser.My.Resources.Resources.Darkmode
        Me.TabPage1.Controls.Add(Me.G2CB2)
        Me.TabPage1.Controls.Add(Me.G2CB1)
        Me.TabPage1.ForeColor = System.Drawing.Color.Silver
        Me.TabPage1.Location = New System.Drawing.Point(104, 4)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(484, 322)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Browser"
        '
        'G2CB1
        '
        Me.G2CB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.G2CB1.Animated = True
        Me.G2CB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.G2CB1.BackgroundImage = Global.XBrowser.My.Resources.Resources.Darkmode
        Me.G2CB1.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G2CB1.CheckedState.BorderRadius = 0
        Me.G2CB1.CheckedState.BorderThickness = 0
        Me.G2CB1.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G2CB1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G2CB1.Location = New System.Drawing.Point(7, 6)
        Me.G2CB1.Name = "G2CB1"
        Me.G2CB1.Size = New System.Drawing.Size(470, 24)
        Me.G2CB1.TabIndex = 0
        Me.G2CB1.Text = "Browser in Vollbildmodus starten"
        Me.G2CB1.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.G2CB1.UncheckedState.BorderRadius = 0
        Me.G2CB1.UncheckedState.BorderThickness = 0
        Me.G2CB1.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.G2CB1.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage2.BackgroundImage = Global.XBrowser.My.Resources.Resources.Darkmode
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.ForeColor = System.Drawing.Color.Silver
        Me.TabPage2.Location = New System.Drawing.Point(104, 4)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage2.Size = New System.Drawing.Size(484, 322)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "User"
        '
        'G2CB2
        '
        Me.G2CB2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.G2CB2.Animated = True
        Me.G2CB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.G2CB2.BackgroundImage = Global.XBrowser.My.Resources.Resources.Darkmode
        Me.G2CB2.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G2CB2.CheckedState.BorderRadius = 0
        Me.G2CB2.CheckedState.BorderThickness = 0
        Me.G2CB2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.G2CB2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G2CB2.Location = New System.Drawing.Point(7, 36)
        Me.G2CB2.Name = "G2CB2"
        Me.G2CB2.Size = New System.Drawing.Size(470, 24)
        Me.G2CB2.TabIndex = 1
        Me.G2CB2.Text = "Darkmode-Support"
        Me.G2CB2.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.G2CB2.UncheckedState.BorderRadius = 0
        Me.G2CB2.UncheckedState.BorderThickness = 0
        Me.G2CB2.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.G2CB2.UseVisualStyleBackColor = False
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.XBrowser.My.Resources.Resources.Darkmode
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(620, 449)
        Me.Controls.Add(Me.G2TC1)
        Me.Controls.Add(Me.Button_OK)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.State = CType(0, MetroSuite.MetroForm.FormState)
        Me.Style = CType(1, MetroSuite.Design.Style)
        Me.Text = "Settings"
        Me.G2TC1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents G2TC1 As Guna.UI2.WinForms.Guna2TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents G2CB1 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents G2CB2 As Guna.UI2.WinForms.Guna2CheckBox
End Class
