Partial Class frmMenuForm
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeEanUpcPages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuForm))
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(560, 171)
        Me.GroupBox12.TabIndex = 20
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Start/End Transmit Type"
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.Location = New System.Drawing.Point(83, 51)
        Me.RadioButton20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(145, 24)
        Me.RadioButton20.TabIndex = 3
        Me.RadioButton20.Text = "ABCD/ABCD"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.Location = New System.Drawing.Point(83, 109)
        Me.RadioButton17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(145, 24)
        Me.RadioButton17.TabIndex = 2
        Me.RadioButton17.Text = "ABCD/TN*E"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.Location = New System.Drawing.Point(344, 51)
        Me.RadioButton18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(145, 24)
        Me.RadioButton18.TabIndex = 1
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "abcd/abcd"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Font = New System.Drawing.Font("MS Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.Location = New System.Drawing.Point(344, 109)
        Me.RadioButton19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(145, 24)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.Text = "abcd/tn*e"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(180, 90)
        Me.CheckBox35.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(299, 26)
        Me.CheckBox35.TabIndex = 19
        Me.CheckBox35.Text = "Transmit Start/End Character."
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Checked = True
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.Location = New System.Drawing.Point(180, 36)
        Me.CheckBox36.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox36.TabIndex = 18
        Me.CheckBox36.Text = "Enable"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'tb2of5
        '
        Me.tb2of5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tb2of5.Controls.Add(Me.CheckBox22)
        Me.tb2of5.Controls.Add(Me.CheckBox23)
        Me.tb2of5.Controls.Add(Me.CheckBox24)
        Me.tb2of5.Controls.Add(Me.GroupBox8)
        Me.tb2of5.Location = New System.Drawing.Point(4, 29)
        Me.tb2of5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tb2of5.Name = "tb2of5"
        Me.tb2of5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tb2of5.Size = New System.Drawing.Size(992, 373)
        Me.tb2of5.TabIndex = 1
        Me.tb2of5.Text = "Interleaved 2 of 5"
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Enabled = False
        Me.CheckBox22.Location = New System.Drawing.Point(193, 135)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(187, 26)
        Me.CheckBox22.TabIndex = 9
        Me.CheckBox22.Text = "Verify Checksum"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Enabled = False
        Me.CheckBox23.Location = New System.Drawing.Point(193, 81)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(269, 26)
        Me.CheckBox23.TabIndex = 8
        Me.CheckBox23.Text = "Transmit Check Character"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(193, 32)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox24.TabIndex = 7
        Me.CheckBox24.Text = "Enable"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Button38)
        Me.GroupBox8.Controls.Add(Me.Button37)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.TextBox1)
        Me.GroupBox8.Controls.Add(Me.RadioButton2)
        Me.GroupBox8.Controls.Add(Me.RadioButton1)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(193, 185)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(552, 138)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Barcode Length"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(481, 82)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(54, 19)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "(HEX)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(481, 46)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 19)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "(HEX)"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.OliveDrab
        Me.Button38.Enabled = False
        Me.Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Me.Button38.Location = New System.Drawing.Point(439, 78)
        Me.Button38.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(35, 32)
        Me.Button38.TabIndex = 5
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.OliveDrab
        Me.Button37.Enabled = False
        Me.Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Me.Button37.Location = New System.Drawing.Point(439, 38)
        Me.Button37.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(35, 32)
        Me.Button37.TabIndex = 4
        Me.Button37.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(360, 80)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(77, 25)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "043000"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(360, 41)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(77, 25)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "0430"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(55, 78)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(265, 25)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "User Define Length Setting:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(55, 40)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(247, 25)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Barcode Length Setting:"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'tbEAN13
        '
        Me.tbEAN13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbEAN13.Controls.Add(Me.CheckBox39)
        Me.tbEAN13.Controls.Add(Me.CheckBox38)
        Me.tbEAN13.Controls.Add(Me.CheckBox40)
        Me.tbEAN13.Controls.Add(Me.CheckBox41)
        Me.tbEAN13.Controls.Add(Me.CheckBox42)
        Me.tbEAN13.Controls.Add(Me.CheckBox43)
        Me.tbEAN13.Location = New System.Drawing.Point(4, 29)
        Me.tbEAN13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbEAN13.Name = "tbEAN13"
        Me.tbEAN13.Size = New System.Drawing.Size(992, 373)
        Me.tbEAN13.TabIndex = 11
        Me.tbEAN13.Text = "EAN-13 / JAN-13"
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(227, 241)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(193, 26)
        Me.CheckBox39.TabIndex = 24
        Me.CheckBox39.Text = "Truncate 1st digit."
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Checked = True
        Me.CheckBox38.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox38.Location = New System.Drawing.Point(227, 175)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(273, 26)
        Me.CheckBox38.TabIndex = 23
        Me.CheckBox38.Text = "Transmit Check Character."
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Checked = True
        Me.CheckBox40.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox40.Location = New System.Drawing.Point(489, 112)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(131, 26)
        Me.CheckBox40.TabIndex = 22
        Me.CheckBox40.Text = "Checkdigit"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(227, 112)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(149, 26)
        Me.CheckBox41.TabIndex = 21
        Me.CheckBox41.Text = "ADD-ON 2/5"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(489, 54)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(199, 26)
        Me.CheckBox42.TabIndex = 20
        Me.CheckBox42.Text = "Truncate 2nd digit."
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Checked = True
        Me.CheckBox43.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox43.Location = New System.Drawing.Point(227, 54)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox43.TabIndex = 19
        Me.CheckBox43.Text = "Enable"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'tbUPCA
        '
        Me.tbUPCA.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbUPCA.Controls.Add(Me.CheckBox44)
        Me.tbUPCA.Controls.Add(Me.CheckBox45)
        Me.tbUPCA.Controls.Add(Me.CheckBox46)
        Me.tbUPCA.Controls.Add(Me.CheckBox47)
        Me.tbUPCA.Controls.Add(Me.CheckBox48)
        Me.tbUPCA.Location = New System.Drawing.Point(4, 29)
        Me.tbUPCA.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbUPCA.Name = "tbUPCA"
        Me.tbUPCA.Size = New System.Drawing.Size(992, 373)
        Me.tbUPCA.TabIndex = 12
        Me.tbUPCA.Text = "UPC-A"
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(229, 244)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(239, 26)
        Me.CheckBox44.TabIndex = 30
        Me.CheckBox44.Text = "Truncate Leading Digit."
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Checked = True
        Me.CheckBox45.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox45.Location = New System.Drawing.Point(229, 178)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(273, 26)
        Me.CheckBox45.TabIndex = 29
        Me.CheckBox45.Text = "Transmit Check Character."
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(229, 115)
        Me.CheckBox46.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(149, 26)
        Me.CheckBox46.TabIndex = 27
        Me.CheckBox46.Text = "ADD-ON 2/5"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(492, 56)
        Me.CheckBox47.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(271, 26)
        Me.CheckBox47.TabIndex = 26
        Me.CheckBox47.Text = "UPC-A Convert to EAN-13."
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Checked = True
        Me.CheckBox48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox48.Location = New System.Drawing.Point(229, 56)
        Me.CheckBox48.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox48.TabIndex = 25
        Me.CheckBox48.Text = "Enable"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'tbEAN8
        '
        Me.tbEAN8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbEAN8.Controls.Add(Me.GroupBox13)
        Me.tbEAN8.Controls.Add(Me.CheckBox49)
        Me.tbEAN8.Controls.Add(Me.CheckBox50)
        Me.tbEAN8.Controls.Add(Me.CheckBox51)
        Me.tbEAN8.Controls.Add(Me.CheckBox52)
        Me.tbEAN8.Location = New System.Drawing.Point(4, 29)
        Me.tbEAN8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbEAN8.Name = "tbEAN8"
        Me.tbEAN8.Size = New System.Drawing.Size(992, 373)
        Me.tbEAN8.TabIndex = 13
        Me.tbEAN8.Text = "EAN-8 / JAN-8"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton21)
        Me.GroupBox13.Controls.Add(Me.RadioButton22)
        Me.GroupBox13.Controls.Add(Me.RadioButton23)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(437, 54)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(383, 238)
        Me.GroupBox13.TabIndex = 35
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "EAN-8 Convert to EAN-13"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Location = New System.Drawing.Point(47, 174)
        Me.RadioButton21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(109, 28)
        Me.RadioButton21.TabIndex = 2
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Disable"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Checked = True
        Me.RadioButton22.Location = New System.Drawing.Point(47, 96)
        Me.RadioButton22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(295, 70)
        Me.RadioButton22.TabIndex = 1
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Enable 2 [add zeros in the middle of barcode]"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.Location = New System.Drawing.Point(47, 40)
        Me.RadioButton23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(295, 58)
        Me.RadioButton23.TabIndex = 0
        Me.RadioButton23.Text = "Enable 1 [add zeros in the front of barcode]"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(160, 252)
        Me.CheckBox49.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(239, 26)
        Me.CheckBox49.TabIndex = 34
        Me.CheckBox49.Text = "Truncate Leading Digit."
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Checked = True
        Me.CheckBox50.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox50.Location = New System.Drawing.Point(160, 186)
        Me.CheckBox50.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(273, 26)
        Me.CheckBox50.TabIndex = 33
        Me.CheckBox50.Text = "Transmit Check Character."
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(160, 124)
        Me.CheckBox51.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(149, 26)
        Me.CheckBox51.TabIndex = 32
        Me.CheckBox51.Text = "ADD-ON 2/5"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Checked = True
        Me.CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox52.Location = New System.Drawing.Point(160, 65)
        Me.CheckBox52.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox52.TabIndex = 31
        Me.CheckBox52.Text = "Enable"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'tbUPCE
        '
        Me.tbUPCE.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbUPCE.Controls.Add(Me.CheckBox53)
        Me.tbUPCE.Controls.Add(Me.CheckBox54)
        Me.tbUPCE.Controls.Add(Me.CheckBox55)
        Me.tbUPCE.Controls.Add(Me.CheckBox56)
        Me.tbUPCE.Controls.Add(Me.CheckBox57)
        Me.tbUPCE.Location = New System.Drawing.Point(4, 29)
        Me.tbUPCE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbUPCE.Name = "tbUPCE"
        Me.tbUPCE.Size = New System.Drawing.Size(992, 373)
        Me.tbUPCE.TabIndex = 14
        Me.tbUPCE.Text = "UPC-E"
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(228, 245)
        Me.CheckBox53.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(239, 26)
        Me.CheckBox53.TabIndex = 35
        Me.CheckBox53.Text = "Truncate Leading Digit."
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Checked = True
        Me.CheckBox54.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox54.Location = New System.Drawing.Point(228, 179)
        Me.CheckBox54.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(273, 26)
        Me.CheckBox54.TabIndex = 34
        Me.CheckBox54.Text = "Transmit Check Character."
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(228, 116)
        Me.CheckBox55.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(149, 26)
        Me.CheckBox55.TabIndex = 33
        Me.CheckBox55.Text = "ADD-ON 2/5"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(491, 58)
        Me.CheckBox56.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(261, 26)
        Me.CheckBox56.TabIndex = 32
        Me.CheckBox56.Text = "UPC-E Convert to UPC-A"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Checked = True
        Me.CheckBox57.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox57.Location = New System.Drawing.Point(228, 58)
        Me.CheckBox57.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox57.TabIndex = 31
        Me.CheckBox57.Text = "Enable"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'tbISBN
        '
        Me.tbISBN.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbISBN.Controls.Add(Me.CheckBox58)
        Me.tbISBN.Location = New System.Drawing.Point(4, 29)
        Me.tbISBN.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbISBN.Name = "tbISBN"
        Me.tbISBN.Size = New System.Drawing.Size(992, 373)
        Me.tbISBN.TabIndex = 15
        Me.tbISBN.Text = "ISBN / ISSN"
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(379, 149)
        Me.CheckBox58.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(100, 26)
        Me.CheckBox58.TabIndex = 32
        Me.CheckBox58.Text = "Enable"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'tbCodeID
        '
        Me.tbCodeID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tbCodeID.Controls.Add(Me.Label74)
        Me.tbCodeID.Controls.Add(Me.TextBox28)
        Me.tbCodeID.Controls.Add(Me.CheckBox90)
        Me.tbCodeID.Controls.Add(Me.Button3)
        Me.tbCodeID.Controls.Add(Me.Label73)
        Me.tbCodeID.Controls.Add(Me.TextBox27)
        Me.tbCodeID.Controls.Add(Me.CheckBox89)
        Me.tbCodeID.Controls.Add(Me.Button2)
        Me.tbCodeID.Controls.Add(Me.Label66)
        Me.tbCodeID.Controls.Add(Me.TextBox26)
        Me.tbCodeID.Controls.Add(Me.CheckBox88)
        Me.tbCodeID.Controls.Add(Me.Button1)
        Me.tbCodeID.Controls.Add(Me.Label45)
        Me.tbCodeID.Controls.Add(Me.TextBox21)
        Me.tbCodeID.Controls.Add(Me.CheckBox67)
        Me.tbCodeID.Controls.Add(Me.Label46)
        Me.tbCodeID.Controls.Add(Me.TextBox22)
        Me.tbCodeID.Controls.Add(Me.CheckBox68)
        Me.tbCodeID.Controls.Add(Me.Label47)
        Me.tbCodeID.Controls.Add(Me.TextBox23)
        Me.tbCodeID.Controls.Add(Me.CheckBox69)
        Me.tbCodeID.Controls.Add(Me.Label48)
        Me.tbCodeID.Controls.Add(Me.TextBox18)
        Me.tbCodeID.Controls.Add(Me.CheckBox64)
        Me.tbCodeID.Controls.Add(Me.Label49)
        Me.tbCodeID.Controls.Add(Me.TextBox19)
        Me.tbCodeID.Controls.Add(Me.CheckBox65)
        Me.tbCodeID.Controls.Add(Me.Label50)
        Me.tbCodeID.Controls.Add(Me.TextBox20)
        Me.tbCodeID.Controls.Add(Me.CheckBox66)
        Me.tbCodeID.Controls.Add(Me.Label51)
        Me.tbCodeID.Controls.Add(Me.TextBox15)
        Me.tbCodeID.Controls.Add(Me.CheckBox61)
        Me.tbCodeID.Controls.Add(Me.Label52)
        Me.tbCodeID.Controls.Add(Me.TextBox16)
        Me.tbCodeID.Controls.Add(Me.CheckBox62)
        Me.tbCodeID.Controls.Add(Me.Label53)
        Me.tbCodeID.Controls.Add(Me.TextBox17)
        Me.tbCodeID.Controls.Add(Me.CheckBox63)
        Me.tbCodeID.Controls.Add(Me.Label54)
        Me.tbCodeID.Controls.Add(Me.TextBox12)
        Me.tbCodeID.Controls.Add(Me.CheckBox59)
        Me.tbCodeID.Controls.Add(Me.Label55)
        Me.tbCodeID.Controls.Add(Me.TextBox13)
        Me.tbCodeID.Controls.Add(Me.CheckBox60)
        Me.tbCodeID.Controls.Add(Me.Label56)
        Me.tbCodeID.Controls.Add(Me.TextBox14)
        Me.tbCodeID.Controls.Add(Me.CheckBox70)
        Me.tbCodeID.Controls.Add(Me.Label57)
        Me.tbCodeID.Controls.Add(Me.TextBox11)
        Me.tbCodeID.Controls.Add(Me.CheckBox71)
        Me.tbCodeID.Controls.Add(Me.Label58)
        Me.tbCodeID.Controls.Add(Me.TextBox10)
        Me.tbCodeID.Controls.Add(Me.CheckBox72)
        Me.tbCodeID.Controls.Add(Me.Label59)
        Me.tbCodeID.Controls.Add(Me.TextBox9)
        Me.tbCodeID.Controls.Add(Me.CheckBox73)
        Me.tbCodeID.Controls.Add(Me.Button57)
        Me.tbCodeID.Controls.Add(Me.Button58)
        Me.tbCodeID.Controls.Add(Me.Button59)
        Me.tbCodeID.Controls.Add(Me.Button54)
        Me.tbCodeID.Controls.Add(Me.Button55)
        Me.tbCodeID.Controls.Add(Me.Button56)
        Me.tbCodeID.Controls.Add(Me.Button51)
        Me.tbCodeID.Controls.Add(Me.Button52)
        Me.tbCodeID.Controls.Add(Me.Button53)
        Me.tbCodeID.Controls.Add(Me.Button48)
        Me.tbCodeID.Controls.Add(Me.Button49)
        Me.tbCodeID.Controls.Add(Me.Button50)
        Me.tbCodeID.Controls.Add(Me.Button47)
        Me.tbCodeID.Controls.Add(Me.Button46)
        Me.tbCodeID.Controls.Add(Me.Button45)
        Me.tbCodeID.Location = New System.Drawing.Point(4, 29)
        Me.tbCodeID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbCodeID.Name = "tbCodeID"
        Me.tbCodeID.Size = New System.Drawing.Size(992, 373)
        Me.tbCodeID.TabIndex = 16
        Me.tbCodeID.Text = "Code ID"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Enabled = False
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(903, 191)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(54, 19)
        Me.Label74.TabIndex = 79
        Me.Label74.Text = "(HEX)"
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(781, 186)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(77, 25)
        Me.TextBox28.TabIndex = 77
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Enabled = False
        Me.CheckBox90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox90.Location = New System.Drawing.Point(756, 155)
        Me.CheckBox90.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(87, 28)
        Me.CheckBox90.TabIndex = 76
        Me.CheckBox90.Text = "ISSN"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.OliveDrab
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(860, 182)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 32)
        Me.Button3.TabIndex = 78
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Enabled = False
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(903, 126)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(54, 19)
        Me.Label73.TabIndex = 75
        Me.Label73.Text = "(HEX)"
        '
        'TextBox27
        '
        Me.TextBox27.Enabled = False
        Me.TextBox27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(781, 121)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(77, 25)
        Me.TextBox27.TabIndex = 73
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Enabled = False
        Me.CheckBox89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox89.Location = New System.Drawing.Point(756, 90)
        Me.CheckBox89.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(88, 28)
        Me.CheckBox89.TabIndex = 72
        Me.CheckBox89.Text = "ISBN"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.OliveDrab
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(860, 118)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 32)
        Me.Button2.TabIndex = 74
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Enabled = False
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(903, 65)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(54, 19)
        Me.Label66.TabIndex = 71
        Me.Label66.Text = "(HEX)"
        '
        'TextBox26
        '
        Me.TextBox26.Enabled = False
        Me.TextBox26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(781, 60)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(77, 25)
        Me.TextBox26.TabIndex = 69
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Enabled = False
        Me.CheckBox88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox88.Location = New System.Drawing.Point(756, 29)
        Me.CheckBox88.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(80, 28)
        Me.CheckBox88.TabIndex = 68
        Me.CheckBox88.Text = "GS1"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.OliveDrab
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(860, 56)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 32)
        Me.Button1.TabIndex = 70
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Enabled = False
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(675, 328)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 19)
        Me.Label45.TabIndex = 67
        Me.Label45.Text = "(HEX)"
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(553, 322)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(77, 25)
        Me.TextBox21.TabIndex = 65
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Enabled = False
        Me.CheckBox67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox67.Location = New System.Drawing.Point(528, 291)
        Me.CheckBox67.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(101, 28)
        Me.CheckBox67.TabIndex = 64
        Me.CheckBox67.Text = "UPC-A"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Enabled = False
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(433, 328)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 19)
        Me.Label46.TabIndex = 63
        Me.Label46.Text = "(HEX)"
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(312, 322)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(77, 25)
        Me.TextBox22.TabIndex = 61
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Enabled = False
        Me.CheckBox68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox68.Location = New System.Drawing.Point(287, 291)
        Me.CheckBox68.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(155, 28)
        Me.CheckBox68.TabIndex = 60
        Me.CheckBox68.Text = "Matrix 2 of 5"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Enabled = False
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(193, 328)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(54, 19)
        Me.Label47.TabIndex = 59
        Me.Label47.Text = "(HEX)"
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(72, 322)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(77, 25)
        Me.TextBox23.TabIndex = 57
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Enabled = False
        Me.CheckBox69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox69.Location = New System.Drawing.Point(47, 291)
        Me.CheckBox69.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(173, 28)
        Me.CheckBox69.TabIndex = 56
        Me.CheckBox69.Text = "MSI/PLESSEY"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Enabled = False
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(675, 260)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(54, 19)
        Me.Label48.TabIndex = 55
        Me.Label48.Text = "(HEX)"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(553, 255)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(77, 25)
        Me.TextBox18.TabIndex = 53
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Enabled = False
        Me.CheckBox64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox64.Location = New System.Drawing.Point(528, 224)
        Me.CheckBox64.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(97, 28)
        Me.CheckBox64.TabIndex = 52
        Me.CheckBox64.Text = "EAN-8"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Enabled = False
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(433, 260)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(54, 19)
        Me.Label49.TabIndex = 51
        Me.Label49.Text = "(HEX)"
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(312, 255)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(77, 25)
        Me.TextBox19.TabIndex = 49
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Enabled = False
        Me.CheckBox65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox65.Location = New System.Drawing.Point(287, 224)
        Me.CheckBox65.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(204, 28)
        Me.CheckBox65.TabIndex = 48
        Me.CheckBox65.Text = "Interleaved 2 of 5"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Enabled = False
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
