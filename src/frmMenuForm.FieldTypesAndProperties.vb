' Handles the per-row field settings of frmMenuForm, where each row N has a data-type list, a
' prompt, a data source, min and max length boxes, a lookup list and a Property button. For rows 5
' to 8, changing the data type rebuilds that row's lookup list and switches the row's other
' controls on or off by the selected type index. One shared Property handler works out the row
' from the clicked button's name and copies that row's max length and type flags into the
' form-level fields MaxVal, mFix, bmLookup and CurrentLine. It then opens one of five modal
' dialogs. Cancel either saves or restores settings before closing, and two buttons copy a value
' from a pad dialog into a text box through mKeyC.
Partial Public Class frmMenuForm
    ''' <summary>
    ''' Sets up row 5 each time its data type changes. It reloads the lookup choices, then groups
    ''' the type index into three bands: 0 (no data), 1 to 6, and 7 and above. The band decides
    ''' which of the row's six controls stay enabled. Rows 6, 7 and 8 below repeat this logic
    ''' exactly on their own controls, so a change to one row's rules has to be made in all four
    ''' handlers.
    ''' </summary>
    Private Sub DataType5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType5.SelectedIndexChanged
        ' The list is rebuilt from scratch on every change, so items from an earlier type never
        ' build up. The base list always has 9 entries: index 0 is "None" and indices 1 to 8 are
        ' fields 1 to 8.
        cbLookup5.Items.Clear()
        ' The culture test is an exact match on the English name. Any other culture gets the
        ' English items, including the simplified-Chinese culture that btCancel_Click handles
        ' separately. Both languages add items in the same order, so an index means the same field
        ' whatever the language.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                cbLookup5.Items.Add("無")
                cbLookup5.Items.Add("欄位1")
                cbLookup5.Items.Add("欄位2")
                cbLookup5.Items.Add("欄位3")
                cbLookup5.Items.Add("欄位4")
                cbLookup5.Items.Add("欄位5")
                cbLookup5.Items.Add("欄位6")
                cbLookup5.Items.Add("欄位7")
                cbLookup5.Items.Add("欄位8")
            Case Else
                cbLookup5.Items.Add("None")
                cbLookup5.Items.Add("field1")
                cbLookup5.Items.Add("field2")
                cbLookup5.Items.Add("field3")
                cbLookup5.Items.Add("field4")
                cbLookup5.Items.Add("field5")
                cbLookup5.Items.Add("field6")
                cbLookup5.Items.Add("field7")
                cbLookup5.Items.Add("field8")
        End Select
        ' Index 0 turns off all six row controls. The lookup still gets its 9 base items and is
        ' reset to "None" at the end.
        If DataType5.SelectedIndex = 0 Then 'No Data 
            Prompt5.Enabled = False
            DataSource5.Enabled = False
            MaxLength5.Enabled = False
            MinLength5.Enabled = False
            cbLookup5.Enabled = False
            Property5.Enabled = False
        ElseIf DataType5.SelectedIndex > 6 Then '是指令
            ' Index 11 is the only value in this band with the prompt turned off.
            If DataType5.SelectedIndex = 11 Then Prompt5.Enabled = False Else Prompt5.Enabled = True
            DataSource5.Enabled = False
            MaxLength5.Enabled = False
            MinLength5.Enabled = False
            cbLookup5.Enabled = False
            ' Within this band only index 7 or any index above 11 passes. For example, index 13
            ' enables Property and writes "50" into the disabled MaxLength5, and Property1_Click
            ' later reads that back through Val as MaxVal = 50. Indices 8 to 11 leave Property
            ' disabled and MaxLength5 unchanged.
            If DataType5.SelectedIndex = 3 Or DataType5.SelectedIndex = 7 Or DataType5.SelectedIndex > 11 Then
                Property5.Enabled = True
                MaxLength5.Text = 50
            Else
                Property5.Enabled = False
            End If
        Else
            ' Types 2 and 3 add 16 signed entries after the 9 base ones, for 25 in total. Indices
            ' 9 to 16 are "-field1" to "-field8" and indices 17 to 24 are "+field1" to "+field8".
            ' Types 1, 4, 5 and 6 keep only the 9 base entries.
            If DataType5.SelectedIndex = 2 Or DataType5.SelectedIndex = 3 Then '不含整數或整數'相對增減的關係
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                        cbLookup5.Items.Add("-欄位1")
                        cbLookup5.Items.Add("-欄位2")
                        cbLookup5.Items.Add("-欄位3")
                        cbLookup5.Items.Add("-欄位4")
                        cbLookup5.Items.Add("-欄位5")
                        cbLookup5.Items.Add("-欄位6")
                        cbLookup5.Items.Add("-欄位7")
                        cbLookup5.Items.Add("-欄位8")
                        cbLookup5.Items.Add("+欄位1")
                        cbLookup5.Items.Add("+欄位2")
                        cbLookup5.Items.Add("+欄位3")
                        cbLookup5.Items.Add("+欄位4")
                        cbLookup5.Items.Add("+欄位5")
                        cbLookup5.Items.Add("+欄位6")
                        cbLookup5.Items.Add("+欄位7")
                        cbLookup5.Items.Add("+欄位8")
                    Case Else
                        cbLookup5.Items.Add("-field1")
                        cbLookup5.Items.Add("-field2")
                        cbLookup5.Items.Add("-field3")
                        cbLookup5.Items.Add("-field4")
                        cbLookup5.Items.Add("-field5")
                        cbLookup5.Items.Add("-field6")
                        cbLookup5.Items.Add("-field7")
                        cbLookup5.Items.Add("-field8")
                        cbLookup5.Items.Add("+field1")
                        cbLookup5.Items.Add("+field2")
                        cbLookup5.Items.Add("+field3")
                        cbLookup5.Items.Add("+field4")
                        cbLookup5.Items.Add("+field5")
                        cbLookup5.Items.Add("+field6")
                        cbLookup5.Items.Add("+field7")
                        cbLookup5.Items.Add("+field8")
                End Select
            End If
            ' In the 1 to 6 band the prompt is always on. Of DataSource, MaxLength and MinLength,
            ' only DataSource depends on the index beyond the 5/6 length check below.
            Prompt5.Enabled = True
            ' Index 6 is the only type in this band with DataSource turned off.
            If DataType5.SelectedIndex = 6 Then
                DataSource5.Enabled = False
            Else
                DataSource5.Enabled = True
            End If
            ' Property stays enabled for index 6 here. That lets the Property button reach
            ' sfrmLookup, because Property1_Click sets bmLookup for that index.
            Property5.Enabled = True
            cbLookup5.Enabled = True
            ' Indices 5 and 6 disable both length boxes. Types 1 to 4 leave them editable.
            If DataType5.SelectedIndex = 5 Or DataType5.SelectedIndex = 6 Then 'normal byte or word
                MaxLength5.Enabled = False
                MinLength5.Enabled = False
            Else
                MaxLength5.Enabled = True
                MinLength5.Enabled = True
            End If
        End If
        ' Runs on every path, even when the list is disabled. After Clear the selection is gone,
        ' so this always leaves "None" selected.
        cbLookup5.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Row 6 version of the DataType5 handler, with the same index bands, item lists and control
    ''' rules applied to the row 6 controls.
    ''' </summary>
    Private Sub DataType6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType6.SelectedIndexChanged
        cbLookup6.Items.Clear()
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                cbLookup6.Items.Add("無")
                cbLookup6.Items.Add("欄位1")
                cbLookup6.Items.Add("欄位2")
                cbLookup6.Items.Add("欄位3")
                cbLookup6.Items.Add("欄位4")
                cbLookup6.Items.Add("欄位5")
                cbLookup6.Items.Add("欄位6")
                cbLookup6.Items.Add("欄位7")
                cbLookup6.Items.Add("欄位8")
            Case Else
                cbLookup6.Items.Add("None")
                cbLookup6.Items.Add("field1")
                cbLookup6.Items.Add("field2")
                cbLookup6.Items.Add("field3")
                cbLookup6.Items.Add("field4")
                cbLookup6.Items.Add("field5")
                cbLookup6.Items.Add("field6")
                cbLookup6.Items.Add("field7")
                cbLookup6.Items.Add("field8")
        End Select
        If DataType6.SelectedIndex = 0 Then 'No Data 
            Prompt6.Enabled = False
            DataSource6.Enabled = False
            MaxLength6.Enabled = False
            MinLength6.Enabled = False
            cbLookup6.Enabled = False
            Property6.Enabled = False
        ElseIf DataType6.SelectedIndex > 6 Then '是指令
            If DataType6.SelectedIndex = 11 Then Prompt6.Enabled = False Else Prompt6.Enabled = True
            DataSource6.Enabled = False
            MaxLength6.Enabled = False
            MinLength6.Enabled = False
            cbLookup6.Enabled = False
            ' As in row 5, only index 7 or 12 and above pass here. Those indices set MaxLength6 to
            ' "50", which Property1_Click reads when Property6 is clicked.
            If DataType6.SelectedIndex = 3 Or DataType6.SelectedIndex = 7 Or DataType6.SelectedIndex > 11 Then
                Property6.Enabled = True
                MaxLength6.Text = 50
            Else
                Property6.Enabled = False
            End If
        Else
            If DataType6.SelectedIndex = 2 Or DataType6.SelectedIndex = 3 Then '不含整數或整數'相對增減的關係
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                        cbLookup6.Items.Add("-欄位1")
                        cbLookup6.Items.Add("-欄位2")
                        cbLookup6.Items.Add("-欄位3")
                        cbLookup6.Items.Add("-欄位4")
                        cbLookup6.Items.Add("-欄位5")
                        cbLookup6.Items.Add("-欄位6")
                        cbLookup6.Items.Add("-欄位7")
                        cbLookup6.Items.Add("-欄位8")
                        cbLookup6.Items.Add("+欄位1")
                        cbLookup6.Items.Add("+欄位2")
                        cbLookup6.Items.Add("+欄位3")
                        cbLookup6.Items.Add("+欄位4")
                        cbLookup6.Items.Add("+欄位5")
                        cbLookup6.Items.Add("+欄位6")
                        cbLookup6.Items.Add("+欄位7")
                        cbLookup6.Items.Add("+欄位8")
                    Case Else
                        cbLookup6.Items.Add("-field1")
                        cbLookup6.Items.Add("-field2")
                        cbLookup6.Items.Add("-field3")
                        cbLookup6.Items.Add("-field4")
                        cbLookup6.Items.Add("-field5")
                        cbLookup6.Items.Add("-field6")
                        cbLookup6.Items.Add("-field7")
                        cbLookup6.Items.Add("-field8")
                        cbLookup6.Items.Add("+field1")
                        cbLookup6.Items.Add("+field2")
                        cbLookup6.Items.Add("+field3")
                        cbLookup6.Items.Add("+field4")
                        cbLookup6.Items.Add("+field5")
                        cbLookup6.Items.Add("+field6")
                        cbLookup6.Items.Add("+field7")
                        cbLookup6.Items.Add("+field8")
                End Select
            End If
            Prompt6.Enabled = True
            If DataType6.SelectedIndex = 6 Then
                DataSource6.Enabled = False
            Else
                DataSource6.Enabled = True
            End If
            Property6.Enabled = True
            cbLookup6.Enabled = True
            If DataType6.SelectedIndex = 5 Or DataType6.SelectedIndex = 6 Then 'normal byte or word
                MaxLength6.Enabled = False
                MinLength6.Enabled = False
            Else
                MaxLength6.Enabled = True
                MinLength6.Enabled = True
            End If
        End If
        ' Leaves "None" selected for row 6 whichever band ran.
        cbLookup6.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Row 7 version of the DataType5 handler, with identical rules on the row 7 controls.
    ''' </summary>
    Private Sub DataType7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType7.SelectedIndexChanged
        cbLookup7.Items.Clear()
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                cbLookup7.Items.Add("無")
                cbLookup7.Items.Add("欄位1")
                cbLookup7.Items.Add("欄位2")
                cbLookup7.Items.Add("欄位3")
                cbLookup7.Items.Add("欄位4")
                cbLookup7.Items.Add("欄位5")
                cbLookup7.Items.Add("欄位6")
                cbLookup7.Items.Add("欄位7")
                cbLookup7.Items.Add("欄位8")
            Case Else
                cbLookup7.Items.Add("None")
                cbLookup7.Items.Add("field1")
                cbLookup7.Items.Add("field2")
                cbLookup7.Items.Add("field3")
                cbLookup7.Items.Add("field4")
                cbLookup7.Items.Add("field5")
                cbLookup7.Items.Add("field6")
                cbLookup7.Items.Add("field7")
                cbLookup7.Items.Add("field8")
        End Select
        If DataType7.SelectedIndex = 0 Then 'No Data 
            Prompt7.Enabled = False
            DataSource7.Enabled = False
            MaxLength7.Enabled = False
            MinLength7.Enabled = False
            cbLookup7.Enabled = False
            Property7.Enabled = False
        ElseIf DataType7.SelectedIndex > 6 Then '是指令
            If DataType7.SelectedIndex = 11 Then Prompt7.Enabled = False Else Prompt7.Enabled = True
            DataSource7.Enabled = False
            MaxLength7.Enabled = False
            MinLength7.Enabled = False
            cbLookup7.Enabled = False
            If DataType7.SelectedIndex = 3 Or DataType7.SelectedIndex = 7 Or DataType7.SelectedIndex > 11 Then
                Property7.Enabled = True
                MaxLength7.Text = 50
            Else
                Property7.Enabled = False
            End If
        Else
            ' Row 7 lookup grows from 9 to 25 entries only for types 2 and 3.
            If DataType7.SelectedIndex = 2 Or DataType7.SelectedIndex = 3 Then '不含整數或整數'相對增減的關係
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                        cbLookup7.Items.Add("-欄位1")
                        cbLookup7.Items.Add("-欄位2")
                        cbLookup7.Items.Add("-欄位3")
                        cbLookup7.Items.Add("-欄位4")
                        cbLookup7.Items.Add("-欄位5")
                        cbLookup7.Items.Add("-欄位6")
                        cbLookup7.Items.Add("-欄位7")
                        cbLookup7.Items.Add("-欄位8")
                        cbLookup7.Items.Add("+欄位1")
                        cbLookup7.Items.Add("+欄位2")
                        cbLookup7.Items.Add("+欄位3")
                        cbLookup7.Items.Add("+欄位4")
                        cbLookup7.Items.Add("+欄位5")
                        cbLookup7.Items.Add("+欄位6")
                        cbLookup7.Items.Add("+欄位7")
                        cbLookup7.Items.Add("+欄位8")
                    Case Else
                        cbLookup7.Items.Add("-field1")
                        cbLookup7.Items.Add("-field2")
                        cbLookup7.Items.Add("-field3")
                        cbLookup7.Items.Add("-field4")
                        cbLookup7.Items.Add("-field5")
                        cbLookup7.Items.Add("-field6")
                        cbLookup7.Items.Add("-field7")
                        cbLookup7.Items.Add("-field8")
                        cbLookup7.Items.Add("+field1")
                        cbLookup7.Items.Add("+field2")
                        cbLookup7.Items.Add("+field3")
                        cbLookup7.Items.Add("+field4")
                        cbLookup7.Items.Add("+field5")
                        cbLookup7.Items.Add("+field6")
                        cbLookup7.Items.Add("+field7")
                        cbLookup7.Items.Add("+field8")
                End Select
            End If
            Prompt7.Enabled = True
            If DataType7.SelectedIndex = 6 Then
                DataSource7.Enabled = False
            Else
                DataSource7.Enabled = True
            End If
            Property7.Enabled = True
            cbLookup7.Enabled = True
            If DataType7.SelectedIndex = 5 Or DataType7.SelectedIndex = 6 Then 'normal byte or word
                MaxLength7.Enabled = False
                MinLength7.Enabled = False
            Else
                MaxLength7.Enabled = True
                MinLength7.Enabled = True
            End If
        End If
        cbLookup7.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Row 8 version of the DataType5 handler, with identical rules on the row 8 controls.
    ''' </summary>
    Private Sub DataType8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType8.SelectedIndexChanged
        cbLookup8.Items.Clear()
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                cbLookup8.Items.Add("無")
                cbLookup8.Items.Add("欄位1")
                cbLookup8.Items.Add("欄位2")
                cbLookup8.Items.Add("欄位3")
                cbLookup8.Items.Add("欄位4")
                cbLookup8.Items.Add("欄位5")
                cbLookup8.Items.Add("欄位6")
                cbLookup8.Items.Add("欄位7")
                cbLookup8.Items.Add("欄位8")
            Case Else
                cbLookup8.Items.Add("None")
                cbLookup8.Items.Add("field1")
                cbLookup8.Items.Add("field2")
                cbLookup8.Items.Add("field3")
                cbLookup8.Items.Add("field4")
                cbLookup8.Items.Add("field5")
                cbLookup8.Items.Add("field6")
                cbLookup8.Items.Add("field7")
                cbLookup8.Items.Add("field8")
        End Select
        If DataType8.SelectedIndex = 0 Then 'No Data 
            Prompt8.Enabled = False
            DataSource8.Enabled = False
            MaxLength8.Enabled = False
            MinLength8.Enabled = False
            cbLookup8.Enabled = False
            Property8.Enabled = False
        ElseIf DataType8.SelectedIndex > 6 Then '是指令
            If DataType8.SelectedIndex = 11 Then Prompt8.Enabled = False Else Prompt8.Enabled = True
            DataSource8.Enabled = False
            MaxLength8.Enabled = False
            MinLength8.Enabled = False
            cbLookup8.Enabled = False
            If DataType8.SelectedIndex = 3 Or DataType8.SelectedIndex = 7 Or DataType8.SelectedIndex > 11 Then
                Property8.Enabled = True
                MaxLength8.Text = 50
            Else
                Property8.Enabled = False
            End If
        Else
            If DataType8.SelectedIndex = 2 Or DataType8.SelectedIndex = 3 Then '不含整數或整數'相對增減的關係
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                        cbLookup8.Items.Add("-欄位1")
                        cbLookup8.Items.Add("-欄位2")
                        cbLookup8.Items.Add("-欄位3")
                        cbLookup8.Items.Add("-欄位4")
                        cbLookup8.Items.Add("-欄位5")
                        cbLookup8.Items.Add("-欄位6")
                        cbLookup8.Items.Add("-欄位7")
                        cbLookup8.Items.Add("-欄位8")
                        cbLookup8.Items.Add("+欄位1")
                        cbLookup8.Items.Add("+欄位2")
                        cbLookup8.Items.Add("+欄位3")
                        cbLookup8.Items.Add("+欄位4")
                        cbLookup8.Items.Add("+欄位5")
                        cbLookup8.Items.Add("+欄位6")
                        cbLookup8.Items.Add("+欄位7")
                        cbLookup8.Items.Add("+欄位8")
                    Case Else
                        cbLookup8.Items.Add("-field1")
                        cbLookup8.Items.Add("-field2")
                        cbLookup8.Items.Add("-field3")
                        cbLookup8.Items.Add("-field4")
                        cbLookup8.Items.Add("-field5")
                        cbLookup8.Items.Add("-field6")
                        cbLookup8.Items.Add("-field7")
                        cbLookup8.Items.Add("-field8")
                        cbLookup8.Items.Add("+field1")
                        cbLookup8.Items.Add("+field2")
                        cbLookup8.Items.Add("+field3")
                        cbLookup8.Items.Add("+field4")
                        cbLookup8.Items.Add("+field5")
                        cbLookup8.Items.Add("+field6")
                        cbLookup8.Items.Add("+field7")
                        cbLookup8.Items.Add("+field8")
                End Select
            End If
            Prompt8.Enabled = True
            If DataType8.SelectedIndex = 6 Then
                DataSource8.Enabled = False
            Else
                DataSource8.Enabled = True
            End If
            Property8.Enabled = True
            cbLookup8.Enabled = True
            ' Row 8 length boxes are off for types 5 and 6, just as in the other rows.
            If DataType8.SelectedIndex = 5 Or DataType8.SelectedIndex = 6 Then 'normal byte or word
                MaxLength8.Enabled = False
                MinLength8.Enabled = False
            Else
                MaxLength8.Enabled = True
                MinLength8.Enabled = True
            End If
        End If
        cbLookup8.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' A single handler serves all eight Property buttons. It copies the clicked row's settings
    ''' into form-level fields and then picks one dialog. These fields are all assigned before
    ''' ShowDialog runs, and CurrentLine keeps the zero-based row number after the dialog closes.
    ''' </summary>
    Private Sub Property1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Property8.Click, Property7.Click, Property6.Click, Property5.Click, Property4.Click, Property3.Click, Property2.Click, Property1.Click
        Dim mType As Integer = 0
        ' The row comes from the last character of the button's late-bound name. For example,
        ' "Property6" gives "6", then Val gives 6, then CurrentLine = 5. This works because every
        ' handled button name ends in a single digit from 1 to 8.
        CurrentLine = Val(Strings.Right(sender.name.ToString, 1)) - 1
        Select Case CurrentLine
            Case 0
                ' Val reads leading digits and returns 0 for text that starts with none. For
                ' example, "12ab" gives 12 and an empty box gives 0.
                MaxVal = Val(MaxLength1.Text)
                mFix = IIf(DataType1.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType1.SelectedIndex = 6, True, False)
                ' The offset maps the upper type indices onto dialog numbers: 12 gives 1, 13 gives
                ' 2 and 14 gives 3. Index 11 and below give 0 or less, and 15 and above give 4 or
                ' more. All of those fall through to sfrmProperties.
                mType = DataType1.SelectedIndex - 11
            Case 1
                MaxVal = Val(MaxLength2.Text)
                mFix = IIf(DataType2.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType2.SelectedIndex = 6, True, False)
                mType = DataType2.SelectedIndex - 11
            Case 2
                MaxVal = Val(MaxLength3.Text)
                mFix = IIf(DataType3.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType3.SelectedIndex = 6, True, False)
                mType = DataType3.SelectedIndex - 11
            Case 3
                MaxVal = Val(MaxLength4.Text)
                mFix = IIf(DataType4.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType4.SelectedIndex = 6, True, False)
                mType = DataType4.SelectedIndex - 11
            Case 4
                ' Same reads as the other cases, but on row 5 controls. MaxVal is 50 here whenever
                ' DataType5 handling has written that value.
                MaxVal = Val(MaxLength5.Text)
                mFix = IIf(DataType5.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType5.SelectedIndex = 6, True, False)
                mType = DataType5.SelectedIndex - 11
            Case 5
                MaxVal = Val(MaxLength6.Text)
                mFix = IIf(DataType6.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType6.SelectedIndex = 6, True, False)
                mType = DataType6.SelectedIndex - 11
            Case 6
                MaxVal = Val(MaxLength7.Text)
                mFix = IIf(DataType7.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType7.SelectedIndex = 6, True, False)
                mType = DataType7.SelectedIndex - 11
            Case 7
                MaxVal = Val(MaxLength8.Text)
                mFix = IIf(DataType8.SelectedIndex = 7, True, False)
                bmLookup = IIf(DataType8.SelectedIndex = 6, True, False)
                mType = DataType8.SelectedIndex - 11
        End Select
        ' bmLookup is tested first, so type 6 always opens sfrmLookup whatever mType is (it is -5
        ' there). Type 7 sets mFix, and with mType -4 it opens the general sfrmProperties.
        If bmLookup Then
            sfrmLookup.ShowDialog()
        ElseIf mType = 1 Then
            sfrmPropertiesA.ShowDialog()
        ElseIf mType = 2 Then
            sfrmPropertiesB.ShowDialog()
        ElseIf mType = 3 Then
            sfrmPropertiesC.ShowDialog()
        Else
            sfrmProperties.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Closes the form. It asks about saving only when mModified is set, and the prompt language
    ''' follows the same exact culture names as the rest of the form.
    ''' </summary>
    Private Sub btCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancel.Click
        If mModified Then
            ' The flag is cleared before asking. So if SaveSetting returns False, the form stays
            ' open, and a later Cancel takes the unmodified branch: it calls RestoreVal and closes
            ' without asking again.
            mModified = False
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)" '「Chinese (Taiwan)」: 英語名稱（「中文(台灣)」: 本地語言名稱） 
                    If MsgBox("要將設定存檔嗎 ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                        If SaveSetting() Then
                            ' A successful save keeps what SaveSetting stored. RestoreVal runs
                            ' only on the paths that discard the session's changes.
                            Close()
                        End If
                    Else
                        ' Answering No discards the session's changes through RestoreVal before
                        ' closing.
                        RestoreVal()
                        Close()
                    End If
                ' The simplified-Chinese culture gets its own prompt here, although the lookup
                ' lists above give it English items.
                Case "Chinese (People's Republic of China)"
                    If MsgBox("要将设定存档吗 ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                        If SaveSetting() Then
                            Close()
                        End If
                    Else
                        RestoreVal()
                        Close()
                    End If
                ' Every other culture gets the English prompt, with the same save-or-restore
                ' outcome.
                Case Else
                    If MsgBox("Do you want to save your setting ?(Y/N) ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                        If SaveSetting() Then
                            Close()
                        End If
                    Else
                        RestoreVal()
                        Close()
                    End If
            End Select
        Else
            ' With no recorded change, RestoreVal still runs before Close, so this path behaves
            ' like the No answer.
            RestoreVal()
            Close()
        End If
    End Sub
    ''' <summary>
    ''' Fills TextBox1 from the pad dialog through the shared mKeyC field.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Clearing first means that a value left in mKeyC from an earlier pad use cannot be copied
        ' in as new input.
        mKeyC = ""
        sfrmPad.ShowDialog()
        ' If mKeyC is still empty after the modal pad closes, TextBox1 keeps its current text.
        If mKeyC = "" Then Exit Sub
        TextBox1.Text = mKeyC
    End Sub

    ''' <summary>
    ''' Same pattern as Button37, but the result goes to TextBox2. mKeyC is cleared first, and an
    ''' empty result leaves TextBox2 unchanged.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox2.Text = mKeyC
    End Sub
End Class
