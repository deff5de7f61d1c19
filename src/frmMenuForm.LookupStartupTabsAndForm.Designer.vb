Partial Class frmMenuForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeLookupStartupTabsAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuForm))
        Me.tabLookup.Controls.Add(Me.ofs2)
        Me.tabLookup.Controls.Add(Me.ofs1)
        Me.tabLookup.Controls.Add(Me.ofs0)
        Me.tabLookup.Controls.Add(Me.ComboBox3)
        Me.tabLookup.Controls.Add(Me.Label72)
        Me.tabLookup.Controls.Add(Me.CheckBox37)
        Me.tabLookup.Controls.Add(Me.GroupBox17)
        Me.tabLookup.Controls.Add(Me.ComboBox2)
        Me.tabLookup.Controls.Add(Me.Label70)
        Me.tabLookup.Controls.Add(Me.Label69)
        Me.tabLookup.Controls.Add(Me.TextBox24)
        Me.tabLookup.Controls.Add(Me.ComboBox1)
        Me.tabLookup.Controls.Add(Me.Label68)
        Me.tabLookup.Location = New System.Drawing.Point(4, 29)
        Me.tabLookup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabLookup.Size = New System.Drawing.Size(1016, 427)
        Me.tabLookup.TabIndex = 6
        Me.tabLookup.Text = "Lookup"
        '
        'kf7
        '
        Me.kf7.AutoSize = True
        Me.kf7.Enabled = False
        Me.kf7.Location = New System.Drawing.Point(881, 348)
        Me.kf7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf7.Name = "kf7"
        Me.kf7.Size = New System.Drawing.Size(23, 20)
        Me.kf7.TabIndex = 82
        Me.kf7.UseVisualStyleBackColor = True
        '
        'kf6
        '
        Me.kf6.AutoSize = True
        Me.kf6.Enabled = False
        Me.kf6.Location = New System.Drawing.Point(881, 314)
        Me.kf6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf6.Name = "kf6"
        Me.kf6.Size = New System.Drawing.Size(23, 20)
        Me.kf6.TabIndex = 81
        Me.kf6.UseVisualStyleBackColor = True
        '
        'kf5
        '
        Me.kf5.AutoSize = True
        Me.kf5.Enabled = False
        Me.kf5.Location = New System.Drawing.Point(881, 281)
        Me.kf5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf5.Name = "kf5"
        Me.kf5.Size = New System.Drawing.Size(23, 20)
        Me.kf5.TabIndex = 80
        Me.kf5.UseVisualStyleBackColor = True
        '
        'kf4
        '
        Me.kf4.AutoSize = True
        Me.kf4.Enabled = False
        Me.kf4.Location = New System.Drawing.Point(881, 246)
        Me.kf4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf4.Name = "kf4"
        Me.kf4.Size = New System.Drawing.Size(23, 20)
        Me.kf4.TabIndex = 79
        Me.kf4.UseVisualStyleBackColor = True
        '
        'kf3
        '
        Me.kf3.AutoSize = True
        Me.kf3.Enabled = False
        Me.kf3.Location = New System.Drawing.Point(881, 214)
        Me.kf3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf3.Name = "kf3"
        Me.kf3.Size = New System.Drawing.Size(23, 20)
        Me.kf3.TabIndex = 78
        Me.kf3.UseVisualStyleBackColor = True
        '
        'kf2
        '
        Me.kf2.AutoSize = True
        Me.kf2.Enabled = False
        Me.kf2.Location = New System.Drawing.Point(881, 180)
        Me.kf2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf2.Name = "kf2"
        Me.kf2.Size = New System.Drawing.Size(23, 20)
        Me.kf2.TabIndex = 77
        Me.kf2.UseVisualStyleBackColor = True
        '
        'kf1
        '
        Me.kf1.AutoSize = True
        Me.kf1.Enabled = False
        Me.kf1.Location = New System.Drawing.Point(881, 148)
        Me.kf1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf1.Name = "kf1"
        Me.kf1.Size = New System.Drawing.Size(23, 20)
        Me.kf1.TabIndex = 76
        Me.kf1.UseVisualStyleBackColor = True
        '
        'kf0
        '
        Me.kf0.AutoSize = True
        Me.kf0.Checked = True
        Me.kf0.Enabled = False
        Me.kf0.Location = New System.Drawing.Point(881, 112)
        Me.kf0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.kf0.Name = "kf0"
        Me.kf0.Size = New System.Drawing.Size(23, 20)
        Me.kf0.TabIndex = 75
        Me.kf0.TabStop = True
        Me.kf0.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(844, 78)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(76, 19)
        Me.Label85.TabIndex = 74
        Me.Label85.Text = "Key field"
        '
        'lth7
        '
        Me.lth7.Enabled = False
        Me.lth7.Location = New System.Drawing.Point(721, 342)
        Me.lth7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth7.MaxLength = 18
        Me.lth7.Name = "lth7"
        Me.lth7.Size = New System.Drawing.Size(101, 26)
        Me.lth7.TabIndex = 56
        Me.lth7.Text = "0"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(721, 78)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(64, 19)
        Me.Label86.TabIndex = 70
        Me.Label86.Text = "Length"
        '
        'lth6
        '
        Me.lth6.Enabled = False
        Me.lth6.Location = New System.Drawing.Point(721, 309)
        Me.lth6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth6.MaxLength = 18
        Me.lth6.Name = "lth6"
        Me.lth6.Size = New System.Drawing.Size(101, 26)
        Me.lth6.TabIndex = 54
        Me.lth6.Text = "0"
        '
        'lth5
        '
        Me.lth5.Enabled = False
        Me.lth5.Location = New System.Drawing.Point(721, 275)
        Me.lth5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth5.MaxLength = 18
        Me.lth5.Name = "lth5"
        Me.lth5.Size = New System.Drawing.Size(101, 26)
        Me.lth5.TabIndex = 52
        Me.lth5.Text = "0"
        '
        'lth4
        '
        Me.lth4.Enabled = False
        Me.lth4.Location = New System.Drawing.Point(721, 241)
        Me.lth4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth4.MaxLength = 18
        Me.lth4.Name = "lth4"
        Me.lth4.Size = New System.Drawing.Size(101, 26)
        Me.lth4.TabIndex = 50
        Me.lth4.Text = "0"
        '
        'lth3
        '
        Me.lth3.Enabled = False
        Me.lth3.Location = New System.Drawing.Point(721, 208)
        Me.lth3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth3.MaxLength = 18
        Me.lth3.Name = "lth3"
        Me.lth3.Size = New System.Drawing.Size(101, 26)
        Me.lth3.TabIndex = 48
        Me.lth3.Text = "0"
        '
        'lth2
        '
        Me.lth2.Enabled = False
        Me.lth2.Location = New System.Drawing.Point(721, 174)
        Me.lth2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth2.MaxLength = 18
        Me.lth2.Name = "lth2"
        Me.lth2.Size = New System.Drawing.Size(101, 26)
        Me.lth2.TabIndex = 46
        Me.lth2.Text = "0"
        '
        'lth1
        '
        Me.lth1.Enabled = False
        Me.lth1.Location = New System.Drawing.Point(721, 141)
        Me.lth1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth1.MaxLength = 18
        Me.lth1.Name = "lth1"
        Me.lth1.Size = New System.Drawing.Size(101, 26)
        Me.lth1.TabIndex = 44
        Me.lth1.Text = "0"
        '
        'lth0
        '
        Me.lth0.Enabled = False
        Me.lth0.Location = New System.Drawing.Point(721, 109)
        Me.lth0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lth0.MaxLength = 18
        Me.lth0.Name = "lth0"
        Me.lth0.Size = New System.Drawing.Size(101, 26)
        Me.lth0.TabIndex = 42
        Me.lth0.Text = "0"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(512, 351)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(27, 19)
        Me.Label75.TabIndex = 60
        Me.Label75.Text = "#8"
        '
        'ofs7
        '
        Me.ofs7.Enabled = False
        Me.ofs7.Location = New System.Drawing.Point(575, 342)
        Me.ofs7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs7.MaxLength = 18
        Me.ofs7.Name = "ofs7"
        Me.ofs7.Size = New System.Drawing.Size(101, 26)
        Me.ofs7.TabIndex = 55
        Me.ofs7.Text = "1"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(573, 78)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(56, 19)
        Me.Label76.TabIndex = 56
        Me.Label76.Text = "Offset"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(512, 314)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(27, 19)
        Me.Label77.TabIndex = 55
        Me.Label77.Text = "#7"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(512, 281)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(27, 19)
        Me.Label78.TabIndex = 54
        Me.Label78.Text = "#6"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(512, 250)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(27, 19)
        Me.Label79.TabIndex = 53
        Me.Label79.Text = "#5"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(512, 215)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(27, 19)
        Me.Label80.TabIndex = 52
        Me.Label80.Text = "#4"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(512, 180)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(27, 19)
        Me.Label81.TabIndex = 51
        Me.Label81.Text = "#3"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(512, 146)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(27, 19)
        Me.Label82.TabIndex = 50
        Me.Label82.Text = "#2"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(512, 112)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(27, 19)
        Me.Label83.TabIndex = 49
        Me.Label83.Text = "#1"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(488, 78)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(46, 19)
        Me.Label84.TabIndex = 48
        Me.Label84.Text = "Field"
        '
        'ofs6
        '
        Me.ofs6.Enabled = False
        Me.ofs6.Location = New System.Drawing.Point(575, 309)
        Me.ofs6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs6.MaxLength = 18
        Me.ofs6.Name = "ofs6"
        Me.ofs6.Size = New System.Drawing.Size(101, 26)
        Me.ofs6.TabIndex = 53
        Me.ofs6.Text = "1"
        '
        'ofs5
        '
        Me.ofs5.Enabled = False
        Me.ofs5.Location = New System.Drawing.Point(575, 275)
        Me.ofs5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs5.MaxLength = 18
        Me.ofs5.Name = "ofs5"
        Me.ofs5.Size = New System.Drawing.Size(101, 26)
        Me.ofs5.TabIndex = 51
        Me.ofs5.Text = "1"
        '
        'ofs4
        '
        Me.ofs4.Enabled = False
        Me.ofs4.Location = New System.Drawing.Point(575, 241)
        Me.ofs4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs4.MaxLength = 18
        Me.ofs4.Name = "ofs4"
        Me.ofs4.Size = New System.Drawing.Size(101, 26)
        Me.ofs4.TabIndex = 49
        Me.ofs4.Text = "1"
        '
        'ofs3
        '
        Me.ofs3.Enabled = False
        Me.ofs3.Location = New System.Drawing.Point(575, 208)
        Me.ofs3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs3.MaxLength = 18
        Me.ofs3.Name = "ofs3"
        Me.ofs3.Size = New System.Drawing.Size(101, 26)
        Me.ofs3.TabIndex = 47
        Me.ofs3.Text = "1"
        '
        'ofs2
        '
        Me.ofs2.Enabled = False
        Me.ofs2.Location = New System.Drawing.Point(575, 174)
        Me.ofs2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs2.MaxLength = 18
        Me.ofs2.Name = "ofs2"
        Me.ofs2.Size = New System.Drawing.Size(101, 26)
        Me.ofs2.TabIndex = 45
        Me.ofs2.Text = "1"
        '
        'ofs1
        '
        Me.ofs1.Enabled = False
        Me.ofs1.Location = New System.Drawing.Point(575, 141)
        Me.ofs1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs1.MaxLength = 18
        Me.ofs1.Name = "ofs1"
        Me.ofs1.Size = New System.Drawing.Size(101, 26)
        Me.ofs1.TabIndex = 43
        Me.ofs1.Text = "1"
        '
        'ofs0
        '
        Me.ofs0.Enabled = False
        Me.ofs0.Location = New System.Drawing.Point(575, 109)
        Me.ofs0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ofs0.MaxLength = 18
        Me.ofs0.Name = "ofs0"
        Me.ofs0.Size = New System.Drawing.Size(101, 26)
        Me.ofs0.TabIndex = 41
        Me.ofs0.Text = "1"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Continue", "Show warning message", "Append to lookup file", "Show warning message & append"})
        Me.ComboBox3.Location = New System.Drawing.Point(81, 370)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(352, 26)
        Me.ComboBox3.TabIndex = 18
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(77, 345)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(273, 19)
        Me.Label72.TabIndex = 39
        Me.Label72.Text = "Action when the input has no match:"
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Checked = True
        Me.CheckBox37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox37.Location = New System.Drawing.Point(81, 301)
        Me.CheckBox37.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(328, 29)
        Me.CheckBox37.TabIndex = 17
        Me.CheckBox37.Text = "Lookup data can be uploaded"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label71)
        Me.GroupBox17.Controls.Add(Me.TextBox25)
        Me.GroupBox17.Controls.Add(Me.fp1)
        Me.GroupBox17.Controls.Add(Me.fp0)
        Me.GroupBox17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox17.Location = New System.Drawing.Point(81, 158)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(297, 116)
        Me.GroupBox17.TabIndex = 37
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Field property"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(215, 78)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 19)
        Me.Label71.TabIndex = 35
        Me.Label71.Text = "(ASCII)"
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(140, 70)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(65, 26)
        Me.TextBox25.TabIndex = 16
        Me.TextBox25.Text = "0"
        '
        'fp1
        '
        Me.fp1.AutoSize = True
        Me.fp1.Location = New System.Drawing.Point(29, 70)
        Me.fp1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.fp1.Name = "fp1"
        Me.fp1.Size = New System.Drawing.Size(125, 29)
        Me.fp1.TabIndex = 15
        Me.fp1.Text = "Delimiter"
        Me.fp1.UseVisualStyleBackColor = True
        '
        'fp0
        '
        Me.fp0.AutoSize = True
        Me.fp0.Checked = True
        Me.fp0.Location = New System.Drawing.Point(29, 38)
        Me.fp0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.fp0.Name = "fp0"
        Me.fp0.Size = New System.Drawing.Size(149, 29)
        Me.fp0.TabIndex = 14
        Me.fp0.TabStop = True
        Me.fp0.Text = "fixed length"
        Me.fp0.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBox2.Location = New System.Drawing.Point(232, 116)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(65, 26)
        Me.ComboBox2.TabIndex = 36
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(77, 116)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(133, 19)
        Me.Label70.TabIndex = 35
        Me.Label70.Text = "Number of fields:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(77, 78)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(121, 19)
        Me.Label69.TabIndex = 34
        Me.Label69.Text = "Member length:"
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(232, 76)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(65, 26)
        Me.TextBox24.TabIndex = 13
        Me.TextBox24.Text = "0"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Lookup1", "Lookup2", "Lookup3"})
        Me.ComboBox1.Location = New System.Drawing.Point(147, 24)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(151, 26)
        Me.ComboBox1.TabIndex = 12
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(77, 28)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(56, 19)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "Name:"
        '
        'tabStartup
        '
        Me.tabStartup.BackColor = System.Drawing.Color.DarkCyan
        Me.tabStartup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabStartup.Controls.Add(Me.tbC2)
        Me.tabStartup.Controls.Add(Me.tbC1)
        Me.tabStartup.Controls.Add(Me.tbV2)
        Me.tabStartup.Controls.Add(Me.tbV1)
        Me.tabStartup.Controls.Add(Me.Label42)
        Me.tabStartup.Controls.Add(Me.Label41)
        Me.tabStartup.Controls.Add(Me.cbDelimiter)
        Me.tabStartup.Controls.Add(Me.Label40)
        Me.tabStartup.Controls.Add(Me.cbStartFrom)
        Me.tabStartup.Controls.Add(Me.Label39)
        Me.tabStartup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabStartup.Location = New System.Drawing.Point(4, 29)
        Me.tabStartup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabStartup.Name = "tabStartup"
        Me.tabStartup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabStartup.Size = New System.Drawing.Size(1016, 427)
        Me.tabStartup.TabIndex = 5
        Me.tabStartup.Text = "Startup"
        Me.tabStartup.UseVisualStyleBackColor = True
        '
        'tbC2
        '
        Me.tbC2.Location = New System.Drawing.Point(833, 84)
        Me.tbC2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbC2.MaxLength = 1
        Me.tbC2.Name = "tbC2"
        Me.tbC2.Size = New System.Drawing.Size(44, 25)
        Me.tbC2.TabIndex = 33
        '
        'tbC1
        '
        Me.tbC1.Location = New System.Drawing.Point(772, 84)
        Me.tbC1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbC1.MaxLength = 1
        Me.tbC1.Name = "tbC1"
        Me.tbC1.Size = New System.Drawing.Size(49, 25)
        Me.tbC1.TabIndex = 32
        '
        'tbV2
        '
        Me.tbV2.Location = New System.Drawing.Point(551, 84)
        Me.tbV2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbV2.MaxLength = 3
        Me.tbV2.Name = "tbV2"
        Me.tbV2.Size = New System.Drawing.Size(49, 25)
        Me.tbV2.TabIndex = 31
        '
        'tbV1
        '
        Me.tbV1.Location = New System.Drawing.Point(489, 84)
        Me.tbV1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbV1.MaxLength = 3
        Me.tbV1.Name = "tbV1"
        Me.tbV1.Size = New System.Drawing.Size(49, 25)
        Me.tbV1.TabIndex = 30
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label42.Location = New System.Drawing.Point(699, 90)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 19)
        Me.Label42.TabIndex = 29
        Me.Label42.Text = "Text :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label41.Location = New System.Drawing.Point(367, 90)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 19)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "ASCII Value :"
        '
        'cbDelimiter
        '
        Me.cbDelimiter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDelimiter.FormattingEnabled = True
        Me.cbDelimiter.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cbDelimiter.Location = New System.Drawing.Point(204, 81)
        Me.cbDelimiter.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbDelimiter.Name = "cbDelimiter"
        Me.cbDelimiter.Size = New System.Drawing.Size(97, 25)
        Me.cbDelimiter.TabIndex = 27
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.Location = New System.Drawing.Point(32, 84)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(162, 19)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "Data fields delimiter :"
        '
        'cbStartFrom
        '
        Me.cbStartFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStartFrom.FormattingEnabled = True
        Me.cbStartFrom.Items.AddRange(New Object() {"Form1", "Menu1"})
        Me.cbStartFrom.Location = New System.Drawing.Point(204, 31)
        Me.cbStartFrom.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbStartFrom.Name = "cbStartFrom"
        Me.cbStartFrom.Size = New System.Drawing.Size(127, 25)
        Me.cbStartFrom.TabIndex = 25
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label39.Location = New System.Drawing.Point(31, 34)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(156, 19)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Program start from :"
        '
        'btCancel
        '
        Me.btCancel.BackColor = System.Drawing.Color.DarkGreen
        Me.btCancel.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btCancel.ForeColor = System.Drawing.Color.Gold
        Me.btCancel.Location = New System.Drawing.Point(869, 475)
        Me.btCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.Size = New System.Drawing.Size(167, 42)
        Me.btCancel.TabIndex = 5
        Me.btCancel.Text = "Cancel"
        Me.btCancel.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(403, 345)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(102, 31)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Default"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(210, 345)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(102, 31)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Accept"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(337, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 227)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Code 32"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Enabled = False
        Me.CheckBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(101, 21)
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "Verify Stick"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Text = "Enable"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(48, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(264, 227)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Code 39"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(38, 174)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Verify Checksum"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(38, 139)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Transmit Check Character"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(38, 104)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(229, 21)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Transmit Start / End Character"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(92, 21)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Full ASCII"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Enable"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(403, 345)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(102, 31)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "Default"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(210, 345)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(102, 31)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "Accept"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.CheckBox6)
        Me.GroupBox4.Controls.Add(Me.CheckBox7)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(337, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(178, 227)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Code 32"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(101, 21)
        Me.CheckBox6.TabIndex = 1
        Me.CheckBox6.Text = "Verify Stick"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "Enable"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox8)
        Me.GroupBox5.Controls.Add(Me.CheckBox11)
        Me.GroupBox5.Controls.Add(Me.CheckBox12)
        Me.GroupBox5.Controls.Add(Me.CheckBox13)
        Me.GroupBox5.Controls.Add(Me.CheckBox14)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(48, 56)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(264, 227)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Code 39"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(38, 174)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox8.TabIndex = 4
        Me.CheckBox8.Text = "Verify Checksum"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(38, 139)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(202, 21)
        Me.CheckBox11.TabIndex = 3
        Me.CheckBox11.Text = "Transmit Check Character"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.Location = New System.Drawing.Point(38, 104)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(229, 21)
        Me.CheckBox12.TabIndex = 2
        Me.CheckBox12.Text = "Transmit Start / End Character"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.Location = New System.Drawing.Point(38, 69)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(92, 21)
        Me.CheckBox13.TabIndex = 1
        Me.CheckBox13.Text = "Full ASCII"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.Location = New System.Drawing.Point(38, 34)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox14.TabIndex = 0
        Me.CheckBox14.Text = "Enable"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "NoGo.bmp")
        Me.ImageList1.Images.SetKeyName(1, "ClickDown.bmp")
        '
        'frmMenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.SeaGreen
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1045, 524)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.tbcAPTemplate)
        Me.Controls.Add(Me.btCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "frmMenuForm"
        Me.Text = "Application Template"
        Me.tabBarcode.ResumeLayout(False)
        Me.BarcodeConfig.ResumeLayout(False)
        Me.tbCode39.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.tbCode128.ResumeLayout(False)
        Me.tbCode128.PerformLayout()
        Me.tbCode11.ResumeLayout(False)
        Me.tbCode11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.tbCode93.ResumeLayout(False)
        Me.tbCode93.PerformLayout()
        Me.tbMSI.ResumeLayout(False)
        Me.tbMSI.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.tbCodabar.ResumeLayout(False)
        Me.tbCodabar.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.tb2of5.ResumeLayout(False)
        Me.tb2of5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tbEAN13.ResumeLayout(False)
        Me.tbEAN13.PerformLayout()
        Me.tbUPCA.ResumeLayout(False)
        Me.tbUPCA.PerformLayout()
        Me.tbEAN8.ResumeLayout(False)
        Me.tbEAN8.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.tbUPCE.ResumeLayout(False)
        Me.tbUPCE.PerformLayout()
        Me.tbISBN.ResumeLayout(False)
        Me.tbISBN.PerformLayout()
        Me.tbCodeID.ResumeLayout(False)
        Me.tbCodeID.PerformLayout()
        Me.tbWAND.ResumeLayout(False)
        Me.tbWAND.PerformLayout()
        Me.tb2of5IATA.ResumeLayout(False)
        Me.tb2of5IATA.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.tbMatrix2of5.ResumeLayout(False)
        Me.tbMatrix2of5.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.tbChinaPostage.ResumeLayout(False)
        Me.tbChinaPostage.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.tbVerify.ResumeLayout(False)
        Me.tbVerify.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.tbcAPTemplate.ResumeLayout(False)
        Me.tabForm.ResumeLayout(False)
        Me.tabForm.PerformLayout()
        Me.tabMenu.ResumeLayout(False)
        Me.tabMenu.PerformLayout()
        Me.tabLookup.ResumeLayout(False)
        Me.tabLookup.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.tabStartup.ResumeLayout(False)
        Me.tabStartup.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
