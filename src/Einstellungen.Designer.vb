<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Einstellungen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Einstellungen))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CB3 = New System.Windows.Forms.CheckBox()
        Me.CB2 = New System.Windows.Forms.CheckBox()
        Me.CB1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CB4 = New System.Windows.Forms.ComboBox()
        Me.App_OEM = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Guna2Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 116)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(419, 35)
        Me.Panel1.TabIndex = 7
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(419, 116)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CB3)
        Me.TabPage1.Controls.Add(Me.CB2)
        Me.TabPage1.Controls.Add(Me.CB1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(411, 90)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Xbrowser"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CB3
        '
        Me.CB3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB3.AutoEllipsis = True
        Me.CB3.Location = New System.Drawing.Point(8, 52)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(395, 17)
        Me.CB3.TabIndex = 4
        Me.CB3.Text = "Webseiten Optimieren"
        Me.CB3.UseVisualStyleBackColor = True
        '
        'CB2
        '
        Me.CB2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB2.AutoEllipsis = True
        Me.CB2.Location = New System.Drawing.Point(8, 29)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(395, 17)
        Me.CB2.TabIndex = 3
        Me.CB2.Text = "HTML5 - Zulassen"
        Me.CB2.UseVisualStyleBackColor = True
        '
        'CB1
        '
        Me.CB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB1.AutoEllipsis = True
        Me.CB1.Location = New System.Drawing.Point(8, 6)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(395, 17)
        Me.CB1.TabIndex = 2
        Me.CB1.Text = "Java - Zulassen"
        Me.CB1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CB4)
        Me.TabPage2.Controls.Add(Me.App_OEM)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(411, 90)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "User-Agent"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CB4
        '
        Me.CB4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CB4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CB4.FormattingEnabled = True
        Me.CB4.Items.AddRange(New Object() {"Edge-(Desktop)", "Mozilla-(Mobile)", "Mozilla-(Desktop)"})
        Me.CB4.Location = New System.Drawing.Point(50, 4)
        Me.CB4.Name = "CB4"
        Me.CB4.Size = New System.Drawing.Size(358, 21)
        Me.CB4.TabIndex = 8
        '
        'App_OEM
        '
        Me.App_OEM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_OEM.AutoSize = False
        Me.App_OEM.BackColor = System.Drawing.Color.Transparent
        Me.App_OEM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_OEM.Location = New System.Drawing.Point(8, 6)
        Me.App_OEM.Name = "App_OEM"
        Me.App_OEM.Size = New System.Drawing.Size(395, 15)
        Me.App_OEM.TabIndex = 7
        Me.App_OEM.Text = "Agend:"
        Me.App_OEM.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Einstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(419, 151)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Einstellungen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Guna2Button1 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents CB2 As CheckBox
    Friend WithEvents CB1 As CheckBox
    Friend WithEvents CB3 As CheckBox
    Friend WithEvents App_OEM As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents CB4 As ComboBox
End Class
