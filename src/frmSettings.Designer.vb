<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
    Inherits System.Windows.Forms.Form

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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboColor = New System.Windows.Forms.ComboBox()
        Me.cboLanguage = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboWindowLocation = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboFormatting = New System.Windows.Forms.ComboBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboEncoding = New System.Windows.Forms.ComboBox()
        Me.sliderOpacity = New System.Windows.Forms.TrackBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.groupInterface = New System.Windows.Forms.GroupBox()
        Me.groupText = New System.Windows.Forms.GroupBox()
        Me.lblCodeFolding = New System.Windows.Forms.Label()
        Me.cboCodeFolding = New System.Windows.Forms.ComboBox()
        Me.groupApplication = New System.Windows.Forms.GroupBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        CType(Me.sliderOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupInterface.SuspendLayout()
        Me.groupText.SuspendLayout()
        Me.groupApplication.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "window colour"
        '
        'cboColor
        '
        Me.cboColor.BackColor = System.Drawing.Color.White
        Me.cboColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboColor.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboColor.FormattingEnabled = True
        Me.cboColor.Items.AddRange(New Object() {"Sky Blue", "Carbon", "Green", "Pink", "Purple", "Red", "Black"})
        Me.cboColor.Location = New System.Drawing.Point(233, 20)
        Me.cboColor.Name = "cboColor"
        Me.cboColor.Size = New System.Drawing.Size(175, 23)
        Me.cboColor.TabIndex = 2
        '
        'cboLanguage
        '
        Me.cboLanguage.BackColor = System.Drawing.Color.White
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboLanguage.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Items.AddRange(New Object() {"English"})
        Me.cboLanguage.Location = New System.Drawing.Point(233, 20)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(175, 23)
        Me.cboLanguage.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 20)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "language"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "window location"
        '
        'cboWindowLocation
        '
        Me.cboWindowLocation.BackColor = System.Drawing.Color.White
        Me.cboWindowLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWindowLocation.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboWindowLocation.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboWindowLocation.FormattingEnabled = True
        Me.cboWindowLocation.Items.AddRange(New Object() {"Always on top", "Windows Default"})
        Me.cboWindowLocation.Location = New System.Drawing.Point(233, 49)
        Me.cboWindowLocation.Name = "cboWindowLocation"
        Me.cboWindowLocation.Size = New System.Drawing.Size(175, 23)
        Me.cboWindowLocation.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 20)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "text formatting"
        '
        'cboFormatting
        '
        Me.cboFormatting.BackColor = System.Drawing.Color.White
        Me.cboFormatting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFormatting.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboFormatting.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFormatting.FormattingEnabled = True
        Me.cboFormatting.Items.AddRange(New Object() {"Word Wrap", "Default"})
        Me.cboFormatting.Location = New System.Drawing.Point(233, 20)
        Me.cboFormatting.Name = "cboFormatting"
        Me.cboFormatting.Size = New System.Drawing.Size(175, 23)
        Me.cboFormatting.TabIndex = 11
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(468, 353)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 26)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = "Save Settings"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 20)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "file encoding"
        '
        'cboEncoding
        '
        Me.cboEncoding.BackColor = System.Drawing.Color.White
        Me.cboEncoding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEncoding.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboEncoding.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEncoding.FormattingEnabled = True
        Me.cboEncoding.Items.AddRange(New Object() {"Default", "Unicode", "UTF-8", "ASCII"})
        Me.cboEncoding.Location = New System.Drawing.Point(233, 49)
        Me.cboEncoding.Name = "cboEncoding"
        Me.cboEncoding.Size = New System.Drawing.Size(175, 23)
        Me.cboEncoding.TabIndex = 23
        '
        'sliderOpacity
        '
        Me.sliderOpacity.Location = New System.Drawing.Point(233, 78)
        Me.sliderOpacity.Name = "sliderOpacity"
        Me.sliderOpacity.Size = New System.Drawing.Size(175, 45)
        Me.sliderOpacity.TabIndex = 28
        Me.sliderOpacity.Value = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 20)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "window opacity"
        '
        'groupInterface
        '
        Me.groupInterface.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupInterface.Controls.Add(Me.cboColor)
        Me.groupInterface.Controls.Add(Me.Label7)
        Me.groupInterface.Controls.Add(Me.Label1)
        Me.groupInterface.Controls.Add(Me.Label3)
        Me.groupInterface.Controls.Add(Me.cboWindowLocation)
        Me.groupInterface.Controls.Add(Me.sliderOpacity)
        Me.groupInterface.Location = New System.Drawing.Point(12, 5)
        Me.groupInterface.Name = "groupInterface"
        Me.groupInterface.Size = New System.Drawing.Size(568, 128)
        Me.groupInterface.TabIndex = 30
        Me.groupInterface.TabStop = False
        Me.groupInterface.Text = "User Interface"
        '
        'groupText
        '
        Me.groupText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupText.Controls.Add(Me.lblCodeFolding)
        Me.groupText.Controls.Add(Me.cboCodeFolding)
        Me.groupText.Controls.Add(Me.Label2)
        Me.groupText.Controls.Add(Me.cboFormatting)
        Me.groupText.Location = New System.Drawing.Point(12, 139)
        Me.groupText.Name = "groupText"
        Me.groupText.Size = New System.Drawing.Size(568, 83)
        Me.groupText.TabIndex = 31
        Me.groupText.TabStop = False
        Me.groupText.Text = "Text Editing"
        '
        'lblCodeFolding
        '
        Me.lblCodeFolding.AutoSize = True
        Me.lblCodeFolding.BackColor = System.Drawing.Color.Transparent
        Me.lblCodeFolding.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodeFolding.ForeColor = System.Drawing.Color.Black
        Me.lblCodeFolding.Location = New System.Drawing.Point(6, 47)
        Me.lblCodeFolding.Name = "lblCodeFolding"
        Me.lblCodeFolding.Size = New System.Drawing.Size(94, 20)
        Me.lblCodeFolding.TabIndex = 24
        Me.lblCodeFolding.Text = "code folding"
        '
        'cboCodeFolding
        '
        Me.cboCodeFolding.BackColor = System.Drawing.Color.White
        Me.cboCodeFolding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCodeFolding.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboCodeFolding.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCodeFolding.FormattingEnabled = True
        Me.cboCodeFolding.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cboCodeFolding.Location = New System.Drawing.Point(233, 48)
        Me.cboCodeFolding.Name = "cboCodeFolding"
        Me.cboCodeFolding.Size = New System.Drawing.Size(175, 23)
        Me.cboCodeFolding.TabIndex = 23
        '
        'groupApplication
        '
        Me.groupApplication.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupApplication.Controls.Add(Me.Label5)
        Me.groupApplication.Controls.Add(Me.cboLanguage)
        Me.groupApplication.Controls.Add(Me.Label6)
        Me.groupApplication.Controls.Add(Me.cboEncoding)
        Me.groupApplication.Location = New System.Drawing.Point(12, 228)
        Me.groupApplication.Name = "groupApplication"
        Me.groupApplication.Size = New System.Drawing.Size(568, 83)
        Me.groupApplication.TabIndex = 32
        Me.groupApplication.TabStop = False
        Me.groupApplication.Text = "Application"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(19, 353)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(187, 15)
        Me.lblVersion.TabIndex = 25
        Me.lblVersion.Text = "You're using MetroTextual version"
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(592, 400)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.groupApplication)
        Me.Controls.Add(Me.groupText)
        Me.Controls.Add(Me.groupInterface)
        Me.Controls.Add(Me.lblVersion)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        CType(Me.sliderOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupInterface.ResumeLayout(False)
        Me.groupInterface.PerformLayout()
        Me.groupText.ResumeLayout(False)
        Me.groupText.PerformLayout()
        Me.groupApplication.ResumeLayout(False)
        Me.groupApplication.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboColor As System.Windows.Forms.ComboBox
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboWindowLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboFormatting As System.Windows.Forms.ComboBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboEncoding As System.Windows.Forms.ComboBox
    Friend WithEvents sliderOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents groupInterface As System.Windows.Forms.GroupBox
    Friend WithEvents groupText As System.Windows.Forms.GroupBox
    Friend WithEvents groupApplication As System.Windows.Forms.GroupBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCodeFolding As System.Windows.Forms.Label
    Friend WithEvents cboCodeFolding As System.Windows.Forms.ComboBox

End Class
