Partial Public Class frmMenuForm
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeVerifyPageAndFieldRows()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuForm))
        '
        'GroupBox16
        '
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(552, 138)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Barcode Length"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(481, 82)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(54, 19)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "(HEX)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(481, 46)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(54, 19)
        Me.Label65.TabIndex = 6
        Me.Label65.Text = "(HEX)"
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.OliveDrab
        Me.Button60.Image = CType(resources.GetObject("Button60.Image"), System.Drawing.Image)
        Me.Button60.Location = New System.Drawing.Point(439, 78)
        Me.Button60.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(35, 32)
        Me.Button60.TabIndex = 5
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.OliveDrab
        Me.Button61.Image = CType(resources.GetObject("Button61.Image"), System.Drawing.Image)
        Me.Button61.Location = New System.Drawing.Point(439, 38)
        Me.Button61.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(35, 32)
        Me.Button61.TabIndex = 4
        Me.Button61.UseVisualStyleBackColor = False
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(360, 80)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(77, 25)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "043000"
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(360, 41)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(77, 25)
        Me.TextBox8.TabIndex = 2
        Me.TextBox8.Text = "0430"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(55, 78)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(308, 29)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.Text = "User Define Length Setting:"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(55, 42)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(275, 29)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Barcode Length Setting:"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'tbVerify
        '
        Me.tbVerify.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbVerify.Controls.Add(Me.NumericUpDown1)
        Me.tbVerify.Controls.Add(Me.Label87)
        Me.tbVerify.Location = New System.Drawing.Point(4, 29)
        Me.tbVerify.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbVerify.Name = "tbVerify"
        Me.tbVerify.Size = New System.Drawing.Size(992, 373)
        Me.tbVerify.TabIndex = 18
        Me.tbVerify.Text = "Verify"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(464, 52)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(68, 29)
        Me.NumericUpDown1.TabIndex = 5
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(59, 55)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(387, 22)
        Me.Label87.TabIndex = 4
        Me.Label87.Text = "The number of barcode scaned verify times :"
        '
        'cbLookup6
        '
        Me.cbLookup6.Enabled = False
        Me.cbLookup6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup6.FormattingEnabled = True
        Me.cbLookup6.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup6.Location = New System.Drawing.Point(789, 295)
        Me.cbLookup6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup6.Name = "cbLookup6"
        Me.cbLookup6.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup6.TabIndex = 84
        Me.cbLookup6.Text = "None"
        '
        'cbLookup5
        '
        Me.cbLookup5.Enabled = False
        Me.cbLookup5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup5.FormattingEnabled = True
        Me.cbLookup5.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup5.Location = New System.Drawing.Point(789, 258)
        Me.cbLookup5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup5.Name = "cbLookup5"
        Me.cbLookup5.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup5.TabIndex = 83
        Me.cbLookup5.Text = "None"
        '
        'cbLookup4
        '
        Me.cbLookup4.Enabled = False
        Me.cbLookup4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup4.FormattingEnabled = True
        Me.cbLookup4.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup4.Location = New System.Drawing.Point(789, 221)
        Me.cbLookup4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup4.Name = "cbLookup4"
        Me.cbLookup4.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup4.TabIndex = 82
        Me.cbLookup4.Text = "None"
        '
        'cbLookup3
        '
        Me.cbLookup3.Enabled = False
        Me.cbLookup3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup3.FormattingEnabled = True
        Me.cbLookup3.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup3.Location = New System.Drawing.Point(789, 184)
        Me.cbLookup3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup3.Name = "cbLookup3"
        Me.cbLookup3.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup3.TabIndex = 81
        Me.cbLookup3.Text = "None"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label11.Location = New System.Drawing.Point(512, 89)
        Me.label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(61, 18)
        Me.label11.TabIndex = 79
        Me.label11.Text = "Lookup"
        Me.label11.Visible = False
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(75, 29)
        Me.label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(56, 19)
        Me.label23.TabIndex = 0
        Me.label23.Text = "Name:"
        '
        'cbLookup2
        '
        Me.cbLookup2.Enabled = False
        Me.cbLookup2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup2.FormattingEnabled = True
        Me.cbLookup2.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup2.Location = New System.Drawing.Point(789, 149)
        Me.cbLookup2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup2.Name = "cbLookup2"
        Me.cbLookup2.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup2.TabIndex = 80
        Me.cbLookup2.Text = "None"
        '
        'cbMenuName
        '
        Me.cbMenuName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMenuName.FormattingEnabled = True
        Me.cbMenuName.Items.AddRange(New Object() {"Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10"})
        Me.cbMenuName.Location = New System.Drawing.Point(168, 25)
        Me.cbMenuName.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbMenuName.Name = "cbMenuName"
        Me.cbMenuName.Size = New System.Drawing.Size(127, 26)
        Me.cbMenuName.TabIndex = 1
        '
        'cbLookup1
        '
        Me.cbLookup1.Enabled = False
        Me.cbLookup1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLookup1.FormattingEnabled = True
        Me.cbLookup1.Items.AddRange(New Object() {"None", "field1", "field2", "field3", "field4", "field5", "field6", "field7", "field8", "-field1", "-field2", "-field3", "-field4", "-field5", "-field6", "-field7", "-field8", "+field1", "+field2", "+field3", "+field4", "+field5", "+field6", "+field7", "+field8"})
        Me.cbLookup1.Location = New System.Drawing.Point(789, 111)
        Me.cbLookup1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup1.Name = "cbLookup1"
        Me.cbLookup1.Size = New System.Drawing.Size(101, 25)
        Me.cbLookup1.TabIndex = 78
        Me.cbLookup1.Text = "None"
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(83, 81)
        Me.label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(42, 19)
        Me.label24.TabIndex = 2
        Me.label24.Text = "Esc:"
        '
        'Property8
        '
        Me.Property8.Enabled = False
        Me.Property8.Location = New System.Drawing.Point(904, 366)
        Me.Property8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property8.Name = "Property8"
        Me.Property8.Size = New System.Drawing.Size(71, 29)
        Me.Property8.TabIndex = 77
        Me.Property8.Text = "More..."
        Me.Property8.UseVisualStyleBackColor = True
        '
        'Property7
        '
        Me.Property7.Enabled = False
        Me.Property7.Location = New System.Drawing.Point(904, 330)
        Me.Property7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property7.Name = "Property7"
        Me.Property7.Size = New System.Drawing.Size(71, 29)
        Me.Property7.TabIndex = 76
        Me.Property7.Text = "More..."
        Me.Property7.UseVisualStyleBackColor = True
        '
        'Property6
        '
        Me.Property6.Enabled = False
        Me.Property6.Location = New System.Drawing.Point(904, 294)
        Me.Property6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property6.Name = "Property6"
        Me.Property6.Size = New System.Drawing.Size(71, 29)
        Me.Property6.TabIndex = 75
        Me.Property6.Text = "More..."
        Me.Property6.UseVisualStyleBackColor = True
        '
        'Property5
        '
        Me.Property5.Enabled = False
        Me.Property5.Location = New System.Drawing.Point(904, 258)
        Me.Property5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property5.Name = "Property5"
        Me.Property5.Size = New System.Drawing.Size(71, 29)
        Me.Property5.TabIndex = 74
        Me.Property5.Text = "More..."
        Me.Property5.UseVisualStyleBackColor = True
        '
        'Property4
        '
        Me.Property4.Enabled = False
        Me.Property4.Location = New System.Drawing.Point(904, 221)
        Me.Property4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property4.Name = "Property4"
        Me.Property4.Size = New System.Drawing.Size(71, 29)
        Me.Property4.TabIndex = 73
        Me.Property4.Text = "More..."
        Me.Property4.UseVisualStyleBackColor = True
        '
        'Property3
        '
        Me.Property3.Enabled = False
        Me.Property3.Location = New System.Drawing.Point(904, 185)
        Me.Property3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property3.Name = "Property3"
        Me.Property3.Size = New System.Drawing.Size(71, 29)
        Me.Property3.TabIndex = 72
        Me.Property3.Text = "More..."
        Me.Property3.UseVisualStyleBackColor = True
        '
        'Property2
        '
        Me.Property2.Enabled = False
        Me.Property2.Location = New System.Drawing.Point(904, 149)
        Me.Property2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property2.Name = "Property2"
        Me.Property2.Size = New System.Drawing.Size(71, 29)
        Me.Property2.TabIndex = 71
        Me.Property2.Text = "More..."
        Me.Property2.UseVisualStyleBackColor = True
        '
        'cbMenuESC
        '
        Me.cbMenuESC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMenuESC.FormattingEnabled = True
        Me.cbMenuESC.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbMenuESC.Location = New System.Drawing.Point(168, 78)
        Me.cbMenuESC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbMenuESC.Name = "cbMenuESC"
        Me.cbMenuESC.Size = New System.Drawing.Size(127, 26)
        Me.cbMenuESC.TabIndex = 3
        '
        'MaxLength8
        '
        Me.MaxLength8.Enabled = False
        Me.MaxLength8.Location = New System.Drawing.Point(703, 368)
        Me.MaxLength8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength8.Name = "MaxLength8"
        Me.MaxLength8.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength8.TabIndex = 70
        '
        'MaxLength7
        '
        Me.MaxLength7.Enabled = False
        Me.MaxLength7.Location = New System.Drawing.Point(703, 331)
        Me.MaxLength7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength7.Name = "MaxLength7"
        Me.MaxLength7.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength7.TabIndex = 69
        '
        'MaxLength6
        '
        Me.MaxLength6.Enabled = False
        Me.MaxLength6.Location = New System.Drawing.Point(703, 295)
        Me.MaxLength6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength6.Name = "MaxLength6"
        Me.MaxLength6.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength6.TabIndex = 68
        '
        'MaxLength4
        '
        Me.MaxLength4.Enabled = False
        Me.MaxLength4.Location = New System.Drawing.Point(703, 222)
        Me.MaxLength4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength4.Name = "MaxLength4"
        Me.MaxLength4.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength4.TabIndex = 66
        '
        'MaxLength5
        '
        Me.MaxLength5.Enabled = False
        Me.MaxLength5.Location = New System.Drawing.Point(703, 259)
        Me.MaxLength5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength5.Name = "MaxLength5"
        Me.MaxLength5.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength5.TabIndex = 67
        '
        'tbCaption
        '
        Me.tbCaption.Location = New System.Drawing.Point(144, 158)
        Me.tbCaption.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCaption.MaxLength = 16
        Me.tbCaption.Name = "tbCaption"
        Me.tbCaption.Size = New System.Drawing.Size(231, 26)
        Me.tbCaption.TabIndex = 4
        '
        'bSaveCap
        '
        Me.bSaveCap.AutoSize = True
        Me.bSaveCap.Location = New System.Drawing.Point(51, 49)
        Me.bSaveCap.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.bSaveCap.Name = "bSaveCap"
        Me.bSaveCap.Size = New System.Drawing.Size(171, 29)
        Me.bSaveCap.TabIndex = 0
        Me.bSaveCap.Text = "Save Caption"
        Me.bSaveCap.UseVisualStyleBackColor = True
        '
        'MaxLength3
        '
        Me.MaxLength3.Enabled = False
        Me.MaxLength3.Location = New System.Drawing.Point(703, 186)
        Me.MaxLength3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength3.Name = "MaxLength3"
        Me.MaxLength3.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength3.TabIndex = 65
        '
        'MaxLength2
        '
        Me.MaxLength2.Enabled = False
        Me.MaxLength2.Location = New System.Drawing.Point(703, 150)
        Me.MaxLength2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength2.Name = "MaxLength2"
        Me.MaxLength2.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength2.TabIndex = 64
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(75, 134)
        Me.label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(70, 19)
        Me.label25.TabIndex = 5
        Me.label25.Text = "Caption:"
        '
        'MaxLength1
        '
        Me.MaxLength1.Enabled = False
        Me.MaxLength1.Location = New System.Drawing.Point(703, 114)
        Me.MaxLength1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaxLength1.Name = "MaxLength1"
        Me.MaxLength1.Size = New System.Drawing.Size(65, 26)
        Me.MaxLength1.TabIndex = 63
        '
        'MinLength8
        '
        Me.MinLength8.Enabled = False
        Me.MinLength8.Location = New System.Drawing.Point(617, 368)
        Me.MinLength8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength8.Name = "MinLength8"
        Me.MinLength8.Size = New System.Drawing.Size(65, 26)
        Me.MinLength8.TabIndex = 62
        '
        'MinLength7
        '
        Me.MinLength7.Enabled = False
        Me.MinLength7.Location = New System.Drawing.Point(617, 331)
        Me.MinLength7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength7.Name = "MinLength7"
        Me.MinLength7.Size = New System.Drawing.Size(65, 26)
        Me.MinLength7.TabIndex = 61
        '
        'MinLength6
        '
        Me.MinLength6.Enabled = False
        Me.MinLength6.Location = New System.Drawing.Point(617, 295)
        Me.MinLength6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength6.Name = "MinLength6"
        Me.MinLength6.Size = New System.Drawing.Size(65, 26)
        Me.MinLength6.TabIndex = 60
        '
        'MinLength5
        '
        Me.MinLength5.Enabled = False
        Me.MinLength5.Location = New System.Drawing.Point(617, 259)
        Me.MinLength5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength5.Name = "MinLength5"
        Me.MinLength5.Size = New System.Drawing.Size(65, 26)
        Me.MinLength5.TabIndex = 59
        '
        'MinLength3
        '
        Me.MinLength3.Enabled = False
        Me.MinLength3.Location = New System.Drawing.Point(617, 186)
        Me.MinLength3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength3.Name = "MinLength3"
        Me.MinLength3.Size = New System.Drawing.Size(65, 26)
        Me.MinLength3.TabIndex = 57
        '
        'MinLength4
        '
        Me.MinLength4.Enabled = False
        Me.MinLength4.Location = New System.Drawing.Point(617, 222)
        Me.MinLength4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength4.Name = "MinLength4"
        Me.MinLength4.Size = New System.Drawing.Size(65, 26)
        Me.MinLength4.TabIndex = 58
        '
        'MinLength2
        '
        Me.MinLength2.Enabled = False
        Me.MinLength2.Location = New System.Drawing.Point(617, 150)
        Me.MinLength2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength2.Name = "MinLength2"
        Me.MinLength2.Size = New System.Drawing.Size(65, 26)
        Me.MinLength2.TabIndex = 56
        '
        'DataSource8
        '
        Me.DataSource8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource8.Enabled = False
        Me.DataSource8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource8.FormattingEnabled = True
        Me.DataSource8.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource8.Location = New System.Drawing.Point(487, 365)
        Me.DataSource8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource8.Name = "DataSource8"
        Me.DataSource8.Size = New System.Drawing.Size(119, 25)
        Me.DataSource8.TabIndex = 55
        '
        'DataSource7
        '
        Me.DataSource7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource7.Enabled = False
        Me.DataSource7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource7.FormattingEnabled = True
        Me.DataSource7.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource7.Location = New System.Drawing.Point(487, 329)
        Me.DataSource7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource7.Name = "DataSource7"
        Me.DataSource7.Size = New System.Drawing.Size(119, 25)
        Me.DataSource7.TabIndex = 54
        '
        'bSaveSel
        '
        Me.bSaveSel.AutoSize = True
        Me.bSaveSel.Location = New System.Drawing.Point(51, 81)
        Me.bSaveSel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.bSaveSel.Name = "bSaveSel"
        Me.bSaveSel.Size = New System.Drawing.Size(228, 29)
        Me.bSaveSel.TabIndex = 1
        Me.bSaveSel.Text = "Save Selected Item"
        Me.bSaveSel.UseVisualStyleBackColor = True
        '
        'DataSource6
        '
        Me.DataSource6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource6.Enabled = False
        Me.DataSource6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource6.FormattingEnabled = True
        Me.DataSource6.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource6.Location = New System.Drawing.Point(487, 292)
        Me.DataSource6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource6.Name = "DataSource6"
        Me.DataSource6.Size = New System.Drawing.Size(119, 25)
        Me.DataSource6.TabIndex = 53
        '
        'DataSource5
        '
        Me.DataSource5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource5.Enabled = False
        Me.DataSource5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource5.FormattingEnabled = True
        Me.DataSource5.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource5.Location = New System.Drawing.Point(487, 256)
        Me.DataSource5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource5.Name = "DataSource5"
        Me.DataSource5.Size = New System.Drawing.Size(119, 25)
        Me.DataSource5.TabIndex = 52
        '
        'DataSource4
        '
        Me.DataSource4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource4.Enabled = False
        Me.DataSource4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource4.FormattingEnabled = True
        Me.DataSource4.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource4.Location = New System.Drawing.Point(487, 220)
        Me.DataSource4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource4.Name = "DataSource4"
        Me.DataSource4.Size = New System.Drawing.Size(119, 25)
        Me.DataSource4.TabIndex = 51
        '
        'DataSource3
        '
        Me.DataSource3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource3.Enabled = False
        Me.DataSource3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource3.FormattingEnabled = True
        Me.DataSource3.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource3.Location = New System.Drawing.Point(487, 184)
        Me.DataSource3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource3.Name = "DataSource3"
        Me.DataSource3.Size = New System.Drawing.Size(119, 25)
        Me.DataSource3.TabIndex = 50
        '
        'DataSource2
        '
        Me.DataSource2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource2.Enabled = False
        Me.DataSource2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource2.FormattingEnabled = True
        Me.DataSource2.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
        Me.DataSource2.Location = New System.Drawing.Point(485, 148)
        Me.DataSource2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource2.Name = "DataSource2"
        Me.DataSource2.Size = New System.Drawing.Size(119, 25)
        Me.DataSource2.TabIndex = 49
        '
        'Prompt8
        '
        Me.Prompt8.Enabled = False
        Me.Prompt8.Location = New System.Drawing.Point(211, 366)
        Me.Prompt8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt8.MaxLength = 16
        Me.Prompt8.Name = "Prompt8"
        Me.Prompt8.Size = New System.Drawing.Size(265, 26)
        Me.Prompt8.TabIndex = 48
        '
        'Prompt7
        '
        Me.Prompt7.Enabled = False
        Me.Prompt7.Location = New System.Drawing.Point(211, 330)
        Me.Prompt7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt7.MaxLength = 16
        Me.Prompt7.Name = "Prompt7"
        Me.Prompt7.Size = New System.Drawing.Size(265, 26)
        Me.Prompt7.TabIndex = 47
        '
        'Prompt6
        '
        Me.Prompt6.Enabled = False
        Me.Prompt6.Location = New System.Drawing.Point(211, 294)
        Me.Prompt6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt6.MaxLength = 16
        Me.Prompt6.Name = "Prompt6"
        Me.Prompt6.Size = New System.Drawing.Size(265, 26)
        Me.Prompt6.TabIndex = 46
        '
        'bPass
        '
        Me.bPass.AutoSize = True
        Me.bPass.Location = New System.Drawing.Point(51, 114)
        Me.bPass.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.bPass.Name = "bPass"
        Me.bPass.Size = New System.Drawing.Size(140, 29)
        Me.bPass.TabIndex = 2
        Me.bPass.Text = "Passdown"
        Me.bPass.UseVisualStyleBackColor = True
        '
        'Prompt5
        '
        Me.Prompt5.Enabled = False
        Me.Prompt5.Location = New System.Drawing.Point(211, 258)
        Me.Prompt5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt5.MaxLength = 16
        Me.Prompt5.Name = "Prompt5"
        Me.Prompt5.Size = New System.Drawing.Size(265, 26)
        Me.Prompt5.TabIndex = 45
        '
        'Prompt4
        '
        Me.Prompt4.Enabled = False
        Me.Prompt4.Location = New System.Drawing.Point(211, 221)
        Me.Prompt4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt4.MaxLength = 16
        Me.Prompt4.Name = "Prompt4"
        Me.Prompt4.Size = New System.Drawing.Size(265, 26)
        Me.Prompt4.TabIndex = 44
        '
        'Prompt3
        '
        Me.Prompt3.Enabled = False
        Me.Prompt3.Location = New System.Drawing.Point(211, 185)
        Me.Prompt3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt3.MaxLength = 16
        Me.Prompt3.Name = "Prompt3"
        Me.Prompt3.Size = New System.Drawing.Size(265, 26)
        Me.Prompt3.TabIndex = 43
        '
        'tbItem4
        '
        Me.tbItem4.Location = New System.Drawing.Point(547, 156)
        Me.tbItem4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem4.MaxLength = 16
        Me.tbItem4.Name = "tbItem4"
        Me.tbItem4.Size = New System.Drawing.Size(239, 26)
        Me.tbItem4.TabIndex = 10
        '
        'Prompt2
        '
        Me.Prompt2.Enabled = False
        Me.Prompt2.Location = New System.Drawing.Point(211, 149)
        Me.Prompt2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt2.MaxLength = 16
        Me.Prompt2.Name = "Prompt2"
        Me.Prompt2.Size = New System.Drawing.Size(265, 26)
        Me.Prompt2.TabIndex = 42
        '
        'DataType8
        '
        Me.DataType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType8.FormattingEnabled = True
        Me.DataType8.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType8.Location = New System.Drawing.Point(71, 365)
        Me.DataType8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType8.Name = "DataType8"
        Me.DataType8.Size = New System.Drawing.Size(131, 25)
        Me.DataType8.TabIndex = 41
        '
        'tbItem3
        '
        Me.tbItem3.Location = New System.Drawing.Point(547, 122)
        Me.tbItem3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem3.MaxLength = 16
        Me.tbItem3.Name = "tbItem3"
        Me.tbItem3.Size = New System.Drawing.Size(239, 26)
        Me.tbItem3.TabIndex = 9
        '
        'tbItem2
        '
        Me.tbItem2.Location = New System.Drawing.Point(547, 90)
        Me.tbItem2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem2.MaxLength = 16
        Me.tbItem2.Name = "tbItem2"
        Me.tbItem2.Size = New System.Drawing.Size(239, 26)
        Me.tbItem2.TabIndex = 8
        '
        'tbItem1
        '
        Me.tbItem1.Location = New System.Drawing.Point(547, 58)
        Me.tbItem1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem1.MaxLength = 16
        Me.tbItem1.Name = "tbItem1"
        Me.tbItem1.Size = New System.Drawing.Size(239, 26)
        Me.tbItem1.TabIndex = 7
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.bPass)
        Me.groupBox1.Controls.Add(Me.bSaveSel)
        Me.groupBox1.Controls.Add(Me.bSaveCap)
        Me.groupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.groupBox1.Location = New System.Drawing.Point(93, 214)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.groupBox1.Size = New System.Drawing.Size(297, 174)
        Me.groupBox1.TabIndex = 6
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Data"
        '
        'DataType7
        '
        Me.DataType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType7.FormattingEnabled = True
        Me.DataType7.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType7.Location = New System.Drawing.Point(71, 329)
        Me.DataType7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType7.Name = "DataType7"
        Me.DataType7.Size = New System.Drawing.Size(131, 25)
        Me.DataType7.TabIndex = 40
        '
        'DataType6
        '
        Me.DataType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType6.FormattingEnabled = True
        Me.DataType6.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType6.Location = New System.Drawing.Point(71, 292)
        Me.DataType6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType6.Name = "DataType6"
        Me.DataType6.Size = New System.Drawing.Size(131, 25)
        Me.DataType6.TabIndex = 39
        '
        'DataType5
        '
        Me.DataType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType5.FormattingEnabled = True
        Me.DataType5.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType5.Location = New System.Drawing.Point(71, 256)
        Me.DataType5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType5.Name = "DataType5"
        Me.DataType5.Size = New System.Drawing.Size(131, 25)
        Me.DataType5.TabIndex = 38
        '
        'DataType4
        '
        Me.DataType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType4.FormattingEnabled = True
        Me.DataType4.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType4.Location = New System.Drawing.Point(71, 220)
        Me.DataType4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType4.Name = "DataType4"
        Me.DataType4.Size = New System.Drawing.Size(131, 25)
        Me.DataType4.TabIndex = 37
        '
        'DataType3
        '
        Me.DataType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType3.FormattingEnabled = True
        Me.DataType3.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType3.Location = New System.Drawing.Point(71, 184)
        Me.DataType3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType3.Name = "DataType3"
        Me.DataType3.Size = New System.Drawing.Size(131, 25)
        Me.DataType3.TabIndex = 36
        '
        'DataType2
        '
        Me.DataType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType2.FormattingEnabled = True
        Me.DataType2.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType2.Location = New System.Drawing.Point(71, 148)
        Me.DataType2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType2.Name = "DataType2"
        Me.DataType2.Size = New System.Drawing.Size(131, 25)
        Me.DataType2.TabIndex = 35
        '
        'Property1
        '
        Me.Property1.Enabled = False
        Me.Property1.Location = New System.Drawing.Point(904, 112)
        Me.Property1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Property1.Name = "Property1"
        Me.Property1.Size = New System.Drawing.Size(71, 29)
        Me.Property1.TabIndex = 34
        Me.Property1.Text = "More..."
        Me.Property1.UseVisualStyleBackColor = True
        '
        'MinLength1
        '
        Me.MinLength1.Enabled = False
        Me.MinLength1.Location = New System.Drawing.Point(617, 114)
        Me.MinLength1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MinLength1.Name = "MinLength1"
        Me.MinLength1.Size = New System.Drawing.Size(65, 26)
        Me.MinLength1.TabIndex = 32
        '
        'DataSource1
        '
        Me.DataSource1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataSource1.Enabled = False
        Me.DataSource1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSource1.FormattingEnabled = True
        Me.DataSource1.Items.AddRange(New Object() {"Keyboard", "Scanner", "Both"})
    End Sub

End Class
