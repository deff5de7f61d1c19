<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmPropertiesA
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
        Me.button2 = New System.Windows.Forms.Button
        Me.button1 = New System.Windows.Forms.Button
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cbDateStampS = New System.Windows.Forms.ComboBox
        Me.rbAddSuffixD = New System.Windows.Forms.RadioButton
        Me.rbAddSuffixT = New System.Windows.Forms.RadioButton
        Me.tbSurfix = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cbDateStampP = New System.Windows.Forms.ComboBox
        Me.rbAddPrefixD = New System.Windows.Forms.RadioButton
        Me.rbAddPrefixT = New System.Windows.Forms.RadioButton
        Me.tbPrefix = New System.Windows.Forms.TextBox
        Me.tbInitialValue = New System.Windows.Forms.MaskedTextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbFixdata = New System.Windows.Forms.Label
        Me.cbxAlign = New System.Windows.Forms.ComboBox
        Me.tbFixDataLength = New System.Windows.Forms.TextBox
        Me.cbAddSurfix = New System.Windows.Forms.CheckBox
        Me.cbAddPrefix = New System.Windows.Forms.CheckBox
        Me.cbInitValue = New System.Windows.Forms.CheckBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.groupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'button2
        '
        Me.button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.button2.Location = New System.Drawing.Point(257, 478)
        Me.button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(149, 41)
        Me.button2.TabIndex = 16
        Me.button2.Text = "Cancel"
        Me.button2.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.button1.Location = New System.Drawing.Point(33, 478)
        Me.button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(152, 41)
        Me.button1.TabIndex = 15
        Me.button1.Text = "OK"
        Me.button1.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.groupBox1.Controls.Add(Me.GroupBox4)
        Me.groupBox1.Controls.Add(Me.GroupBox3)
        Me.groupBox1.Controls.Add(Me.tbInitialValue)
        Me.groupBox1.Controls.Add(Me.TextBox1)
        Me.groupBox1.Controls.Add(Me.Label4)
        Me.groupBox1.Controls.Add(Me.lbFixdata)
        Me.groupBox1.Controls.Add(Me.cbxAlign)
        Me.groupBox1.Controls.Add(Me.tbFixDataLength)
        Me.groupBox1.Controls.Add(Me.cbAddSurfix)
        Me.groupBox1.Controls.Add(Me.cbAddPrefix)
        Me.groupBox1.Controls.Add(Me.cbInitValue)
        Me.groupBox1.Location = New System.Drawing.Point(35, 110)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.groupBox1.Size = New System.Drawing.Size(371, 355)
        Me.groupBox1.TabIndex = 14
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Field Data"
        '
        'GroupBox4
        '
        Me.GroupBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox4.Controls.Add(Me.cbDateStampS)
        Me.GroupBox4.Controls.Add(Me.rbAddSuffixD)
        Me.GroupBox4.Controls.Add(Me.rbAddSuffixT)
        Me.GroupBox4.Controls.Add(Me.tbSurfix)
        Me.GroupBox4.Location = New System.Drawing.Point(51, 255)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(296, 85)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Add suffix code"
        '
        'cbDateStampS
        '
        Me.cbDateStampS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDateStampS.FormattingEnabled = True
        Me.cbDateStampS.Items.AddRange(New Object() {"yyyymmdd", "mmddyyyy", "ddmmyyyy"})
        Me.cbDateStampS.Location = New System.Drawing.Point(145, 52)
        Me.cbDateStampS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbDateStampS.Name = "cbDateStampS"
        Me.cbDateStampS.Size = New System.Drawing.Size(143, 23)
        Me.cbDateStampS.TabIndex = 8
        Me.cbDateStampS.Visible = False
        '
        'rbAddSuffixD
        '
        Me.rbAddSuffixD.Location = New System.Drawing.Point(8, 52)
        Me.rbAddSuffixD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbAddSuffixD.Name = "rbAddSuffixD"
        Me.rbAddSuffixD.Size = New System.Drawing.Size(107, 24)
        Me.rbAddSuffixD.TabIndex = 7
        Me.rbAddSuffixD.Text = "Date Stamp:"
        Me.rbAddSuffixD.UseVisualStyleBackColor = True
        Me.rbAddSuffixD.Visible = False
        '
        'rbAddSuffixT
        '
        Me.rbAddSuffixT.Checked = True
        Me.rbAddSuffixT.Location = New System.Drawing.Point(8, 21)
        Me.rbAddSuffixT.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbAddSuffixT.Name = "rbAddSuffixT"
        Me.rbAddSuffixT.Size = New System.Drawing.Size(107, 24)
        Me.rbAddSuffixT.TabIndex = 6
        Me.rbAddSuffixT.TabStop = True
        Me.rbAddSuffixT.Text = "Text Code:"
        Me.rbAddSuffixT.UseVisualStyleBackColor = True
        Me.rbAddSuffixT.Visible = False
        '
        'tbSurfix
        '
        Me.tbSurfix.Location = New System.Drawing.Point(199, 20)
        Me.tbSurfix.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbSurfix.MaxLength = 10
        Me.tbSurfix.Name = "tbSurfix"
        Me.tbSurfix.Size = New System.Drawing.Size(87, 25)
        Me.tbSurfix.TabIndex = 6
        Me.tbSurfix.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox3.Controls.Add(Me.cbDateStampP)
        Me.GroupBox3.Controls.Add(Me.rbAddPrefixD)
        Me.GroupBox3.Controls.Add(Me.rbAddPrefixT)
        Me.GroupBox3.Controls.Add(Me.tbPrefix)
        Me.GroupBox3.Location = New System.Drawing.Point(51, 156)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(299, 85)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Add prefix code"
        '
        'cbDateStampP
        '
        Me.cbDateStampP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDateStampP.FormattingEnabled = True
        Me.cbDateStampP.Items.AddRange(New Object() {"yyyymmdd", "mmddyyyy", "ddmmyyyy"})
        Me.cbDateStampP.Location = New System.Drawing.Point(145, 51)
        Me.cbDateStampP.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbDateStampP.Name = "cbDateStampP"
        Me.cbDateStampP.Size = New System.Drawing.Size(143, 23)
        Me.cbDateStampP.TabIndex = 8
        Me.cbDateStampP.Visible = False
        '
        'rbAddPrefixD
        '
        Me.rbAddPrefixD.Location = New System.Drawing.Point(8, 51)
        Me.rbAddPrefixD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbAddPrefixD.Name = "rbAddPrefixD"
        Me.rbAddPrefixD.Size = New System.Drawing.Size(107, 24)
        Me.rbAddPrefixD.TabIndex = 7
        Me.rbAddPrefixD.Text = "Date Stamp:"
        Me.rbAddPrefixD.UseVisualStyleBackColor = True
        Me.rbAddPrefixD.Visible = False
        '
        'rbAddPrefixT
        '
        Me.rbAddPrefixT.Checked = True
        Me.rbAddPrefixT.Location = New System.Drawing.Point(8, 22)
        Me.rbAddPrefixT.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rbAddPrefixT.Name = "rbAddPrefixT"
        Me.rbAddPrefixT.Size = New System.Drawing.Size(107, 24)
        Me.rbAddPrefixT.TabIndex = 6
        Me.rbAddPrefixT.TabStop = True
        Me.rbAddPrefixT.Text = "Text Code:"
        Me.rbAddPrefixT.UseVisualStyleBackColor = True
        Me.rbAddPrefixT.Visible = False
        '
        'tbPrefix
        '
        Me.tbPrefix.Location = New System.Drawing.Point(201, 22)
        Me.tbPrefix.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbPrefix.MaxLength = 10
        Me.tbPrefix.Name = "tbPrefix"
        Me.tbPrefix.Size = New System.Drawing.Size(87, 25)
        Me.tbPrefix.TabIndex = 5
        Me.tbPrefix.Visible = False
        '
        'tbInitialValue
        '
        Me.tbInitialValue.AllowPromptAsInput = False
        Me.tbInitialValue.BeepOnError = True
        Me.tbInitialValue.Location = New System.Drawing.Point(253, 124)
        Me.tbInitialValue.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbInitialValue.Mask = "000000000000"
        Me.tbInitialValue.Name = "tbInitialValue"
        Me.tbInitialValue.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tbInitialValue.Size = New System.Drawing.Size(87, 25)
        Me.tbInitialValue.TabIndex = 19
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(253, 88)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(87, 25)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.Text = "1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 92)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 24)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Increment:"
        '
        'lbFixdata
        '
        Me.lbFixdata.AutoSize = True
        Me.lbFixdata.Location = New System.Drawing.Point(24, 22)
        Me.lbFixdata.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbFixdata.Name = "lbFixdata"
        Me.lbFixdata.Size = New System.Drawing.Size(100, 15)
        Me.lbFixdata.TabIndex = 13
        Me.lbFixdata.Text = "Fix data length :"
        '
        'cbxAlign
        '
        Me.cbxAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAlign.FormattingEnabled = True
        Me.cbxAlign.Items.AddRange(New Object() {"Left aligned(padded with space)", "Right aligned(fill with space)", "Left aligned(padded with 0)", "Right aligned(fill with 0)"})
        Me.cbxAlign.Location = New System.Drawing.Point(79, 55)
        Me.cbxAlign.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbxAlign.Name = "cbxAlign"
        Me.cbxAlign.Size = New System.Drawing.Size(261, 23)
        Me.cbxAlign.TabIndex = 12
        '
        'tbFixDataLength
        '
        Me.tbFixDataLength.Location = New System.Drawing.Point(253, 21)
        Me.tbFixDataLength.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbFixDataLength.MaxLength = 50
        Me.tbFixDataLength.Name = "tbFixDataLength"
        Me.tbFixDataLength.Size = New System.Drawing.Size(87, 25)
        Me.tbFixDataLength.TabIndex = 11
        Me.tbFixDataLength.Text = "0"
        '
        'cbAddSurfix
        '
        Me.cbAddSurfix.AutoSize = True
        Me.cbAddSurfix.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAddSurfix.Location = New System.Drawing.Point(27, 258)
        Me.cbAddSurfix.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbAddSurfix.Name = "cbAddSurfix"
        Me.cbAddSurfix.Size = New System.Drawing.Size(24, 21)
        Me.cbAddSurfix.TabIndex = 9
        Me.cbAddSurfix.UseVisualStyleBackColor = True
        '
        'cbAddPrefix
        '
        Me.cbAddPrefix.AutoSize = True
        Me.cbAddPrefix.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAddPrefix.Location = New System.Drawing.Point(27, 162)
        Me.cbAddPrefix.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbAddPrefix.Name = "cbAddPrefix"
        Me.cbAddPrefix.Size = New System.Drawing.Size(24, 21)
        Me.cbAddPrefix.TabIndex = 8
        Me.cbAddPrefix.UseVisualStyleBackColor = True
        '
        'cbInitValue
        '
        Me.cbInitValue.AutoSize = True
        Me.cbInitValue.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbInitValue.Location = New System.Drawing.Point(27, 128)
        Me.cbInitValue.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbInitValue.Name = "cbInitValue"
        Me.cbInitValue.Size = New System.Drawing.Size(129, 24)
        Me.cbInitValue.TabIndex = 7
        Me.cbInitValue.Text = "Initial value"
        Me.cbInitValue.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.label2.Location = New System.Drawing.Point(299, 11)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(65, 19)
        Me.label2.TabIndex = 13
        Me.label2.Text = "Line #1"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.label1.Location = New System.Drawing.Point(29, 11)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(73, 19)
        Me.label1.TabIndex = 12
        Me.label1.Text = "Form #1"
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(35, 41)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(371, 60)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Increase by"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(216, 24)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(81, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Block"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(41, 24)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(91, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "Record"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'sfrmPropertiesA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.ClientSize = New System.Drawing.Size(441, 559)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "sfrmPropertiesA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Properties"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents button2 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbxAlign As System.Windows.Forms.ComboBox
    Private WithEvents tbFixDataLength As System.Windows.Forms.TextBox
    Private WithEvents cbAddSurfix As System.Windows.Forms.CheckBox
    Private WithEvents cbAddPrefix As System.Windows.Forms.CheckBox
    Private WithEvents cbInitValue As System.Windows.Forms.CheckBox
    Private WithEvents tbSurfix As System.Windows.Forms.TextBox
    Private WithEvents tbPrefix As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents lbFixdata As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Private WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents tbInitialValue As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbAddPrefixD As System.Windows.Forms.RadioButton
    Friend WithEvents rbAddPrefixT As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents cbDateStampS As System.Windows.Forms.ComboBox
    Friend WithEvents rbAddSuffixD As System.Windows.Forms.RadioButton
    Friend WithEvents rbAddSuffixT As System.Windows.Forms.RadioButton
    Private WithEvents cbDateStampP As System.Windows.Forms.ComboBox
End Class
