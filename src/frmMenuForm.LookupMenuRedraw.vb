' Loads stored records into the editing controls of two tabs: RedrawLookup copies one dLookup
' entry into the Lookup tab, and RedrawMenu copies one dMenu entry into the Menu tab. Picking a
' new entry in cbMenuName first calls SaveCurrentMenu, unless mFirst is set. It then moves
' CurrentMenu to the new index and redraws from it. The save runs while CurrentMenu still holds
' the index being left, so the call order in that handler must stay as it is.
Partial Public Class frmMenuForm
    ' *****************************************************************************
    ' * Subs to handle the Lookup tab                                             *
    ' ***************************************************************************** 
    Public Sub RedrawLookup(ByVal mLookup As Integer)


        ' *****************************************************************************
        ' * Show lookup mLookup                                                       *
        ' ***************************************************************************** 

        TextBox24.Text = dLookup(mLookup).MemberLength.ToString()
        ' The field count is shown through Text, but the fp0 branch further down reads
        ' ComboBox2.SelectedIndex. The two agree only when this text matches an item in the list.
        ComboBox2.Text = dLookup(mLookup).Fields.ToString()

        ' A FieldProperty of 0 selects fp0 and locks TextBox25. Any other value selects fp1 and
        ' unlocks TextBox25, which then shows that nonzero value. fp1 is enabled in both cases.
        If dLookup(mLookup).FieldProperty = 0 Then
            fp0.Checked = True
            fp1.Enabled = True
            TextBox25.Enabled = False
        Else
            fp1.Checked = True
            fp1.Enabled = True
            TextBox25.Enabled = True
        End If
        TextBox24.Enabled = True
        TextBox25.Text = dLookup(mLookup).FieldProperty.ToString()

        ' Any nonzero CanBeUploaded counts as checked, not just 1.
        CheckBox37.Checked = IIf(dLookup(mLookup).CanBeUploaded = 0, False, True)

        ' NoMatchAction is used directly as a list position, so it must lie within ComboBox3's
        ' item range. A value below -1 or past the last item raises ArgumentOutOfRangeException.
        ComboBox3.SelectedIndex = dLookup(mLookup).NoMatchAction

        ' All eight offset/length pairs are filled whatever the field count, so FieldOffset and
        ' FieldLength need at least eight elements. A pair is enabled only when its index is below
        ' Fields; for example, Fields = 3 enables pairs 0 to 2 and disables pairs 3 to 7.
        ofs0.Text = dLookup(mLookup).FieldOffset(0).ToString()
        lth0.Text = dLookup(mLookup).FieldLength(0).ToString()
        If dLookup(mLookup).Fields < 1 Then
            ofs0.Enabled = False : lth0.Enabled = False
        Else
            ofs0.Enabled = True : lth0.Enabled = True
        End If
        ofs1.Text = dLookup(mLookup).FieldOffset(1).ToString()
        lth1.Text = dLookup(mLookup).FieldLength(1).ToString()
        If dLookup(mLookup).Fields < 2 Then
            ofs1.Enabled = False : lth1.Enabled = False
        Else
            ofs1.Enabled = True : lth1.Enabled = True
        End If
        ofs2.Text = dLookup(mLookup).FieldOffset(2).ToString()
        lth2.Text = dLookup(mLookup).FieldLength(2).ToString()
        If dLookup(mLookup).Fields < 3 Then
            ofs2.Enabled = False : lth2.Enabled = False
        Else
            ofs2.Enabled = True : lth2.Enabled = True
        End If
        ofs3.Text = dLookup(mLookup).FieldOffset(3).ToString()
        lth3.Text = dLookup(mLookup).FieldLength(3).ToString()
        If dLookup(mLookup).Fields < 4 Then
            ofs3.Enabled = False : lth3.Enabled = False
        Else
            ofs3.Enabled = True : lth3.Enabled = True
        End If
        ofs4.Text = dLookup(mLookup).FieldOffset(4).ToString()
        lth4.Text = dLookup(mLookup).FieldLength(4).ToString()
        If dLookup(mLookup).Fields < 5 Then
            ofs4.Enabled = False : lth4.Enabled = False
        Else
            ofs4.Enabled = True : lth4.Enabled = True
        End If
        ofs5.Text = dLookup(mLookup).FieldOffset(5).ToString()
        lth5.Text = dLookup(mLookup).FieldLength(5).ToString()
        If dLookup(mLookup).Fields < 6 Then
            ofs5.Enabled = False : lth5.Enabled = False
        Else
            ofs5.Enabled = True : lth5.Enabled = True
        End If
        ofs6.Text = dLookup(mLookup).FieldOffset(6).ToString()
        lth6.Text = dLookup(mLookup).FieldLength(6).ToString()
        If dLookup(mLookup).Fields < 7 Then
            ofs6.Enabled = False : lth6.Enabled = False
        Else
            ofs6.Enabled = True : lth6.Enabled = True
        End If
        ofs7.Text = dLookup(mLookup).FieldOffset(7).ToString()
        lth7.Text = dLookup(mLookup).FieldLength(7).ToString()
        If dLookup(mLookup).Fields < 8 Then
            ofs7.Enabled = False : lth7.Enabled = False
        Else
            ofs7.Enabled = True : lth7.Enabled = True
        End If

        ' The key field is read from dLookup(CurrentLookup), not from mLookup, so it follows
        ' CurrentLookup even when a different index is passed in. A KeyField outside 0 to 7
        ' matches no case and leaves the kf buttons as they were.
        Select Case dLookup(CurrentLookup).KeyField
            Case 0
                kf0.Checked = True
            Case 1
                kf1.Checked = True
            Case 2
                kf2.Checked = True
            Case 3
                kf3.Checked = True
            Case 4
                kf4.Checked = True
            Case 5
                kf5.Checked = True
            Case 6
                kf6.Checked = True
            Case 7
                kf7.Checked = True
        End Select

        ' This block runs after the per-field settings above and overrides their offset enables
        ' and the TextBox24/TextBox25 enables. The lth enables set above are left as they were. In
        ' fp0 mode, SelectedIndex n enables the first n offsets; for example, index 3 enables ofs0
        ' to ofs2. In the other mode every offset and TextBox24 are locked, and only TextBox25 is
        ' editable.
        If fp0.Checked = True Then
            ' The label text is picked by matching the culture's English name exactly. Any culture
            ' other than the two listed gets the English text.
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)" : Label86.Text = "長度"
                Case "Chinese (People's Republic of China)" : Label86.Text = "长度"
                Case Else : Label86.Text = "Length"
            End Select
            ofs0.Enabled = IIf(ComboBox2.SelectedIndex >= 1, True, False)
            ofs1.Enabled = IIf(ComboBox2.SelectedIndex >= 2, True, False)
            ofs2.Enabled = IIf(ComboBox2.SelectedIndex >= 3, True, False)
            ofs3.Enabled = IIf(ComboBox2.SelectedIndex >= 4, True, False)
            ofs4.Enabled = IIf(ComboBox2.SelectedIndex >= 5, True, False)
            ofs5.Enabled = IIf(ComboBox2.SelectedIndex >= 6, True, False)
            ofs6.Enabled = IIf(ComboBox2.SelectedIndex >= 7, True, False)
            ofs7.Enabled = IIf(ComboBox2.SelectedIndex >= 8, True, False)
            TextBox24.Enabled = True
            TextBox25.Enabled = False
        Else
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)" : Label86.Text = "最大長度"
                Case "Chinese (People's Republic of China)" : Label86.Text = "最大长度"
                Case Else : Label86.Text = "Max Length"
            End Select
            ofs0.Enabled = False
            ofs1.Enabled = False
            ofs2.Enabled = False
            ofs3.Enabled = False
            ofs4.Enabled = False
            ofs5.Enabled = False
            ofs6.Enabled = False
            ofs7.Enabled = False
            TextBox24.Enabled = False
            TextBox25.Enabled = True
        End If


    End Sub
    ' *****************************************************************************
    ' * Subs to handle the Menu tab                                               *
    ' ***************************************************************************** 
    Private Sub RedrawMenu(ByVal mMenu As Integer)
        ' *****************************************************************************
        ' * Update MenuForm                                                           *
        ' ***************************************************************************** 
        cbMenuESC.SelectedIndex = idConvert(dMenu(mMenu).Esc)
        tbCaption.Text = dMenu(mMenu).Caption

        ' Data is treated as bit flags: 1 drives bPass, 2 drives bSaveCap and 4 drives bSaveSel.
        ' For example, Data = 5 checks bPass and bSaveSel and clears bSaveCap.
        bPass.Checked = IIf((dMenu(mMenu).Data And 1) = 1, True, False)
        bSaveCap.Checked = IIf((dMenu(mMenu).Data And 2) = 2, True, False)
        bSaveSel.Checked = IIf((dMenu(mMenu).Data And 4) = 4, True, False)

        ' Ten item captions are shown together with their targets, so Item and NextItem need at
        ' least ten elements. Each NextItem goes through idConvert before becoming a
        ' SelectedIndex, the same way Esc does above. The converted value must be a valid position
        ' in its combo box.
        tbItem1.Text = dMenu(mMenu).Item(0)
        cbNext1.SelectedIndex = idConvert(dMenu(mMenu).NextItem(0))
        tbItem2.Text = dMenu(mMenu).Item(1)
        cbNext2.SelectedIndex = idConvert(dMenu(mMenu).NextItem(1))
        tbItem3.Text = dMenu(mMenu).Item(2)
        cbNext3.SelectedIndex = idConvert(dMenu(mMenu).NextItem(2))
        tbItem4.Text = dMenu(mMenu).Item(3)
        cbNext4.SelectedIndex = idConvert(dMenu(mMenu).NextItem(3))
        tbItem5.Text = dMenu(mMenu).Item(4)
        cbNext5.SelectedIndex = idConvert(dMenu(mMenu).NextItem(4))
        tbItem6.Text = dMenu(mMenu).Item(5)
        cbNext6.SelectedIndex = idConvert(dMenu(mMenu).NextItem(5))
        tbItem7.Text = dMenu(mMenu).Item(6)
        cbNext7.SelectedIndex = idConvert(dMenu(mMenu).NextItem(6))
        tbItem8.Text = dMenu(mMenu).Item(7)
        cbNext8.SelectedIndex = idConvert(dMenu(mMenu).NextItem(7))
        tbItem9.Text = dMenu(mMenu).Item(8)
        cbNext9.SelectedIndex = idConvert(dMenu(mMenu).NextItem(8))
        tbItem10.Text = dMenu(mMenu).Item(9)
        cbNext10.SelectedIndex = idConvert(dMenu(mMenu).NextItem(9))

    End Sub

    ''' <summary>
    ''' This fires whenever the selected menu changes, including changes made from code, so setting
    ''' cbMenuName.SelectedIndex also triggers a save and a redraw.
    ''' </summary>
    Private Sub cbMenuName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMenuName.SelectedIndexChanged

        ' While mFirst is set, the save is skipped, so the first selection does not write the
        ' controls' contents into a menu record.
        If Not mFirst Then
            SaveCurrentMenu()
        End If

        ' CurrentMenu is updated only after the save, so RedrawMenu then reads the newly selected
        ' record.
        CurrentMenu = cbMenuName.SelectedIndex
        RedrawMenu(CurrentMenu)
    End Sub


End Class
