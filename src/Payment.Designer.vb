<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Payment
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Payment))
        Me.Contactless_Payment_Logo = New System.Windows.Forms.PictureBox()
        Me.T1 = New System.Windows.Forms.Timer(Me.components)
        Me.T2 = New System.Windows.Forms.Timer(Me.components)
        Me.L1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Pay_Exit = New Guna.UI2.WinForms.Guna2Button()
        CType(Me.Contactless_Payment_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Contactless_Payment_Logo
        '
        Me.Contactless_Payment_Logo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Contactless_Payment_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Contactless_Payment_Logo.Image = My.Resources.Resources.contactless_payment_circle_icon
        Me.Contactless_Payment_Logo.Location = New System.Drawing.Point(14, 14)
        Me.Contactless_Payment_Logo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Contactless_Payment_Logo.Name = "Contactless_Payment_Logo"
        Me.Contactless_Payment_Logo.Size = New System.Drawing.Size(584, 336)
        Me.Contactless_Payment_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Contactless_Payment_Logo.TabIndex = 0
        Me.Contactless_Payment_Logo.TabStop = False
        '
        'T1
        '
        Me.T1.Interval = 2048
        '
        'T2
        '
        Me.T2.Interval = 2048
        '
        'L1
        '
        Me.L1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L1.AutoSize = False
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Silver
        Me.L1.IsContextMenuEnabled = False
        Me.L1.Location = New System.Drawing.Point(14, 260)
        Me.L1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(584, 30)
        Me.L1.TabIndex = 7
        Me.L1.Text = "Payment ..."
        Me.L1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pay_Exit
        '
        Me.Pay_Exit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Pay_Exit.Animated = True
        Me.Pay_Exit.AnimatedGIF = True
        Me.Pay_Exit.BackColor = System.Drawing.Color.Transparent
        Me.Pay_Exit.BorderRadius = 8
        Me.Pay_Exit.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Pay_Exit.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Pay_Exit.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Pay_Exit.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Pay_Exit.FillColor = System.Drawing.Color.Red
        Me.Pay_Exit.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Pay_Exit.ForeColor = System.Drawing.Color.White
        Me.Pay_Exit.ImageSize = New System.Drawing.Size(25, 25)
        Me.Pay_Exit.Location = New System.Drawing.Point(247, 303)
        Me.Pay_Exit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Pay_Exit.Name = "Pay_Exit"
        Me.Pay_Exit.PressedDepth = 50
        Me.Pay_Exit.ShadowDecoration.BorderRadius = 10
        Me.Pay_Exit.ShadowDecoration.Depth = 35
        Me.Pay_Exit.ShadowDecoration.Enabled = True
        Me.Pay_Exit.Size = New System.Drawing.Size(117, 40)
        Me.Pay_Exit.TabIndex = 8
        Me.Pay_Exit.Text = "Abbrechen"
        Me.Pay_Exit.UseTransparentBackground = True
        '
        'Payment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Darkmode
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(612, 363)
        Me.Controls.Add(Me.Pay_Exit)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.Contactless_Payment_Logo)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Payment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.State = MetroSuite.MetroForm.FormState.Normal
        Me.Style = MetroSuite.Design.Style.Dark
        CType(Me.Contactless_Payment_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Contactless_Payment_Logo As PictureBox
    Friend WithEvents T1 As Timer
    Friend WithEvents T2 As Timer
    Friend WithEvents L1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Pay_Exit As Guna.UI2.WinForms.Guna2Button
End Class
