<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Developer
    Inherits MetroSuite.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Developer))
        Me.Button_OK = New Guna.UI2.WinForms.Guna2Button()
        Me.G2TC1 = New Guna.UI2.WinForms.Guna2TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.EXP_Lab_OPT_01 = New Guna.UI2.WinForms.Guna2Button()
        Me.L1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Output_TXT = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.EXP_Lab_OPT_02 = New Guna.UI2.WinForms.Guna2Button()
        Me.EXP_Lab_OPT_03 = New Guna.UI2.WinForms.Guna2Button()
        Me.EXP_Lab_OPT_04 = New Guna.UI2.WinForms.Guna2Button()
        Me.EXP_Lab_OPT_05 = New Guna.UI2.WinForms.Guna2Button()
        Me.EXP_Lab_OPT_06 = New Guna.UI2.WinForms.Guna2Button()
        Me.G2TC1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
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
        Me.Button_OK.TabIndex = 5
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
        Me.G2TC1.Controls.Add(Me.TabPage3)
        Me.G2TC1.Controls.Add(Me.TabPage4)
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
        Me.G2TC1.TabIndex = 18
        Me.G2TC1.TabMenuBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Darkmode
        Me.TabPage1.ForeColor = System.Drawing.Color.Silver
        Me.TabPage1.Location = New System.Drawing.Point(104, 4)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New System.Drawing.Size(484, 322)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Engine"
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
        Me.TabPage2.Size = New System.Drawing.Size(484, 322)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sites"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Darkmode
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.ForeColor = System.Drawing.Color.Silver
        Me.TabPage3.Location = New System.Drawing.Point(104, 4)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TabPage3.Size = New System.Drawing.Size(484, 322)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "SSL"
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Darkmode
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.EXP_Lab_OPT_06)
        Me.TabPage4.Controls.Add(Me.EXP_Lab_OPT_05)
        Me.TabPage4.Controls.Add(Me.EXP_Lab_OPT_04)
        Me.TabPage4.Controls.Add(Me.EXP_Lab_OPT_03)
        Me.TabPage4.Controls.Add(Me.EXP_Lab_OPT_02)
        Me.TabPage4.Controls.Add(Me.L1)
        Me.TabPage4.Controls.Add(Me.Output_TXT)
        Me.TabPage4.Controls.Add(Me.EXP_Lab_OPT_01)
        Me.TabPage4.Location = New System.Drawing.Point(104, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(484, 322)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Experimental Labor"
        '
        'EXP_Lab_OPT_01
        '
        Me.EXP_Lab_OPT_01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EXP_Lab_OPT_01.Animated = True
        Me.EXP_Lab_OPT_01.AnimatedGIF = True
        Me.EXP_Lab_OPT_01.BackColor = System.Drawing.Color.Transparent
        Me.EXP_Lab_OPT_01.BorderRadius = 5
        Me.EXP_Lab_OPT_01.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_01.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_01.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.EXP_Lab_OPT_01.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.EXP_Lab_OPT_01.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EXP_Lab_OPT_01.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXP_Lab_OPT_01.ForeColor = System.Drawing.Color.Silver
        Me.EXP_Lab_OPT_01.ImageSize = New System.Drawing.Size(28, 28)
        Me.EXP_Lab_OPT_01.Location = New System.Drawing.Point(7, 6)
        Me.EXP_Lab_OPT_01.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EXP_Lab_OPT_01.Name = "EXP_Lab_OPT_01"
        Me.EXP_Lab_OPT_01.Size = New System.Drawing.Size(470, 39)
        Me.EXP_Lab_OPT_01.TabIndex = 6
        Me.EXP_Lab_OPT_01.Text = "&WebView2_Top_Level_Control"
        Me.EXP_Lab_OPT_01.UseTransparentBackground = True
        '
        'L1
        '
        Me.L1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L1.AutoSize = False
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Silver
        Me.L1.IsContextMenuEnabled = False
        Me.L1.Location = New System.Drawing.Point(7, 291)
        Me.L1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(66, 25)
        Me.L1.TabIndex = 8
        Me.L1.Text = "Output:"
        '
        'Output_TXT
        '
        Me.Output_TXT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Output_TXT.AutoSize = False
        Me.Output_TXT.BackColor = System.Drawing.Color.Transparent
        Me.Output_TXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output_TXT.ForeColor = System.Drawing.Color.Silver
        Me.Output_TXT.Location = New System.Drawing.Point(81, 291)
        Me.Output_TXT.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Output_TXT.Name = "Output_TXT"
        Me.Output_TXT.Size = New System.Drawing.Size(396, 25)
        Me.Output_TXT.TabIndex = 7
        Me.Output_TXT.Text = "//"
        '
        'EXP_Lab_OPT_02
        '
        Me.EXP_Lab_OPT_02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EXP_Lab_OPT_02.Animated = True
        Me.EXP_Lab_OPT_02.AnimatedGIF = True
        Me.EXP_Lab_OPT_02.BackColor = System.Drawing.Color.Transparent
        Me.EXP_Lab_OPT_02.BorderRadius = 5
        Me.EXP_Lab_OPT_02.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_02.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_02.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.EXP_Lab_OPT_02.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.EXP_Lab_OPT_02.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EXP_Lab_OPT_02.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXP_Lab_OPT_02.ForeColor = System.Drawing.Color.Silver
        Me.EXP_Lab_OPT_02.ImageSize = New System.Drawing.Size(28, 28)
        Me.EXP_Lab_OPT_02.Location = New System.Drawing.Point(7, 51)
        Me.EXP_Lab_OPT_02.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EXP_Lab_OPT_02.Name = "EXP_Lab_OPT_02"
        Me.EXP_Lab_OPT_02.Size = New System.Drawing.Size(470, 39)
        Me.EXP_Lab_OPT_02.TabIndex = 9
        Me.EXP_Lab_OPT_02.Text = "WebView2_Fragment"
        Me.EXP_Lab_OPT_02.UseTransparentBackground = True
        '
        'EXP_Lab_OPT_03
        '
        Me.EXP_Lab_OPT_03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EXP_Lab_OPT_03.Animated = True
        Me.EXP_Lab_OPT_03.AnimatedGIF = True
        Me.EXP_Lab_OPT_03.BackColor = System.Drawing.Color.Transparent
        Me.EXP_Lab_OPT_03.BorderRadius = 5
        Me.EXP_Lab_OPT_03.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_03.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_03.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.EXP_Lab_OPT_03.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.EXP_Lab_OPT_03.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EXP_Lab_OPT_03.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXP_Lab_OPT_03.ForeColor = System.Drawing.Color.Silver
        Me.EXP_Lab_OPT_03.ImageSize = New System.Drawing.Size(28, 28)
        Me.EXP_Lab_OPT_03.Location = New System.Drawing.Point(7, 96)
        Me.EXP_Lab_OPT_03.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EXP_Lab_OPT_03.Name = "EXP_Lab_OPT_03"
        Me.EXP_Lab_OPT_03.Size = New System.Drawing.Size(470, 39)
        Me.EXP_Lab_OPT_03.TabIndex = 10
        Me.EXP_Lab_OPT_03.Text = "WebView2_Segments"
        Me.EXP_Lab_OPT_03.UseTransparentBackground = True
        '
        'EXP_Lab_OPT_04
        '
        Me.EXP_Lab_OPT_04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EXP_Lab_OPT_04.Animated = True
        Me.EXP_Lab_OPT_04.AnimatedGIF = True
        Me.EXP_Lab_OPT_04.BackColor = System.Drawing.Color.Transparent
        Me.EXP_Lab_OPT_04.BorderRadius = 5
        Me.EXP_Lab_OPT_04.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_04.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_04.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.EXP_Lab_OPT_04.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.EXP_Lab_OPT_04.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EXP_Lab_OPT_04.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXP_Lab_OPT_04.ForeColor = System.Drawing.Color.Silver
        Me.EXP_Lab_OPT_04.ImageSize = New System.Drawing.Size(28, 28)
        Me.EXP_Lab_OPT_04.Location = New System.Drawing.Point(7, 141)
        Me.EXP_Lab_OPT_04.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EXP_Lab_OPT_04.Name = "EXP_Lab_OPT_04"
        Me.EXP_Lab_OPT_04.Size = New System.Drawing.Size(470, 39)
        Me.EXP_Lab_OPT_04.TabIndex = 11
        Me.EXP_Lab_OPT_04.Text = "WebView2_User_Info"
        Me.EXP_Lab_OPT_04.UseTransparentBackground = True
        '
        'EXP_Lab_OPT_05
        '
        Me.EXP_Lab_OPT_05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EXP_Lab_OPT_05.Animated = True
        Me.EXP_Lab_OPT_05.AnimatedGIF = True
        Me.EXP_Lab_OPT_05.BackColor = System.Drawing.Color.Transparent
        Me.EXP_Lab_OPT_05.BorderRadius = 5
        Me.EXP_Lab_OPT_05.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_05.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_05.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.EXP_Lab_OPT_05.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.EXP_Lab_OPT_05.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EXP_Lab_OPT_05.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXP_Lab_OPT_05.ForeColor = System.Drawing.Color.Silver
        Me.EXP_Lab_OPT_05.ImageSize = New System.Drawing.Size(28, 28)
        Me.EXP_Lab_OPT_05.Location = New System.Drawing.Point(7, 186)
        Me.EXP_Lab_OPT_05.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EXP_Lab_OPT_05.Name = "EXP_Lab_OPT_05"
        Me.EXP_Lab_OPT_05.Size = New System.Drawing.Size(470, 39)
        Me.EXP_Lab_OPT_05.TabIndex = 12
        Me.EXP_Lab_OPT_05.Text = "WebView2_Location"
        Me.EXP_Lab_OPT_05.UseTransparentBackground = True
        '
        'EXP_Lab_OPT_06
        '
        Me.EXP_Lab_OPT_06.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EXP_Lab_OPT_06.Animated = True
        Me.EXP_Lab_OPT_06.AnimatedGIF = True
        Me.EXP_Lab_OPT_06.BackColor = System.Drawing.Color.Transparent
        Me.EXP_Lab_OPT_06.BorderRadius = 5
        Me.EXP_Lab_OPT_06.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_06.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.EXP_Lab_OPT_06.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.EXP_Lab_OPT_06.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.EXP_Lab_OPT_06.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.EXP_Lab_OPT_06.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EXP_Lab_OPT_06.ForeColor = System.Drawing.Color.Silver
        Me.EXP_Lab_OPT_06.ImageSize = New System.Drawing.Size(28, 28)
        Me.EXP_Lab_OPT_06.Location = New System.Drawing.Point(7, 231)
        Me.EXP_Lab_OPT_06.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.EXP_Lab_OPT_06.Name = "EXP_Lab_OPT_06"
        Me.EXP_Lab_OPT_06.Size = New System.Drawing.Size(470, 39)
        Me.EXP_Lab_OPT_06.TabIndex = 13
        Me.EXP_Lab_OPT_06.Text = "WebView2_Back_Color"
        Me.EXP_Lab_OPT_06.UseTransparentBackground = True
        '
        'Developer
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
        Me.Name = "Developer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.State = MetroSuite.MetroForm.FormState.Normal
        Me.Style = MetroSuite.Design.Style.Dark
        Me.Text = "Developer"
        Me.G2TC1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_OK As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents G2TC1 As Guna.UI2.WinForms.Guna2TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents EXP_Lab_OPT_01 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents L1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Output_TXT As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents EXP_Lab_OPT_02 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents EXP_Lab_OPT_03 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents EXP_Lab_OPT_04 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents EXP_Lab_OPT_05 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents EXP_Lab_OPT_06 As Guna.UI2.WinForms.Guna2Button
End Class
