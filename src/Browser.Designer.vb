<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Browser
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
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Browser))
        Me.WebView2 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Config = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Downloads = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebView2BoundsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebView2DeviceDpiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebView2GetHashCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Siteinfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktualisierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Sitecode = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Support = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Updater = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webview_Abourt = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Webview_Forward = New Guna.UI2.WinForms.Guna2Button()
        Me.Webview_Back = New Guna.UI2.WinForms.Guna2Button()
        Me.Webview_Reload = New Guna.UI2.WinForms.Guna2Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MB1 = New MetroSuite.MetroButton()
        Me.URL2 = New MetroSuite.MetroTextbox()
        Me.URL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Webview_Search = New Guna.UI2.WinForms.Guna2Button()
        Me.P1 = New System.Windows.Forms.Panel()
        CType(Me.WebView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.P1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebView2
        '
        Me.WebView2.AccessibleDescription = "WebView2"
        Me.WebView2.AccessibleName = "WebView2"
        Me.WebView2.AllowExternalDrop = True
        Me.WebView2.CreationProperties = Nothing
        Me.WebView2.DefaultBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.WebView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebView2.Location = New System.Drawing.Point(0, 69)
        Me.WebView2.Name = "WebView2"
        Me.WebView2.Size = New System.Drawing.Size(974, 642)
        Me.WebView2.TabIndex = 2
        Me.WebView2.ZoomFactor = 1R
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Webview_Exit})
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.Gray
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'Webview_Exit
        '
        Me.Webview_Exit.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Exit.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Exit.Image = My.Resources.Resources.IconGroup41878
        Me.Webview_Exit.Name = "Webview_Exit"
        Me.Webview_Exit.Size = New System.Drawing.Size(120, 22)
        Me.Webview_Exit.Text = "&Beenden"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Webview_Config, Me.Webview_Downloads, Me.DevToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.ForeColor = System.Drawing.Color.Gray
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.ExtrasToolStripMenuItem.Text = "&Extras"
        '
        'Webview_Config
        '
        Me.Webview_Config.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Config.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Config.Image = My.Resources.Resources.Google_Chromium
        Me.Webview_Config.Name = "Webview_Config"
        Me.Webview_Config.Size = New System.Drawing.Size(145, 22)
        Me.Webview_Config.Text = "&Einstellungen"
        '
        'Webview_Downloads
        '
        Me.Webview_Downloads.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Downloads.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Downloads.Image = My.Resources.Resources.Flat_Arrow_down
        Me.Webview_Downloads.Name = "Webview_Downloads"
        Me.Webview_Downloads.Size = New System.Drawing.Size(145, 22)
        Me.Webview_Downloads.Text = "&Downloads"
        '
        'DevToolStripMenuItem
        '
        Me.DevToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.DevToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebView2BoundsToolStripMenuItem, Me.WebView2DeviceDpiToolStripMenuItem, Me.WebView2GetHashCodeToolStripMenuItem})
        Me.DevToolStripMenuItem.ForeColor = System.Drawing.Color.Silver
        Me.DevToolStripMenuItem.Image = My.Resources.Resources.Google_Chromium
        Me.DevToolStripMenuItem.Name = "DevToolStripMenuItem"
        Me.DevToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DevToolStripMenuItem.Text = "[&Dev]"
        '
        'WebView2BoundsToolStripMenuItem
        '
        Me.WebView2BoundsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.WebView2BoundsToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.WebView2BoundsToolStripMenuItem.Image = My.Resources.Resources.Google_Chromium
        Me.WebView2BoundsToolStripMenuItem.Name = "WebView2BoundsToolStripMenuItem"
        Me.WebView2BoundsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.WebView2BoundsToolStripMenuItem.Text = "WebView2.Bounds"
        '
        'WebView2DeviceDpiToolStripMenuItem
        '
        Me.WebView2DeviceDpiToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.WebView2DeviceDpiToolStripMenuItem.ForeColor = System.Drawing.Color.Silver
        Me.WebView2DeviceDpiToolStripMenuItem.Image = My.Resources.Resources.Google_Chromium
        Me.WebView2DeviceDpiToolStripMenuItem.Name = "WebView2DeviceDpiToolStripMenuItem"
        Me.WebView2DeviceDpiToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.WebView2DeviceDpiToolStripMenuItem.Text = "WebView2.DeviceDpi"
        '
        'WebView2GetHashCodeToolStripMenuItem
        '
        Me.WebView2GetHashCodeToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.WebView2GetHashCodeToolStripMenuItem.ForeColor = System.Drawing.Color.Silver
        Me.WebView2GetHashCodeToolStripMenuItem.Image = My.Resources.Resources.Google_Chromium
        Me.WebView2GetHashCodeToolStripMenuItem.Name = "WebView2GetHashCodeToolStripMenuItem"
        Me.WebView2GetHashCodeToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.WebView2GetHashCodeToolStripMenuItem.Text = "WebView2.GetHashCode"
        '
        'SeiteToolStripMenuItem
        '
        Me.SeiteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Webview_Siteinfo, Me.AktualisierenToolStripMenuItem, Me.Webview_Sitecode})
        Me.SeiteToolStripMenuItem.ForeColor = System.Drawing.Color.Gray
        Me.SeiteToolStripMenuItem.Name = "SeiteToolStripMenuItem"
        Me.SeiteToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.SeiteToolStripMenuItem.Text = "&Seite"
        '
        'Webview_Siteinfo
        '
        Me.Webview_Siteinfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Siteinfo.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Siteinfo.Image = My.Resources.Resources.Google_Chromium
        Me.Webview_Siteinfo.Name = "Webview_Siteinfo"
        Me.Webview_Siteinfo.Size = New System.Drawing.Size(182, 22)
        Me.Webview_Siteinfo.Text = "&Seiteninformationen"
        '
        'AktualisierenToolStripMenuItem
        '
        Me.AktualisierenToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.AktualisierenToolStripMenuItem.ForeColor = System.Drawing.Color.Silver
        Me.AktualisierenToolStripMenuItem.Name = "AktualisierenToolStripMenuItem"
        Me.AktualisierenToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.AktualisierenToolStripMenuItem.Text = "&Aktualisieren"
        '
        'Webview_Sitecode
        '
        Me.Webview_Sitecode.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Sitecode.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Sitecode.Image = My.Resources.Resources.Utilities_icon
        Me.Webview_Sitecode.Name = "Webview_Sitecode"
        Me.Webview_Sitecode.Size = New System.Drawing.Size(182, 22)
        Me.Webview_Sitecode.Text = "&Quellcode"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Webview_Support, Me.Webview_Updater, Me.Webview_About})
        Me.HilfeToolStripMenuItem.ForeColor = System.Drawing.Color.Gray
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'Webview_Support
        '
        Me.Webview_Support.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Support.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Support.Image = My.Resources.Resources.TASKL
        Me.Webview_Support.Name = "Webview_Support"
        Me.Webview_Support.Size = New System.Drawing.Size(116, 22)
        Me.Webview_Support.Text = "&Support"
        '
        'Webview_Updater
        '
        Me.Webview_Updater.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Updater.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Updater.Image = My.Resources.Resources.Google_Chromium
        Me.Webview_Updater.Name = "Webview_Updater"
        Me.Webview_Updater.Size = New System.Drawing.Size(116, 22)
        Me.Webview_Updater.Text = "&Update"
        '
        'Webview_About
        '
        Me.Webview_About.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_About.ForeColor = System.Drawing.Color.Silver
        Me.Webview_About.Image = My.Resources.Resources.Help
        Me.Webview_About.Name = "Webview_About"
        Me.Webview_About.Size = New System.Drawing.Size(116, 22)
        Me.Webview_About.Text = "&Über"
        '
        'Webview_Abourt
        '
        Me.Webview_Abourt.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Webview_Abourt.ForeColor = System.Drawing.Color.Silver
        Me.Webview_Abourt.Name = "Webview_Abourt"
        Me.Webview_Abourt.Size = New System.Drawing.Size(180, 22)
        Me.Webview_Abourt.Text = "&Über ..."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.Darkmode
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.SeiteToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(974, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Webview_Forward
        '
        Me.Webview_Forward.Animated = True
        Me.Webview_Forward.AnimatedGIF = True
        Me.Webview_Forward.AutoRoundedCorners = True
        Me.Webview_Forward.BackColor = System.Drawing.Color.Transparent
        Me.Webview_Forward.BorderRadius = 16
        Me.Webview_Forward.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Forward.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Forward.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Webview_Forward.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Webview_Forward.FillColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Webview_Forward.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Webview_Forward.ForeColor = System.Drawing.Color.White
        Me.Webview_Forward.Image = My.Resources.Resources.forward_circle_sharp_icon
        Me.Webview_Forward.ImageSize = New System.Drawing.Size(25, 25)
        Me.Webview_Forward.Location = New System.Drawing.Point(42, 5)
        Me.Webview_Forward.Name = "Webview_Forward"
        Me.Webview_Forward.PressedDepth = 50
        Me.Webview_Forward.ShadowDecoration.BorderRadius = 10
        Me.Webview_Forward.ShadowDecoration.Depth = 35
        Me.Webview_Forward.ShadowDecoration.Enabled = True
        Me.Webview_Forward.Size = New System.Drawing.Size(34, 35)
        Me.Webview_Forward.TabIndex = 0
        Me.Webview_Forward.UseTransparentBackground = True
        '
        'Webview_Back
        '
        Me.Webview_Back.Animated = True
        Me.Webview_Back.AnimatedGIF = True
        Me.Webview_Back.AutoRoundedCorners = True
        Me.Webview_Back.BackColor = System.Drawing.Color.Transparent
        Me.Webview_Back.BorderRadius = 16
        Me.Webview_Back.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Back.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Back.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Webview_Back.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Webview_Back.FillColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Webview_Back.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Webview_Back.ForeColor = System.Drawing.Color.White
        Me.Webview_Back.Image = My.Resources.Resources.back_circle_sharp_icon
        Me.Webview_Back.ImageSize = New System.Drawing.Size(25, 25)
        Me.Webview_Back.Location = New System.Drawing.Point(5, 5)
        Me.Webview_Back.Name = "Webview_Back"
        Me.Webview_Back.PressedDepth = 50
        Me.Webview_Back.ShadowDecoration.BorderRadius = 10
        Me.Webview_Back.ShadowDecoration.Depth = 35
        Me.Webview_Back.ShadowDecoration.Enabled = True
        Me.Webview_Back.Size = New System.Drawing.Size(34, 35)
        Me.Webview_Back.TabIndex = 1
        Me.Webview_Back.UseTransparentBackground = True
        '
        'Webview_Reload
        '
        Me.Webview_Reload.Animated = True
        Me.Webview_Reload.AnimatedGIF = True
        Me.Webview_Reload.BackColor = System.Drawing.Color.Transparent
        Me.Webview_Reload.BorderRadius = 8
        Me.Webview_Reload.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Reload.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Reload.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Webview_Reload.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Webview_Reload.FillColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Webview_Reload.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Webview_Reload.ForeColor = System.Drawing.Color.White
        Me.Webview_Reload.Image = My.Resources.Resources.reload_circle_sharp_icon
        Me.Webview_Reload.ImageSize = New System.Drawing.Size(25, 25)
        Me.Webview_Reload.Location = New System.Drawing.Point(79, 6)
        Me.Webview_Reload.Name = "Webview_Reload"
        Me.Webview_Reload.PressedDepth = 50
        Me.Webview_Reload.ShadowDecoration.BorderRadius = 10
        Me.Webview_Reload.ShadowDecoration.Depth = 35
        Me.Webview_Reload.ShadowDecoration.Enabled = True
        Me.Webview_Reload.Size = New System.Drawing.Size(32, 35)
        Me.Webview_Reload.TabIndex = 2
        Me.Webview_Reload.UseTransparentBackground = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.MB1)
        Me.Panel2.Controls.Add(Me.URL2)
        Me.Panel2.Location = New System.Drawing.Point(117, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(851, 34)
        Me.Panel2.TabIndex = 5
        '
        'MB1
        '
        Me.MB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MB1.AutoStyle = False
        Me.MB1.BackColor = System.Drawing.Color.Transparent
        Me.MB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MB1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MB1.DefaultColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MB1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MB1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MB1.ForeColor = System.Drawing.Color.DimGray
        Me.MB1.HoverColor = System.Drawing.SystemColors.ActiveCaption
        Me.MB1.IsRound = True
        Me.MB1.Location = New System.Drawing.Point(799, 3)
        Me.MB1.Name = "MB1"
        Me.MB1.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MB1.RoundingArc = 23
        Me.MB1.Size = New System.Drawing.Size(49, 28)
        Me.MB1.Style = MetroSuite.Design.Style.Custom
        Me.MB1.TabIndex = 1
        Me.MB1.Text = "Suche"
        '
        'URL2
        '
        Me.URL2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.URL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.URL2.BanIllegalChars = True
        Me.URL2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.URL2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.URL2.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.URL2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.URL2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.URL2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.URL2.HideSelection = False
        Me.URL2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.URL2.Location = New System.Drawing.Point(3, 3)
        Me.URL2.Name = "URL2"
        Me.URL2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.URL2.Size = New System.Drawing.Size(790, 28)
        Me.URL2.Style = MetroSuite.Design.Style.Dark
        Me.URL2.TabIndex = 0
        Me.URL2.Text = "url://"
        Me.URL2.Watermark = "url://"
        '
        'URL
        '
        Me.URL.Animated = True
        Me.URL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.URL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.URL.AutoRoundedCorners = True
        Me.URL.BackColor = System.Drawing.Color.Transparent
        Me.URL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.URL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.URL.BorderRadius = 16
        Me.URL.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.URL.BorderThickness = 2
        Me.URL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.URL.DefaultText = ""
        Me.URL.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.URL.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.URL.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.URL.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.URL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.URL.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.URL.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.URL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.URL.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.URL.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.URL.Location = New System.Drawing.Point(0, 0)
        Me.URL.Name = "URL"
        Me.URL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.URL.PlaceholderForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.URL.PlaceholderText = "url://"
        Me.URL.SelectedText = ""
        Me.URL.Size = New System.Drawing.Size(851, 34)
        Me.URL.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        Me.URL.TabIndex = 6
        '
        'Webview_Search
        '
        Me.Webview_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Webview_Search.Animated = True
        Me.Webview_Search.AnimatedGIF = True
        Me.Webview_Search.BackColor = System.Drawing.Color.Transparent
        Me.Webview_Search.BorderRadius = 5
        Me.Webview_Search.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Search.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Webview_Search.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Webview_Search.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Webview_Search.FillColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Webview_Search.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Webview_Search.ForeColor = System.Drawing.Color.White
        Me.Webview_Search.Image = My.Resources.Resources.send_icon
        Me.Webview_Search.Location = New System.Drawing.Point(816, -1)
        Me.Webview_Search.Name = "Webview_Search"
        Me.Webview_Search.Size = New System.Drawing.Size(36, 36)
        Me.Webview_Search.TabIndex = 7
        Me.Webview_Search.UseTransparentBackground = True
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.DimGray
        Me.P1.BackgroundImage = My.Resources.Resources.Darkmode
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1.Controls.Add(Me.Panel2)
        Me.P1.Controls.Add(Me.Webview_Reload)
        Me.P1.Controls.Add(Me.Webview_Back)
        Me.P1.Controls.Add(Me.Webview_Forward)
        Me.P1.Dock = System.Windows.Forms.DockStyle.Top
        Me.P1.Location = New System.Drawing.Point(0, 24)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(974, 45)
        Me.P1.TabIndex = 1
        '
        'Browser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(974, 711)
        Me.Controls.Add(Me.WebView2)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Browser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "xBrowser"
        CType(Me.WebView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.P1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SeiteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Webview_Abourt As ToolStripMenuItem
    Friend WithEvents Webview_Sitecode As ToolStripMenuItem
    Friend WithEvents Webview_Exit As ToolStripMenuItem
    Friend WithEvents Webview_Downloads As ToolStripMenuItem
    Friend WithEvents Webview_Siteinfo As ToolStripMenuItem
    Friend WithEvents Webview_Config As ToolStripMenuItem
    Public WithEvents WebView2 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents Webview_About As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Webview_Forward As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Webview_Back As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Webview_Reload As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents URL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Webview_Search As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents P1 As Panel
    Friend WithEvents Webview_Support As ToolStripMenuItem
    Friend WithEvents Webview_Updater As ToolStripMenuItem
    Friend WithEvents URL2 As MetroSuite.MetroTextbox
    Friend WithEvents MB1 As MetroSuite.MetroButton
    Friend WithEvents DevToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebView2BoundsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AktualisierenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebView2DeviceDpiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebView2GetHashCodeToolStripMenuItem As ToolStripMenuItem
End Class
