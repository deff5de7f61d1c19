Partial Class frmMenuForm
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFormAndMenuTabs()
        Me.DataSource1.Location = New System.Drawing.Point(487, 111)
        Me.DataSource1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataSource1.Name = "DataSource1"
        Me.DataSource1.Size = New System.Drawing.Size(119, 25)
        Me.DataSource1.TabIndex = 31
        '
        'Prompt1
        '
        Me.Prompt1.Enabled = False
        Me.Prompt1.Location = New System.Drawing.Point(211, 112)
        Me.Prompt1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Prompt1.MaxLength = 16
        Me.Prompt1.Name = "Prompt1"
        Me.Prompt1.Size = New System.Drawing.Size(265, 26)
        Me.Prompt1.TabIndex = 30
        '
        'DataType1
        '
        Me.DataType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataType1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataType1.FormattingEnabled = True
        Me.DataType1.Items.AddRange(New Object() {"None", "Text", "Integer", "Real", "Letter", "Boolean", "Lookup", "Fixed Data", "Prompt", "Counter", "Pass Down", "Extension", "Increment", "Calculation", "Summation"})
        Me.DataType1.Location = New System.Drawing.Point(71, 111)
        Me.DataType1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataType1.Name = "DataType1"
        Me.DataType1.Size = New System.Drawing.Size(131, 25)
        Me.DataType1.TabIndex = 29
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label22.Location = New System.Drawing.Point(41, 376)
        Me.label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(24, 17)
        Me.label22.TabIndex = 28
        Me.label22.Text = "#8"
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label21.Location = New System.Drawing.Point(41, 340)
        Me.label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(24, 17)
        Me.label21.TabIndex = 27
        Me.label21.Text = "#7"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label20.Location = New System.Drawing.Point(41, 304)
        Me.label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(24, 17)
        Me.label20.TabIndex = 26
        Me.label20.Text = "#6"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label19.Location = New System.Drawing.Point(41, 268)
        Me.label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(24, 17)
        Me.label19.TabIndex = 25
        Me.label19.Text = "#5"
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label18.Location = New System.Drawing.Point(41, 231)
        Me.label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(24, 17)
        Me.label18.TabIndex = 24
        Me.label18.Text = "#4"
        '
        'tbcAPTemplate
        '
        Me.tbcAPTemplate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbcAPTemplate.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tbcAPTemplate.Controls.Add(Me.tabForm)
        Me.tbcAPTemplate.Controls.Add(Me.tabMenu)
        Me.tbcAPTemplate.Controls.Add(Me.tabLookup)
        Me.tbcAPTemplate.Controls.Add(Me.tabBarcode)
        Me.tbcAPTemplate.Controls.Add(Me.tabStartup)
        Me.tbcAPTemplate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.tbcAPTemplate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbcAPTemplate.ItemSize = New System.Drawing.Size(150, 25)
        Me.tbcAPTemplate.Location = New System.Drawing.Point(11, 11)
        Me.tbcAPTemplate.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbcAPTemplate.Name = "tbcAPTemplate"
        Me.tbcAPTemplate.SelectedIndex = 0
        Me.tbcAPTemplate.Size = New System.Drawing.Size(1024, 460)
        Me.tbcAPTemplate.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tbcAPTemplate.TabIndex = 3
        '
        'tabForm
        '
        Me.tabForm.BackColor = System.Drawing.Color.DarkSalmon
        Me.tabForm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabForm.Controls.Add(Me.Label67)
        Me.tabForm.Controls.Add(Me.Property8)
        Me.tabForm.Controls.Add(Me.Property7)
        Me.tabForm.Controls.Add(Me.Property6)
        Me.tabForm.Controls.Add(Me.Property5)
        Me.tabForm.Controls.Add(Me.Property4)
        Me.tabForm.Controls.Add(Me.Property3)
        Me.tabForm.Controls.Add(Me.Property2)
        Me.tabForm.Controls.Add(Me.MaxLength8)
        Me.tabForm.Controls.Add(Me.MaxLength7)
        Me.tabForm.Controls.Add(Me.MaxLength6)
        Me.tabForm.Controls.Add(Me.MaxLength5)
        Me.tabForm.Controls.Add(Me.MaxLength4)
        Me.tabForm.Controls.Add(Me.MaxLength3)
        Me.tabForm.Controls.Add(Me.MaxLength2)
        Me.tabForm.Controls.Add(Me.MaxLength1)
        Me.tabForm.Controls.Add(Me.MinLength8)
        Me.tabForm.Controls.Add(Me.MinLength7)
        Me.tabForm.Controls.Add(Me.MinLength6)
        Me.tabForm.Controls.Add(Me.MinLength5)
        Me.tabForm.Controls.Add(Me.MinLength4)
        Me.tabForm.Controls.Add(Me.MinLength3)
        Me.tabForm.Controls.Add(Me.MinLength2)
        Me.tabForm.Controls.Add(Me.DataSource8)
        Me.tabForm.Controls.Add(Me.DataSource7)
        Me.tabForm.Controls.Add(Me.DataSource6)
        Me.tabForm.Controls.Add(Me.DataSource5)
        Me.tabForm.Controls.Add(Me.DataSource4)
        Me.tabForm.Controls.Add(Me.DataSource3)
        Me.tabForm.Controls.Add(Me.DataSource2)
        Me.tabForm.Controls.Add(Me.Prompt8)
        Me.tabForm.Controls.Add(Me.Prompt7)
        Me.tabForm.Controls.Add(Me.Prompt6)
        Me.tabForm.Controls.Add(Me.Prompt5)
        Me.tabForm.Controls.Add(Me.Prompt4)
        Me.tabForm.Controls.Add(Me.Prompt3)
        Me.tabForm.Controls.Add(Me.Prompt2)
        Me.tabForm.Controls.Add(Me.DataType8)
        Me.tabForm.Controls.Add(Me.DataType7)
        Me.tabForm.Controls.Add(Me.DataType6)
        Me.tabForm.Controls.Add(Me.DataType5)
        Me.tabForm.Controls.Add(Me.DataType4)
        Me.tabForm.Controls.Add(Me.DataType3)
        Me.tabForm.Controls.Add(Me.DataType2)
        Me.tabForm.Controls.Add(Me.Property1)
        Me.tabForm.Controls.Add(Me.MinLength1)
        Me.tabForm.Controls.Add(Me.DataSource1)
        Me.tabForm.Controls.Add(Me.Prompt1)
        Me.tabForm.Controls.Add(Me.DataType1)
        Me.tabForm.Controls.Add(Me.label22)
        Me.tabForm.Controls.Add(Me.label21)
        Me.tabForm.Controls.Add(Me.label20)
        Me.tabForm.Controls.Add(Me.label19)
        Me.tabForm.Controls.Add(Me.label18)
        Me.tabForm.Controls.Add(Me.label17)
        Me.tabForm.Controls.Add(Me.label16)
        Me.tabForm.Controls.Add(Me.label15)
        Me.tabForm.Controls.Add(Me.label14)
        Me.tabForm.Controls.Add(Me.label13)
        Me.tabForm.Controls.Add(Me.label12)
        Me.tabForm.Controls.Add(Me.lbDataSource)
        Me.tabForm.Controls.Add(Me.label10)
        Me.tabForm.Controls.Add(Me.label9)
        Me.tabForm.Controls.Add(Me.label8)
        Me.tabForm.Controls.Add(Me.cbRecord)
        Me.tabForm.Controls.Add(Me.label6)
        Me.tabForm.Controls.Add(Me.cbLookup)
        Me.tabForm.Controls.Add(Me.label7)
        Me.tabForm.Controls.Add(Me.cbTimeStamp)
        Me.tabForm.Controls.Add(Me.label4)
        Me.tabForm.Controls.Add(Me.cbDateStamp)
        Me.tabForm.Controls.Add(Me.label5)
        Me.tabForm.Controls.Add(Me.cbNext)
        Me.tabForm.Controls.Add(Me.label3)
        Me.tabForm.Controls.Add(Me.cbESC)
        Me.tabForm.Controls.Add(Me.label2)
        Me.tabForm.Controls.Add(Me.cbName)
        Me.tabForm.Controls.Add(Me.label1)
        Me.tabForm.Controls.Add(Me.cbLookup8)
        Me.tabForm.Controls.Add(Me.cbLookup7)
        Me.tabForm.Controls.Add(Me.cbLookup6)
        Me.tabForm.Controls.Add(Me.cbLookup5)
        Me.tabForm.Controls.Add(Me.cbLookup4)
        Me.tabForm.Controls.Add(Me.cbLookup3)
        Me.tabForm.Controls.Add(Me.cbLookup2)
        Me.tabForm.Controls.Add(Me.cbLookup1)
        Me.tabForm.Controls.Add(Me.label11)
        Me.tabForm.Location = New System.Drawing.Point(4, 29)
        Me.tabForm.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabForm.Name = "tabForm"
        Me.tabForm.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabForm.Size = New System.Drawing.Size(1016, 427)
        Me.tabForm.TabIndex = 0
        Me.tabForm.Text = "Form"
        Me.tabForm.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(788, 89)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(61, 18)
        Me.Label67.TabIndex = 87
        Me.Label67.Text = "Lookup"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label17.Location = New System.Drawing.Point(41, 195)
        Me.label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(24, 17)
        Me.label17.TabIndex = 23
        Me.label17.Text = "#3"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label16.Location = New System.Drawing.Point(41, 159)
        Me.label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(24, 17)
        Me.label16.TabIndex = 22
        Me.label16.Text = "#2"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label15.Location = New System.Drawing.Point(41, 122)
        Me.label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(24, 17)
        Me.label15.TabIndex = 21
        Me.label15.Text = "#1"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label14.Location = New System.Drawing.Point(893, 90)
        Me.label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(83, 18)
        Me.label14.TabIndex = 20
        Me.label14.Text = "Properties"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label13.Location = New System.Drawing.Point(688, 90)
        Me.label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(91, 18)
        Me.label13.TabIndex = 19
        Me.label13.Text = "Max Length"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label12.Location = New System.Drawing.Point(600, 90)
        Me.label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(88, 18)
        Me.label12.TabIndex = 18
        Me.label12.Text = "Min Length"
        '
        'lbDataSource
        '
        Me.lbDataSource.AutoSize = True
        Me.lbDataSource.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDataSource.Location = New System.Drawing.Point(484, 90)
        Me.lbDataSource.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbDataSource.Name = "lbDataSource"
        Me.lbDataSource.Size = New System.Drawing.Size(99, 18)
        Me.lbDataSource.TabIndex = 17
        Me.lbDataSource.Text = "Input Source"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label10.Location = New System.Drawing.Point(264, 89)
        Me.label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(59, 18)
        Me.label10.TabIndex = 16
        Me.label10.Text = "Prompt"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label9.Location = New System.Drawing.Point(91, 90)
        Me.label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(78, 18)
        Me.label9.TabIndex = 15
        Me.label9.Text = "Data Type"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label8.Location = New System.Drawing.Point(28, 90)
        Me.label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(39, 18)
        Me.label8.TabIndex = 14
        Me.label8.Text = "Line"
        '
        'cbRecord
        '
        Me.cbRecord.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRecord.FormattingEnabled = True
        Me.cbRecord.Items.AddRange(New Object() {"Save", "Update Lookup", "Save & Update", "Passdown", "Output Record", "Save & Output"})
        Me.cbRecord.Location = New System.Drawing.Point(811, 51)
        Me.cbRecord.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbRecord.Name = "cbRecord"
        Me.cbRecord.Size = New System.Drawing.Size(151, 26)
        Me.cbRecord.TabIndex = 13
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(736, 56)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(67, 19)
        Me.label6.TabIndex = 12
        Me.label6.Text = "Record:"
        '
        'cbLookup
        '
        Me.cbLookup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLookup.FormattingEnabled = True
        Me.cbLookup.Items.AddRange(New Object() {"None", "Lookup1", "Lookup2", "Lookup3"})
        Me.cbLookup.Location = New System.Drawing.Point(811, 16)
        Me.cbLookup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbLookup.Name = "cbLookup"
        Me.cbLookup.Size = New System.Drawing.Size(151, 26)
        Me.cbLookup.TabIndex = 11
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(736, 21)
        Me.label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(67, 19)
        Me.label7.TabIndex = 10
        Me.label7.Text = "Lookup:"
        '
        'cbTimeStamp
        '
        Me.cbTimeStamp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTimeStamp.FormattingEnabled = True
        Me.cbTimeStamp.Items.AddRange(New Object() {"None", "+hh:mm:ss", "+hh:mm", "+hhmmss", "+hhmm", "hh:mm:ss+", "hh:mm+", "hhmmss+", "hhmm+"})
        Me.cbTimeStamp.Location = New System.Drawing.Point(539, 50)
        Me.cbTimeStamp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbTimeStamp.Name = "cbTimeStamp"
        Me.cbTimeStamp.Size = New System.Drawing.Size(143, 26)
        Me.cbTimeStamp.TabIndex = 9
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(431, 55)
        Me.label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(99, 19)
        Me.label4.TabIndex = 8
        Me.label4.Text = "Time Stamp:"
        '
        'cbDateStamp
        '
        Me.cbDateStamp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDateStamp.FormattingEnabled = True
        Me.cbDateStamp.Items.AddRange(New Object() {"None", "+yyyy/mm/dd", "+mm/dd/yyyy", "+dd/mm/yyyy", "+yyyymmdd", "+mmddyyyy", "+ddmmyyyy", "yyyy/mm/dd+", "mm/dd/yyyy+", "dd/mm/yyyy+", "yyyymmdd+", "mmddyyyy+", "ddmmyyyy+"})
        Me.cbDateStamp.Location = New System.Drawing.Point(539, 15)
        Me.cbDateStamp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbDateStamp.Name = "cbDateStamp"
        Me.cbDateStamp.Size = New System.Drawing.Size(143, 26)
        Me.cbDateStamp.TabIndex = 7
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(431, 20)
        Me.label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(99, 19)
        Me.label5.TabIndex = 6
        Me.label5.Text = "Date Stamp:"
        '
        'cbNext
        '
        Me.cbNext.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext.FormattingEnabled = True
        Me.cbNext.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext.Location = New System.Drawing.Point(300, 50)
        Me.cbNext.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext.Name = "cbNext"
        Me.cbNext.Size = New System.Drawing.Size(99, 26)
        Me.cbNext.TabIndex = 5
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(211, 55)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(45, 19)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Next:"
        '
        'cbESC
        '
        Me.cbESC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbESC.FormattingEnabled = True
        Me.cbESC.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbESC.Location = New System.Drawing.Point(300, 15)
        Me.cbESC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbESC.Name = "cbESC"
        Me.cbESC.Size = New System.Drawing.Size(99, 26)
        Me.cbESC.TabIndex = 3
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(211, 20)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(42, 19)
        Me.label2.TabIndex = 2
        Me.label2.Text = "Esc:"
        '
        'cbName
        '
        Me.cbName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbName.FormattingEnabled = True
        Me.cbName.Items.AddRange(New Object() {"Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbName.Location = New System.Drawing.Point(84, 16)
        Me.cbName.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbName.Name = "cbName"
        Me.cbName.Size = New System.Drawing.Size(100, 26)
        Me.cbName.TabIndex = 1
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(16, 24)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(59, 19)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Name:"
        '
        'tabMenu
        '
        Me.tabMenu.BackColor = System.Drawing.Color.Peru
        Me.tabMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabMenu.Controls.Add(Me.cbNext10)
        Me.tabMenu.Controls.Add(Me.cbNext9)
        Me.tabMenu.Controls.Add(Me.cbNext8)
        Me.tabMenu.Controls.Add(Me.Label36)
        Me.tabMenu.Controls.Add(Me.Label37)
        Me.tabMenu.Controls.Add(Me.Label38)
        Me.tabMenu.Controls.Add(Me.tbItem10)
        Me.tabMenu.Controls.Add(Me.tbItem9)
        Me.tabMenu.Controls.Add(Me.tbItem8)
        Me.tabMenu.Controls.Add(Me.cbNext7)
        Me.tabMenu.Controls.Add(Me.cbNext6)
        Me.tabMenu.Controls.Add(Me.cbNext5)
        Me.tabMenu.Controls.Add(Me.cbNext4)
        Me.tabMenu.Controls.Add(Me.cbNext3)
        Me.tabMenu.Controls.Add(Me.cbNext2)
        Me.tabMenu.Controls.Add(Me.cbNext1)
        Me.tabMenu.Controls.Add(Me.label35)
        Me.tabMenu.Controls.Add(Me.label34)
        Me.tabMenu.Controls.Add(Me.label31)
        Me.tabMenu.Controls.Add(Me.label32)
        Me.tabMenu.Controls.Add(Me.label33)
        Me.tabMenu.Controls.Add(Me.label29)
        Me.tabMenu.Controls.Add(Me.label30)
        Me.tabMenu.Controls.Add(Me.label28)
        Me.tabMenu.Controls.Add(Me.label27)
        Me.tabMenu.Controls.Add(Me.label26)
        Me.tabMenu.Controls.Add(Me.tbItem7)
        Me.tabMenu.Controls.Add(Me.tbItem6)
        Me.tabMenu.Controls.Add(Me.tbItem5)
        Me.tabMenu.Controls.Add(Me.tbItem4)
        Me.tabMenu.Controls.Add(Me.tbItem3)
        Me.tabMenu.Controls.Add(Me.tbItem2)
        Me.tabMenu.Controls.Add(Me.tbItem1)
        Me.tabMenu.Controls.Add(Me.groupBox1)
        Me.tabMenu.Controls.Add(Me.label25)
        Me.tabMenu.Controls.Add(Me.tbCaption)
        Me.tabMenu.Controls.Add(Me.cbMenuESC)
        Me.tabMenu.Controls.Add(Me.label24)
        Me.tabMenu.Controls.Add(Me.cbMenuName)
        Me.tabMenu.Controls.Add(Me.label23)
        Me.tabMenu.ForeColor = System.Drawing.Color.Black
        Me.tabMenu.Location = New System.Drawing.Point(4, 29)
        Me.tabMenu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabMenu.Name = "tabMenu"
        Me.tabMenu.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabMenu.Size = New System.Drawing.Size(1016, 427)
        Me.tabMenu.TabIndex = 2
        Me.tabMenu.Text = "Menu"
        Me.tabMenu.UseVisualStyleBackColor = True
        '
        'cbNext10
        '
        Me.cbNext10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext10.FormattingEnabled = True
        Me.cbNext10.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext10.Location = New System.Drawing.Point(795, 356)
        Me.cbNext10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext10.Name = "cbNext10"
        Me.cbNext10.Size = New System.Drawing.Size(127, 26)
        Me.cbNext10.TabIndex = 39
        '
        'cbNext9
        '
        Me.cbNext9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext9.FormattingEnabled = True
        Me.cbNext9.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext9.Location = New System.Drawing.Point(795, 322)
        Me.cbNext9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext9.Name = "cbNext9"
        Me.cbNext9.Size = New System.Drawing.Size(127, 26)
        Me.cbNext9.TabIndex = 38
        '
        'cbNext8
        '
        Me.cbNext8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext8.FormattingEnabled = True
        Me.cbNext8.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext8.Location = New System.Drawing.Point(795, 289)
        Me.cbNext8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext8.Name = "cbNext8"
        Me.cbNext8.Size = New System.Drawing.Size(127, 26)
        Me.cbNext8.TabIndex = 37
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(484, 364)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(36, 19)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "#10"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(484, 331)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 19)
        Me.Label37.TabIndex = 35
        Me.Label37.Text = "#9"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(484, 300)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 19)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "#8"
        '
        'tbItem10
        '
        Me.tbItem10.Location = New System.Drawing.Point(547, 359)
        Me.tbItem10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem10.MaxLength = 16
        Me.tbItem10.Name = "tbItem10"
        Me.tbItem10.Size = New System.Drawing.Size(239, 26)
        Me.tbItem10.TabIndex = 33
        '
        'tbItem9
        '
        Me.tbItem9.Location = New System.Drawing.Point(547, 325)
        Me.tbItem9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem9.MaxLength = 16
        Me.tbItem9.Name = "tbItem9"
        Me.tbItem9.Size = New System.Drawing.Size(239, 26)
        Me.tbItem9.TabIndex = 32
        '
        'tbItem8
        '
        Me.tbItem8.Location = New System.Drawing.Point(547, 291)
        Me.tbItem8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem8.MaxLength = 16
        Me.tbItem8.Name = "tbItem8"
        Me.tbItem8.Size = New System.Drawing.Size(239, 26)
        Me.tbItem8.TabIndex = 31
        '
        'cbNext7
        '
        Me.cbNext7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext7.FormattingEnabled = True
        Me.cbNext7.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext7.Location = New System.Drawing.Point(795, 255)
        Me.cbNext7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext7.Name = "cbNext7"
        Me.cbNext7.Size = New System.Drawing.Size(127, 26)
        Me.cbNext7.TabIndex = 30
        '
        'cbNext6
        '
        Me.cbNext6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext6.FormattingEnabled = True
        Me.cbNext6.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext6.Location = New System.Drawing.Point(795, 221)
        Me.cbNext6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext6.Name = "cbNext6"
        Me.cbNext6.Size = New System.Drawing.Size(127, 26)
        Me.cbNext6.TabIndex = 29
        '
        'cbNext5
        '
        Me.cbNext5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext5.FormattingEnabled = True
        Me.cbNext5.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext5.Location = New System.Drawing.Point(795, 188)
        Me.cbNext5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext5.Name = "cbNext5"
        Me.cbNext5.Size = New System.Drawing.Size(127, 26)
        Me.cbNext5.TabIndex = 28
        '
        'cbNext4
        '
        Me.cbNext4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext4.FormattingEnabled = True
        Me.cbNext4.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext4.Location = New System.Drawing.Point(795, 154)
        Me.cbNext4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext4.Name = "cbNext4"
        Me.cbNext4.Size = New System.Drawing.Size(127, 26)
        Me.cbNext4.TabIndex = 27
        '
        'cbNext3
        '
        Me.cbNext3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext3.FormattingEnabled = True
        Me.cbNext3.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext3.Location = New System.Drawing.Point(795, 120)
        Me.cbNext3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext3.Name = "cbNext3"
        Me.cbNext3.Size = New System.Drawing.Size(127, 26)
        Me.cbNext3.TabIndex = 26
        '
        'cbNext2
        '
        Me.cbNext2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext2.FormattingEnabled = True
        Me.cbNext2.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext2.Location = New System.Drawing.Point(795, 88)
        Me.cbNext2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext2.Name = "cbNext2"
        Me.cbNext2.Size = New System.Drawing.Size(127, 26)
        Me.cbNext2.TabIndex = 25
        '
        'cbNext1
        '
        Me.cbNext1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNext1.FormattingEnabled = True
        Me.cbNext1.Items.AddRange(New Object() {"Main", "Menu1", "Menu2", "Menu3", "Menu4", "Menu5", "Menu6", "Menu7", "Menu8", "Menu9", "Menu10", "Form1", "Form2", "Form3", "Form4", "Form5", "Form6", "Form7", "Form8", "Form9", "Form10"})
        Me.cbNext1.Location = New System.Drawing.Point(795, 55)
        Me.cbNext1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbNext1.Name = "cbNext1"
        Me.cbNext1.Size = New System.Drawing.Size(127, 26)
        Me.cbNext1.TabIndex = 24
        '
        'label35
        '
        Me.label35.AutoSize = True
        Me.label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label35.Location = New System.Drawing.Point(829, 30)
        Me.label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label35.Name = "label35"
        Me.label35.Size = New System.Drawing.Size(45, 19)
        Me.label35.TabIndex = 23
        Me.label35.Text = "Next"
        '
        'label34
        '
        Me.label34.AutoSize = True
        Me.label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label34.Location = New System.Drawing.Point(611, 30)
        Me.label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(91, 19)
        Me.label34.TabIndex = 22
        Me.label34.Text = "Item Name"
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(484, 262)
        Me.label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(27, 19)
        Me.label31.TabIndex = 21
        Me.label31.Text = "#7"
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(484, 230)
        Me.label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(27, 19)
        Me.label32.TabIndex = 20
        Me.label32.Text = "#6"
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.Location = New System.Drawing.Point(484, 199)
        Me.label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(27, 19)
        Me.label33.TabIndex = 19
        Me.label33.Text = "#5"
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(484, 164)
        Me.label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(27, 19)
        Me.label29.TabIndex = 18
        Me.label29.Text = "#4"
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(484, 129)
        Me.label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(27, 19)
        Me.label30.TabIndex = 17
        Me.label30.Text = "#3"
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(484, 95)
        Me.label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(27, 19)
        Me.label28.TabIndex = 16
        Me.label28.Text = "#2"
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(484, 61)
        Me.label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(27, 19)
        Me.label27.TabIndex = 15
        Me.label27.Text = "#1"
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label26.Location = New System.Drawing.Point(449, 30)
        Me.label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(74, 19)
        Me.label26.TabIndex = 14
        Me.label26.Text = "Item No."
        '
        'tbItem7
        '
        Me.tbItem7.Location = New System.Drawing.Point(547, 258)
        Me.tbItem7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem7.MaxLength = 16
        Me.tbItem7.Name = "tbItem7"
        Me.tbItem7.Size = New System.Drawing.Size(239, 26)
        Me.tbItem7.TabIndex = 13
        '
        'tbItem6
        '
        Me.tbItem6.Location = New System.Drawing.Point(547, 224)
        Me.tbItem6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem6.MaxLength = 16
        Me.tbItem6.Name = "tbItem6"
        Me.tbItem6.Size = New System.Drawing.Size(239, 26)
        Me.tbItem6.TabIndex = 12
        '
        'tbItem5
        '
        Me.tbItem5.Location = New System.Drawing.Point(547, 190)
        Me.tbItem5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbItem5.MaxLength = 16
        Me.tbItem5.Name = "tbItem5"
        Me.tbItem5.Size = New System.Drawing.Size(239, 26)
        Me.tbItem5.TabIndex = 11
        '
        'tabLookup
        '
        Me.tabLookup.BackColor = System.Drawing.Color.LightGray
        Me.tabLookup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabLookup.Controls.Add(Me.kf7)
        Me.tabLookup.Controls.Add(Me.kf6)
        Me.tabLookup.Controls.Add(Me.kf5)
        Me.tabLookup.Controls.Add(Me.kf4)
        Me.tabLookup.Controls.Add(Me.kf3)
        Me.tabLookup.Controls.Add(Me.kf2)
        Me.tabLookup.Controls.Add(Me.kf1)
        Me.tabLookup.Controls.Add(Me.kf0)
        Me.tabLookup.Controls.Add(Me.Label85)
        Me.tabLookup.Controls.Add(Me.lth7)
        Me.tabLookup.Controls.Add(Me.Label86)
        Me.tabLookup.Controls.Add(Me.lth6)
        Me.tabLookup.Controls.Add(Me.lth5)
        Me.tabLookup.Controls.Add(Me.lth4)
        Me.tabLookup.Controls.Add(Me.lth3)
        Me.tabLookup.Controls.Add(Me.lth2)
        Me.tabLookup.Controls.Add(Me.lth1)
        Me.tabLookup.Controls.Add(Me.lth0)
        Me.tabLookup.Controls.Add(Me.Label75)
        Me.tabLookup.Controls.Add(Me.ofs7)
        Me.tabLookup.Controls.Add(Me.Label76)
        Me.tabLookup.Controls.Add(Me.Label77)
        Me.tabLookup.Controls.Add(Me.Label78)
        Me.tabLookup.Controls.Add(Me.Label79)
        Me.tabLookup.Controls.Add(Me.Label80)
        Me.tabLookup.Controls.Add(Me.Label81)
        Me.tabLookup.Controls.Add(Me.Label82)
        Me.tabLookup.Controls.Add(Me.Label83)
        Me.tabLookup.Controls.Add(Me.Label84)
        Me.tabLookup.Controls.Add(Me.ofs6)
        Me.tabLookup.Controls.Add(Me.ofs5)
        Me.tabLookup.Controls.Add(Me.ofs4)
        Me.tabLookup.Controls.Add(Me.ofs3)
    End Sub


End Class
