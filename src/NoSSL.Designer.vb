<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NoSSL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NoSSL))
        Me.Button_Next = New Guna.UI2.WinForms.Guna2Button()
        Me.Button_Back = New Guna.UI2.WinForms.Guna2Button()
        Me.Browser_Logo = New System.Windows.Forms.PictureBox()
        Me.Label_Status = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Warning_Panel = New MetroSuite.MetroButton()
        CType(Me.Browser_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Next
        '
        Me.Button_Next.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Next.Animated = True
        Me.Button_Next.AnimatedGIF = True
        Me.Button_Next.BackColor = System.Drawing.Color.Transparent
        Me.Button_Next.BorderRadius = 5
        Me.Button_Next.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Button_Next.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Button_Next.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button_Next.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Button_Next.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Button_Next.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_Next.ForeColor = System.Drawing.Color.Silver
        Me.Button_Next.ImageSize = New System.Drawing.Size(28, 28)
        Me.Button_Next.Location = New System.Drawing.Point(278, 260)
        Me.Button_Next.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button_Next.Name = "Button_Next"
        Me.Button_Next.Size = New System.Drawing.Size(140, 39)
        Me.Button_Next.TabIndex = 11
        Me.Button_Next.Text = "Ich kenne das Risiko"
        Me.Button_Next.UseTransparentBackground = True
        '
        'Button_Back
        '
        Me.Button_Back.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button_Back.Animated = True
        Me.Button_Back.AnimatedGIF = True
        Me.Button_Back.BackColor = System.Drawing.Color.Transparent
        Me.Button_Back.BorderRadius = 5
        Me.Button_Back.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Button_Back.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Button_Back.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button_Back.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Button_Back.FillColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Button_Back.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button_Back.ForeColor = System.Drawing.Color.Silver
        Me.Button_Back.ImageSize = New System.Drawing.Size(28, 28)
        Me.Button_Back.Location = New System.Drawing.Point(185, 260)
        Me.Button_Back.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button_Back.Name = "Button_Back"
        Me.Button_Back.Size = New System.Drawing.Size(85, 39)
        Me.Button_Back.TabIndex = 12
        Me.Button_Back.Text = "Zurück"
        Me.Button_Back.UseTransparentBackground = True
        '
        'Browser_Logo
        '
        Me.Browser_Logo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Browser_Logo.Image = My.Resources.Resources.PNG785
        Me.Browser_Logo.Location = New System.Drawing.Point(13, 12)
        Me.Browser_Logo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Browser_Logo.Name = "Browser_Logo"
        Me.Browser_Logo.Size = New System.Drawing.Size(578, 100)
        Me.Browser_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Browser_Logo.TabIndex = 13
        Me.Browser_Logo.TabStop = False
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
        Me.Label_Status.TabIndex = 14
        Me.Label_Status.Text = "Warnung:"
        Me.Label_Status.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Warning_Panel
        '
        Me.Warning_Panel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Warning_Panel.AutoStyle = False
        Me.Warning_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Warning_Panel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Warning_Panel.BorderColor = System.Drawing.Color.Transparent
        Me.Warning_Panel.DefaultColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Warning_Panel.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Warning_Panel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Warning_Panel.ForeColor = System.Drawing.Color.DimGray
        Me.Warning_Panel.HoverColor = System.Drawing.SystemColors.ActiveCaption
        Me.Warning_Panel.IsRound = True
        Me.Warning_Panel.Location = New System.Drawing.Point(13, 135)
        Me.Warning_Panel.Name = "Warning_Panel"
        Me.Warning_Panel.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Warning_Panel.RoundingArc = 23
        Me.Warning_Panel.Size = New System.Drawing.Size(578, 90)
        Me.Warning_Panel.Style = MetroSuite.Design.Style.Custom
        Me.Warning_Panel.TabIndex = 15
        Me.Warning_Panel.Text = "Suche"
        '
        'NoSSL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 311)
        Me.Controls.Add(Me.Warning_Panel)
        Me.Controls.Add(Me.Label_Status)
        Me.Controls.Add(Me.Browser_Logo)
        Me.Controls.Add(Me.Button_Back)
        Me.Controls.Add(Me.Button_Next)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NoSSL"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warning"
        CType(Me.Browser_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button_Next As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Button_Back As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Browser_Logo As PictureBox
    Friend WithEvents Label_Status As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Warning_Panel As MetroSuite.MetroButton
End Class
