' Manages the template editor's per-form settings. The delimiter selector enables one, two or no
' delimiter pairs. Each pair is a numeric code box (tbV) and a character box (tbC), and their
' TextChanged handlers keep the two in step. Choosing a form in cbName first stores the on-screen
' edits through SaveCurrentForm, then RedrawForm copies the chosen dForm entry into the controls.
' The DataTypeN handlers rebuild a row's lookup list and enable or disable its prompt, source,
' length, lookup and property controls by type index; RedrawForm depends on them running before it
' writes the stored lengths and lookups.
Partial Public Class frmMenuForm
    ''' <summary>
    ''' The choice is compared as text, so only the exact entries "1" and "0" take the first two
    ''' branches. Any other text, an empty one included, enables both delimiter pairs.
    ''' </summary>
    Private Sub cbDelimiter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDelimiter.SelectedIndexChanged
        ' With one delimiter only the first code/character pair is editable; the second pair is
        ' disabled but keeps whatever text it already held.
        If cbDelimiter.Text = "1" Then
            tbV1.Enabled = True
            tbC1.Enabled = True
            tbV2.Enabled = False
            tbC2.Enabled = False
        ElseIf cbDelimiter.Text = "0" Then
            tbV1.Enabled = False
            tbC1.Enabled = False
            tbV2.Enabled = False
            tbC2.Enabled = False
            ' Clearing tbV1 raises its TextChanged handler, which already empties tbC1 (likewise
            ' tbV2 empties tbC2). The later assignments to the character boxes then find them
            ' empty and change nothing.
            tbV1.Text = ""
            tbV2.Text = ""
            tbC1.Text = ""
            tbC2.Text = ""
        Else
            tbV1.Enabled = True
            tbC1.Enabled = True
            tbV2.Enabled = True
            tbC2.Enabled = True
        End If
    End Sub
   
    ''' <summary>
    ''' Converts the decimal code in tbV1 into its character in tbC1. Typing digit by digit does not
    ''' loop: "6" writes Chr(6), whose handler writes back "6", the text already present, so the
    ''' exchange stops there; "65" then gives "A".
    ''' </summary>
    Private Sub tbV1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbV1.TextChanged
        If tbV1.Text <> "" Then
            ' Val reads only the leading number, so "12abc" counts as 12, text with no leading
            ' number as 0, and "1e3" as 1000. Out-of-range values such as "256" or "-5" only show
            ' the message: tbC1 keeps its previous character, so the pair can disagree until the
            ' number is corrected.
            If Val(tbV1.Text) > 255 Or Val(tbV1.Text) < 0 Then
                ' The message is chosen by the culture's English name: the Taiwan and mainland
                ' Chinese names get Traditional and Simplified Chinese text, and every other
                ' culture gets the English text.
                Select Case (My.Application.Culture.EnglishName)
                    Case "Chinese (Taiwan)"
                        MsgBox("數值必須介於 0 跟 255 之間！ ", MsgBoxStyle.Critical)
                    Case "Chinese (People's Republic of China)"
                        MsgBox("数值必须介于 0 跟 255 之间！ ", MsgBoxStyle.Critical)
                    Case Else
                        MsgBox("Value must between 0 and 255 ", MsgBoxStyle.Critical)
                End Select
            Else
                ' CInt rounds a fractional entry before Chr, so "65.4" becomes 65 and shows "A".
                tbC1.Text = Chr(CInt(Val(tbV1.Text)))
            End If
        Else
            ' Emptying the code empties the character, whose handler then sets tbV1 to "" again,
            ' which is no change.
            tbC1.Text = ""
        End If
    End Sub
   
    ''' <summary>
    ''' Same conversion and range check as for tbV1, applied to the second delimiter pair, tbV2 into
    ''' tbC2.
    ''' </summary>
    Private Sub tbV2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbV2.TextChanged
        If tbV2.Text <> "" Then
            If Val(tbV2.Text) > 255 Or Val(tbV2.Text) < 0 Then
                Select Case (My.Application.Culture.EnglishName)
                    Case "Chinese (Taiwan)"
                        MsgBox("數值必須介於 0 跟 255 之間！ ", MsgBoxStyle.Critical)
                    Case "Chinese (People's Republic of China)"
                        MsgBox("数值必须介于 0 跟 255 之间！ ", MsgBoxStyle.Critical)
                    Case Else
                        MsgBox("Value must between 0 and 255 ", MsgBoxStyle.Critical)
                End Select
            Else
                tbC2.Text = Chr(CInt(Val(tbV2.Text)))
            End If
        Else
            tbC2.Text = ""
        End If
    End Sub
   
    ''' <summary>
    ''' Converts the character typed in tbC1 back into its code in tbV1. Asc reads only the first
    ''' character, so entering "AB" writes "65", and the tbV1 handler then rewrites tbC1 as "A",
    ''' trimming the box to one character. A character whose code lies outside 0 to 255 yields a
    ''' number the tbV1 handler rejects with its message.
    ''' </summary>
    Private Sub tbC1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbC1.TextChanged
        If tbC1.Text <> "" Then
            tbV1.Text = Asc(tbC1.Text).ToString
        Else
            tbV1.Text = ""
        End If
    End Sub
    
    ''' <summary>
    ''' Mirror of the tbC1 handler for the second pair; the same first-character trimming and range
    ''' behaviour applies.
    ''' </summary>
    Private Sub tbC2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbC2.TextChanged
        If tbC2.Text <> "" Then
            tbV2.Text = Asc(tbC2.Text).ToString
        Else
            tbV2.Text = ""
        End If
    End Sub
    
    ''' <summary>
    ''' The form closes only when SaveSetting returns True; otherwise nothing here runs, and the
    ''' form stays open with its edits intact.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        If SaveSetting() = True Then
            MsgBox("OK ", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Save Template")
            ' Both flags are raised only after a successful save, and before Close is called.
            mModified = True
            mOpen = True
            Me.Close()
        End If
    End Sub
    
    ''' <summary>
    ''' SaveCurrentForm runs while CurrentForm still names the previously shown entry. RedrawForm
    ''' then replaces every field on screen, so edits not stored first would be gone.
    ''' </summary>
    Private Sub cbName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbName.SelectedIndexChanged
        ' When mFirstForm is True, the values on screen are not stored before the switch.
        If mFirstForm = False Then SaveCurrentForm()

        ' The combo box position is used directly as the dForm index, so the order of cbName's
        ' list has to match the order of the dForm entries.
        CurrentForm = cbName.SelectedIndex
        RedrawForm(CurrentForm)
        
    End Sub

    ''' <summary>
    ''' Copies one dForm entry into the controls. Element k of each per-field array goes to the
    ''' controls numbered k+1, so index 0 feeds DataType1, Prompt1, MaxLength1 and so on. Every
    ''' stored value used as a SelectedIndex must be -1 or lie within the target list, or the
    ''' assignment raises ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub RedrawForm(ByVal mForm As Integer)

        ' Esc and NextItem pass through idConvert before becoming list positions; the other combo
        ' values below are stored as positions already.
        cbESC.SelectedIndex = idConvert(dForm(mForm).Esc)
        cbNext.SelectedIndex = idConvert(dForm(mForm).NextItem)

        cbDateStamp.SelectedIndex = dForm(mForm).DateStamp
        cbTimeStamp.SelectedIndex = dForm(mForm).TimeStamp
        cbLookup.SelectedIndex = dForm(mForm).Lookup
        cbRecord.SelectedIndex = dForm(mForm).Record

        ' Types are set before lengths and lookups on purpose. A type change raises the row's
        ' SelectedIndexChanged handler (rows 1 to 4 are handled below), which rebuilds the lookup
        ' list, resets it to position 0 and may write "50" into MaxLength; the later assignments
        ' overwrite those defaults with the stored values. If a row's type index is unchanged, no
        ' event fires and its lookup list stays as it was.
        DataType1.SelectedIndex = dForm(mForm).DataType(0)
        DataType2.SelectedIndex = dForm(mForm).DataType(1)
        DataType3.SelectedIndex = dForm(mForm).DataType(2)
        DataType4.SelectedIndex = dForm(mForm).DataType(3)
        DataType5.SelectedIndex = dForm(mForm).DataType(4)
        DataType6.SelectedIndex = dForm(mForm).DataType(5)
        DataType7.SelectedIndex = dForm(mForm).DataType(6)
        DataType8.SelectedIndex = dForm(mForm).DataType(7)

        Prompt1.Text = dForm(mForm).Prompt(0)
        Prompt2.Text = dForm(mForm).Prompt(1)
        Prompt3.Text = dForm(mForm).Prompt(2)
        Prompt4.Text = dForm(mForm).Prompt(3)
        Prompt5.Text = dForm(mForm).Prompt(4)
        Prompt6.Text = dForm(mForm).Prompt(5)
        Prompt7.Text = dForm(mForm).Prompt(6)
        Prompt8.Text = dForm(mForm).Prompt(7)

        ' Source positions are applied even when the type handler has disabled the box, so a
        ' disabled row still shows its stored source.
        DataSource1.SelectedIndex = dForm(mForm).InputSource(0)
        DataSource2.SelectedIndex = dForm(mForm).InputSource(1)
        DataSource3.SelectedIndex = dForm(mForm).InputSource(2)
        DataSource4.SelectedIndex = dForm(mForm).InputSource(3)
        DataSource5.SelectedIndex = dForm(mForm).InputSource(4)
        DataSource6.SelectedIndex = dForm(mForm).InputSource(5)
        DataSource7.SelectedIndex = dForm(mForm).InputSource(6)
        DataSource8.SelectedIndex = dForm(mForm).InputSource(7)

        ' Lengths are held as numbers in dForm and shown as their decimal text.
        MaxLength1.Text = dForm(mForm).MaxLength(0).ToString
        MaxLength2.Text = dForm(mForm).MaxLength(1).ToString
        MaxLength3.Text = dForm(mForm).MaxLength(2).ToString
        MaxLength4.Text = dForm(mForm).MaxLength(3).ToString
        MaxLength5.Text = dForm(mForm).MaxLength(4).ToString
        MaxLength6.Text = dForm(mForm).MaxLength(5).ToString
        MaxLength7.Text = dForm(mForm).MaxLength(6).ToString
        MaxLength8.Text = dForm(mForm).MaxLength(7).ToString

        MinLength1.Text = dForm(mForm).MinLength(0).ToString
        MinLength2.Text = dForm(mForm).MinLength(1).ToString
        MinLength3.Text = dForm(mForm).MinLength(2).ToString
        MinLength4.Text = dForm(mForm).MinLength(3).ToString
        MinLength5.Text = dForm(mForm).MinLength(4).ToString
        MinLength6.Text = dForm(mForm).MinLength(5).ToString
        MinLength7.Text = dForm(mForm).MinLength(6).ToString
        MinLength8.Text = dForm(mForm).MinLength(7).ToString

        ' A stored lookup of 9 or more fits only when the row's type is 2 or 3, the types whose
        ' list holds 16 extra entries. For any other type the list has 9 entries, positions 0 to
        ' 8.
        cbLookup1.SelectedIndex = dForm(mForm).LookupField(0)
        cbLookup2.SelectedIndex = dForm(mForm).LookupField(1)
        cbLookup3.SelectedIndex = dForm(mForm).LookupField(2)
        cbLookup4.SelectedIndex = dForm(mForm).LookupField(3)
        cbLookup5.SelectedIndex = dForm(mForm).LookupField(4)
        cbLookup6.SelectedIndex = dForm(mForm).LookupField(5)
        cbLookup7.SelectedIndex = dForm(mForm).LookupField(6)
        cbLookup8.SelectedIndex = dForm(mForm).LookupField(7)

    End Sub

    ''' <summary>
    ''' Rebuilds the row-1 lookup list and sets which row-1 controls can be edited, based on the
    ''' selected type index. Only the culture name "Chinese (Taiwan)" gets Chinese entries here;
    ''' every other culture, the mainland Chinese one included, gets English. The base list has nine
    ''' entries: position 0 is none, and positions 1 to 8 name fields 1 to 8.
    ''' </summary>
    Private Sub DataType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType1.SelectedIndexChanged
        ' The entries are re-added on every type change, so clearing first keeps the list from
        ' growing.
        cbLookup1.Items.Clear()
        Select Case (My.Application.Culture.EnglishName)
            Case "Chinese (Taiwan)"
                cbLookup1.Items.Add("無")
                cbLookup1.Items.Add("欄位1")
                cbLookup1.Items.Add("欄位2")
                cbLookup1.Items.Add("欄位3")
                cbLookup1.Items.Add("欄位4")
                cbLookup1.Items.Add("欄位5")
                cbLookup1.Items.Add("欄位6")
                cbLookup1.Items.Add("欄位7")
                cbLookup1.Items.Add("欄位8")


            Case Else
                cbLookup1.Items.Add("None")
                cbLookup1.Items.Add("field1")
                cbLookup1.Items.Add("field2")
                cbLookup1.Items.Add("field3")
                cbLookup1.Items.Add("field4")
                cbLookup1.Items.Add("field5")
                cbLookup1.Items.Add("field6")
                cbLookup1.Items.Add("field7")
                cbLookup1.Items.Add("field8")
        End Select


        ' Type 0 turns the whole row off, property included.
        If DataType1.SelectedIndex = 0 Then
            Prompt1.Enabled = False
            DataSource1.Enabled = False
            MaxLength1.Enabled = False
            MinLength1.Enabled = False
            cbLookup1.Enabled = False
            Property1.Enabled = False
        ElseIf DataType1.SelectedIndex > 6 Then
            ' Types above 6 take no source, length or lookup. Only the prompt stays editable,
            ' except for type 11.
            If DataType1.SelectedIndex = 11 Then
                Prompt1.Enabled = False
            Else
                Prompt1.Enabled = True
            End If
            DataSource1.Enabled = False
            MaxLength1.Enabled = False
            MinLength1.Enabled = False
            cbLookup1.Enabled = False
            ' Within this branch the index is at least 7, so Property is enabled for 7 and for 12
            ' upward, and disabled for 8 to 11.
            If DataType1.SelectedIndex = 3 Or DataType1.SelectedIndex = 7 Or DataType1.SelectedIndex > 11 Then

                Property1.Enabled = True
                ' The length is reset to "50" even though its box is disabled here, so MaxLength1
                ' reads 50 afterwards instead of its earlier value.
                MaxLength1.Text = "50"
            Else
                Property1.Enabled = False

            End If

        Else
            ' Types 2 and 3 get 16 more lookup entries, 25 in all. Positions 9 to 16 are the
            ' minus-prefixed fields 1 to 8, and positions 17 to 24 are the plus-prefixed ones.
            If DataType1.SelectedIndex = 2 Or DataType1.SelectedIndex = 3 Then
                Select Case (My.Application.Culture.EnglishName)
                    Case "Chinese (Taiwan)"
                        cbLookup1.Items.Add("-欄位1")
                        cbLookup1.Items.Add("-欄位2")
                        cbLookup1.Items.Add("-欄位3")
                        cbLookup1.Items.Add("-欄位4")
                        cbLookup1.Items.Add("-欄位5")
                        cbLookup1.Items.Add("-欄位6")
                        cbLookup1.Items.Add("-欄位7")
                        cbLookup1.Items.Add("-欄位8")
                        cbLookup1.Items.Add("+欄位1")
                        cbLookup1.Items.Add("+欄位2")
                        cbLookup1.Items.Add("+欄位3")
                        cbLookup1.Items.Add("+欄位4")
                        cbLookup1.Items.Add("+欄位5")
                        cbLookup1.Items.Add("+欄位6")
                        cbLookup1.Items.Add("+欄位7")
                        cbLookup1.Items.Add("+欄位8")

                    Case Else
                        cbLookup1.Items.Add("-field1")
                        cbLookup1.Items.Add("-field2")
                        cbLookup1.Items.Add("-field3")
                        cbLookup1.Items.Add("-field4")
                        cbLookup1.Items.Add("-field5")
                        cbLookup1.Items.Add("-field6")
                        cbLookup1.Items.Add("-field7")
                        cbLookup1.Items.Add("-field8")
                        cbLookup1.Items.Add("+field1")
                        cbLookup1.Items.Add("+field2")
                        cbLookup1.Items.Add("+field3")
                        cbLookup1.Items.Add("+field4")
                        cbLookup1.Items.Add("+field5")
                        cbLookup1.Items.Add("+field6")
                        cbLookup1.Items.Add("+field7")
                        cbLookup1.Items.Add("+field8")
                End Select
            End If
            Prompt1.Enabled = True
            ' Type 6 keeps its prompt, lookup and property but takes no data source.
            If DataType1.SelectedIndex = 6 Then
                DataSource1.Enabled = False
            Else
                DataSource1.Enabled = True
            End If

            cbLookup1.Enabled = True
            Property1.Enabled = True
            ' Types 5 and 6 take no length limits; types 1 to 4 enable both length boxes.
            If DataType1.SelectedIndex = 5 Or DataType1.SelectedIndex = 6 Then
                MaxLength1.Enabled = False
                MinLength1.Enabled = False
            Else
                MaxLength1.Enabled = True
                MinLength1.Enabled = True
            End If
        End If
        ' After any type change the lookup returns to position 0, so the row's earlier lookup
        ' choice is dropped. RedrawForm writes the stored choice after this runs.
        cbLookup1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Applies the same rules as the row-1 handler to the row-2 controls: a rebuilt base list of
    ''' nine entries, type 0 disabling everything, types above 6 losing source, length and lookup,
    ''' and types 1 to 6 enabled with exceptions for 5 and 6.
    ''' </summary>
    Private Sub DataType2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType2.SelectedIndexChanged
        cbLookup2.Items.Clear()

        Select Case (My.Application.Culture.EnglishName)
            Case "Chinese (Taiwan)"
                cbLookup2.Items.Add("無")
                cbLookup2.Items.Add("欄位1")
                cbLookup2.Items.Add("欄位2")
                cbLookup2.Items.Add("欄位3")
                cbLookup2.Items.Add("欄位4")
                cbLookup2.Items.Add("欄位5")
                cbLookup2.Items.Add("欄位6")
                cbLookup2.Items.Add("欄位7")
                cbLookup2.Items.Add("欄位8")

            Case Else
                cbLookup2.Items.Add("None")
                cbLookup2.Items.Add("field1")
                cbLookup2.Items.Add("field2")
                cbLookup2.Items.Add("field3")
                cbLookup2.Items.Add("field4")
                cbLookup2.Items.Add("field5")
                cbLookup2.Items.Add("field6")
                cbLookup2.Items.Add("field7")
                cbLookup2.Items.Add("field8")

        End Select

        If DataType2.SelectedIndex = 0 Then
            Prompt2.Enabled = False
            DataSource2.Enabled = False
            MaxLength2.Enabled = False
            MinLength2.Enabled = False
            cbLookup2.Enabled = False
            Property2.Enabled = False

        ElseIf DataType2.SelectedIndex > 6 Then
            If DataType2.SelectedIndex = 11 Then
                Prompt2.Enabled = False
            Else
                Prompt2.Enabled = True
            End If
            DataSource2.Enabled = False
            MaxLength2.Enabled = False
            MinLength2.Enabled = False
            cbLookup2.Enabled = False
            ' As in row 1, Property is enabled for 7 and for 12 upward; in those cases MaxLength2
            ' is reset to "50".
            If DataType2.SelectedIndex = 3 Or DataType2.SelectedIndex = 7 Or DataType2.SelectedIndex > 11 Then

                Property2.Enabled = True
                MaxLength2.Text = "50"
            Else
                Property2.Enabled = False

            End If

        Else
            ' Only types 2 and 3 extend the list to 25 entries, with the minus-prefixed fields at
            ' 9 to 16 and the plus-prefixed at 17 to 24.
            If DataType2.SelectedIndex = 2 Or DataType2.SelectedIndex = 3 Then
                Select Case (My.Application.Culture.EnglishName)
                    Case "Chinese (Taiwan)"
                        cbLookup2.Items.Add("-欄位1")
                        cbLookup2.Items.Add("-欄位2")
                        cbLookup2.Items.Add("-欄位3")
                        cbLookup2.Items.Add("-欄位4")
                        cbLookup2.Items.Add("-欄位5")
                        cbLookup2.Items.Add("-欄位6")
                        cbLookup2.Items.Add("-欄位7")
                        cbLookup2.Items.Add("-欄位8")
                        cbLookup2.Items.Add("+欄位1")
                        cbLookup2.Items.Add("+欄位2")
                        cbLookup2.Items.Add("+欄位3")
                        cbLookup2.Items.Add("+欄位4")
                        cbLookup2.Items.Add("+欄位5")
                        cbLookup2.Items.Add("+欄位6")
                        cbLookup2.Items.Add("+欄位7")
                        cbLookup2.Items.Add("+欄位8")

                    Case Else
                        cbLookup2.Items.Add("-field1")
                        cbLookup2.Items.Add("-field2")
                        cbLookup2.Items.Add("-field3")
                        cbLookup2.Items.Add("-field4")
                        cbLookup2.Items.Add("-field5")
                        cbLookup2.Items.Add("-field6")
                        cbLookup2.Items.Add("-field7")
                        cbLookup2.Items.Add("-field8")
                        cbLookup2.Items.Add("+field1")
                        cbLookup2.Items.Add("+field2")
                        cbLookup2.Items.Add("+field3")
                        cbLookup2.Items.Add("+field4")
                        cbLookup2.Items.Add("+field5")
                        cbLookup2.Items.Add("+field6")
                        cbLookup2.Items.Add("+field7")
                        cbLookup2.Items.Add("+field8")

                End Select
            End If

            Prompt2.Enabled = True
            If DataType2.SelectedIndex = 6 Then
                DataSource2.Enabled = False
            Else
                DataSource2.Enabled = True
            End If

            cbLookup2.Enabled = True
            Property2.Enabled = True
            If DataType2.SelectedIndex = 5 Or DataType2.SelectedIndex = 6 Then
                MaxLength2.Enabled = False
                MinLength2.Enabled = False
            Else
                MaxLength2.Enabled = True
                MinLength2.Enabled = True
            End If
        End If
        ' Resets the lookup to position 0 after the type change, as in row 1.
        cbLookup2.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Applies the row-1 rules to the row-3 controls. The same type indices drive the same
    ''' enabling, list extension and "50" length reset.
    ''' </summary>
    Private Sub DataType3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType3.SelectedIndexChanged

        cbLookup3.Items.Clear()
        Select Case (My.Application.Culture.EnglishName)
            Case "Chinese (Taiwan)"
                cbLookup3.Items.Add("無")
                cbLookup3.Items.Add("欄位1")
                cbLookup3.Items.Add("欄位2")
                cbLookup3.Items.Add("欄位3")
                cbLookup3.Items.Add("欄位4")
                cbLookup3.Items.Add("欄位5")
                cbLookup3.Items.Add("欄位6")
                cbLookup3.Items.Add("欄位7")
                cbLookup3.Items.Add("欄位8")

            Case Else
                cbLookup3.Items.Add("None")
                cbLookup3.Items.Add("field1")
                cbLookup3.Items.Add("field2")
                cbLookup3.Items.Add("field3")
                cbLookup3.Items.Add("field4")
                cbLookup3.Items.Add("field5")
                cbLookup3.Items.Add("field6")
                cbLookup3.Items.Add("field7")
                cbLookup3.Items.Add("field8")
        End Select

        If DataType3.SelectedIndex = 0 Then
            Prompt3.Enabled = False
            DataSource3.Enabled = False
            MaxLength3.Enabled = False
            MinLength3.Enabled = False
            cbLookup3.Enabled = False
            Property3.Enabled = False

        ElseIf DataType3.SelectedIndex > 6 Then
            If DataType3.SelectedIndex = 11 Then
                Prompt3.Enabled = False
            Else
                Prompt3.Enabled = True
            End If
            DataSource3.Enabled = False
            MaxLength3.Enabled = False
            MinLength3.Enabled = False
            cbLookup3.Enabled = False
            ' Property is enabled for 7 and for 12 upward; types 8 to 11 disable it.
            If DataType3.SelectedIndex = 3 Or DataType3.SelectedIndex = 7 Or DataType3.SelectedIndex > 11 Then

                Property3.Enabled = True
                MaxLength3.Text = "50"
            Else
                Property3.Enabled = False

            End If

        Else
            ' Types 2 and 3 add the 16 signed field entries, giving 25 positions.
            If DataType3.SelectedIndex = 2 Or DataType3.SelectedIndex = 3 Then
                Select Case (My.Application.Culture.EnglishName)
                    Case "Chinese (Taiwan)"
                        cbLookup3.Items.Add("-欄位1")
                        cbLookup3.Items.Add("-欄位2")
                        cbLookup3.Items.Add("-欄位3")
                        cbLookup3.Items.Add("-欄位4")
                        cbLookup3.Items.Add("-欄位5")
                        cbLookup3.Items.Add("-欄位6")
                        cbLookup3.Items.Add("-欄位7")
                        cbLookup3.Items.Add("-欄位8")
                        cbLookup3.Items.Add("+欄位1")
                        cbLookup3.Items.Add("+欄位2")
                        cbLookup3.Items.Add("+欄位3")
                        cbLookup3.Items.Add("+欄位4")
                        cbLookup3.Items.Add("+欄位5")
                        cbLookup3.Items.Add("+欄位6")
                        cbLookup3.Items.Add("+欄位7")
                        cbLookup3.Items.Add("+欄位8")

                    Case Else
                        cbLookup3.Items.Add("-field1")
                        cbLookup3.Items.Add("-field2")
                        cbLookup3.Items.Add("-field3")
                        cbLookup3.Items.Add("-field4")
                        cbLookup3.Items.Add("-field5")
                        cbLookup3.Items.Add("-field6")
                        cbLookup3.Items.Add("-field7")
                        cbLookup3.Items.Add("-field8")
                        cbLookup3.Items.Add("+field1")
                        cbLookup3.Items.Add("+field2")
                        cbLookup3.Items.Add("+field3")
                        cbLookup3.Items.Add("+field4")
                        cbLookup3.Items.Add("+field5")
                        cbLookup3.Items.Add("+field6")
                        cbLookup3.Items.Add("+field7")
                        cbLookup3.Items.Add("+field8")
                End Select
            End If

            Prompt3.Enabled = True
            If DataType3.SelectedIndex = 6 Then
                DataSource3.Enabled = False
            Else
                DataSource3.Enabled = True
            End If

            Property3.Enabled = True
            cbLookup3.Enabled = True
            If DataType3.SelectedIndex = 5 Or DataType3.SelectedIndex = 6 Then
                MaxLength3.Enabled = False
                MinLength3.Enabled = False
            Else
                MaxLength3.Enabled = True
                MinLength3.Enabled = True
            End If
        End If
        ' Resets the lookup to position 0, so a stored lookup must be reapplied afterwards, as
        ' RedrawForm does.
        cbLookup3.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Applies the row-1 rules to the row-4 controls, with the same type thresholds at 0, 5, 6, 7,
    ''' 11 and 12.
    ''' </summary>
    Private Sub DataType4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataType4.SelectedIndexChanged
        cbLookup4.Items.Clear()

        Select Case (My.Application.Culture.EnglishName)
            Case "Chinese (Taiwan)"
                cbLookup4.Items.Add("無")
                cbLookup4.Items.Add("欄位1")
                cbLookup4.Items.Add("欄位2")
                cbLookup4.Items.Add("欄位3")
                cbLookup4.Items.Add("欄位4")
                cbLookup4.Items.Add("欄位5")
                cbLookup4.Items.Add("欄位6")
                cbLookup4.Items.Add("欄位7")
                cbLookup4.Items.Add("欄位8")

            Case Else
                cbLookup4.Items.Add("None")
                cbLookup4.Items.Add("field1")
                cbLookup4.Items.Add("field2")
                cbLookup4.Items.Add("field3")
                cbLookup4.Items.Add("field4")
                cbLookup4.Items.Add("field5")
                cbLookup4.Items.Add("field6")
                cbLookup4.Items.Add("field7")
                cbLookup4.Items.Add("field8")
        End Select

        If DataType4.SelectedIndex = 0 Then
            Prompt4.Enabled = False
            DataSource4.Enabled = False
            MaxLength4.Enabled = False
            MinLength4.Enabled = False
            cbLookup4.Enabled = False
            Property4.Enabled = False

        ElseIf DataType4.SelectedIndex > 6 Then
            If DataType4.SelectedIndex = 11 Then
                Prompt4.Enabled = False
            Else
                Prompt4.Enabled = True
            End If

            DataSource4.Enabled = False
            MaxLength4.Enabled = False
            MinLength4.Enabled = False
            cbLookup4.Enabled = False
            ' Property is enabled for 7 and for 12 upward, and MaxLength4 is then reset to "50".
            If DataType4.SelectedIndex = 3 Or DataType4.SelectedIndex = 7 Or DataType4.SelectedIndex > 11 Then

                Property4.Enabled = True
                MaxLength4.Text = "50"
            Else
                Property4.Enabled = False

            End If

        Else
            ' Types 2 and 3 add the 16 signed field entries, so stored lookups up to 24 fit only
            ' for these types.
            If DataType4.SelectedIndex = 2 Or DataType4.SelectedIndex = 3 Then
                Select Case (My.Application.Culture.EnglishName)
                    Case "Chinese (Taiwan)"
                        cbLookup4.Items.Add("-欄位1")
                        cbLookup4.Items.Add("-欄位2")
                        cbLookup4.Items.Add("-欄位3")
                        cbLookup4.Items.Add("-欄位4")
                        cbLookup4.Items.Add("-欄位5")
                        cbLookup4.Items.Add("-欄位6")
                        cbLookup4.Items.Add("-欄位7")
                        cbLookup4.Items.Add("-欄位8")
                        cbLookup4.Items.Add("+欄位1")
                        cbLookup4.Items.Add("+欄位2")
                        cbLookup4.Items.Add("+欄位3")
                        cbLookup4.Items.Add("+欄位4")
                        cbLookup4.Items.Add("+欄位5")
                        cbLookup4.Items.Add("+欄位6")
                        cbLookup4.Items.Add("+欄位7")
                        cbLookup4.Items.Add("+欄位8")

                    Case Else
                        cbLookup4.Items.Add("-field1")
                        cbLookup4.Items.Add("-field2")
                        cbLookup4.Items.Add("-field3")
                        cbLookup4.Items.Add("-field4")
                        cbLookup4.Items.Add("-field5")
                        cbLookup4.Items.Add("-field6")
                        cbLookup4.Items.Add("-field7")
                        cbLookup4.Items.Add("-field8")
                        cbLookup4.Items.Add("+field1")
                        cbLookup4.Items.Add("+field2")
                        cbLookup4.Items.Add("+field3")
                        cbLookup4.Items.Add("+field4")
                        cbLookup4.Items.Add("+field5")
                        cbLookup4.Items.Add("+field6")
                        cbLookup4.Items.Add("+field7")
                        cbLookup4.Items.Add("+field8")
                End Select
            End If

            Prompt4.Enabled = True
            If DataType4.SelectedIndex = 6 Then
                DataSource4.Enabled = False
            Else
                DataSource4.Enabled = True
            End If

            Property4.Enabled = True
            cbLookup4.Enabled = True
            If DataType4.SelectedIndex = 5 Or DataType4.SelectedIndex = 6 Then
                MaxLength4.Enabled = False
                MinLength4.Enabled = False
            Else
                MaxLength4.Enabled = True
                MinLength4.Enabled = True
            End If
        End If
        ' Resets the lookup to position 0 after the type change, as in the other rows.
        cbLookup4.SelectedIndex = 0
    End Sub
End Class
