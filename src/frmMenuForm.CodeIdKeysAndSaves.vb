' Handles the page where codes are entered from a pad, and copies the menu and lookup editors back
' into their stored records. Each key button clears the shared mKeyC, shows sfrmPad modally, then
' uses whatever code mKeyC holds; an empty value means nothing changes. The code ID keys use
' CompareText to refuse a code that another key's box already holds, then write the code and check
' the key's checkbox. That checkbox's CheckedChanged handler enables the key's button and box and
' swaps its image. SaveCurrentMenu and SaveCurrentLookup write into dMenu(CurrentMenu) and
' dLookup(CurrentLookup), so those indices must still point at the record being edited when they
' run.
Partial Public Class frmMenuForm
    ''' <summary>
    ''' Returns True when any of TextBox9 to TextBox23 holds exactly mTxt, skipping the box of key
    ''' mI. Key N owns TextBox(N-36), so mI "45" skips TextBox9. Every test runs, and once the
    ''' result is set it stays True. TextBox26 is not among the boxes compared, so with mI "1" all
    ''' fifteen are checked.
    ''' </summary>
    Private Function CompareText(ByVal mI As String, ByVal mTxt As String) As Boolean
        CompareText = False
        If mI <> "45" Then If TextBox9.Text = mTxt Then CompareText = True
        If mI <> "46" Then If TextBox10.Text = mTxt Then CompareText = True
        If mI <> "47" Then If TextBox11.Text = mTxt Then CompareText = True
        If mI <> "48" Then If TextBox12.Text = mTxt Then CompareText = True
        If mI <> "49" Then If TextBox13.Text = mTxt Then CompareText = True
        If mI <> "50" Then If TextBox14.Text = mTxt Then CompareText = True
        If mI <> "51" Then If TextBox15.Text = mTxt Then CompareText = True
        If mI <> "52" Then If TextBox16.Text = mTxt Then CompareText = True
        If mI <> "53" Then If TextBox17.Text = mTxt Then CompareText = True
        If mI <> "54" Then If TextBox18.Text = mTxt Then CompareText = True
        If mI <> "55" Then If TextBox19.Text = mTxt Then CompareText = True
        If mI <> "56" Then If TextBox20.Text = mTxt Then CompareText = True
        If mI <> "57" Then If TextBox21.Text = mTxt Then CompareText = True
        If mI <> "58" Then If TextBox22.Text = mTxt Then CompareText = True
        If mI <> "59" Then If TextBox23.Text = mTxt Then CompareText = True
    End Function

    ''' <summary>
    ''' One handler for the code ID keys. Key N writes the pad's code into TextBox(N-36) and
    ''' Button1 into TextBox26. A code another key's box already holds is refused.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click, Button54.Click, Button55.Click, Button56.Click, Button57.Click, Button58.Click, Button59.Click, Button1.Click
        ' Keeps the digits after "Button": "Button45" gives "45" and "Button1" gives "1".
        ' Everything below keys off this string, so renaming a button breaks the mapping.
        Dim mI As String = sender.name.ToString.Substring(6)
        ' mKeyC is read after the modal pad closes. Clearing it first keeps a code from an earlier
        ' key from being reused when the pad returns none.
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        ' A refused code leaves both the box and the checkbox as they were. Entering again the
        ' code this key already holds is accepted, because its own box is skipped.
        If CompareText(mI, mKeyC) Then
            ' Any culture other than the two Chinese names gets the English message.
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("代碼 '" + mKeyC + "' 已被使用！", MsgBoxStyle.Exclamation)
                Case "Chinese (People's Republic of China)"
                    MsgBox("代码 '" + mKeyC + "' 已被使用！", MsgBoxStyle.Exclamation)
                Case Else
                    MsgBox("Code '" + mKeyC + "' is already used !", MsgBoxStyle.Exclamation)
            End Select
            Exit Sub
        End If
        ' Key 45 writes TextBox9 and key 59 writes TextBox23. For Button1, IIf still works out
        ' Val("1") - 36 = -35, but that value is discarded and TextBox26 is used. The boxes must
        ' be direct children of tbCodeID for this lookup by name to find them.
        tbCodeID.Controls("TextBox" & IIf(mI = "1", 26, Val(mI) - 36)).Text = mKeyC
        ' The key's box (see CheckBox73_CheckedChanged) is checked as RedrawBarcode checks a box
        ' whose code is set, since SaveSetting stores only the codes of checked boxes. Mod 89
        ' keeps the start above zero for Button1 too, as IIf works out both of its branches.
        tbCodeID.Controls("CheckBox" & IIf(mI = "1", "88", Mid("737271596070616263646566676869", Val(mI) * 2 Mod 89, 2))).Checked = True
    End Sub

    ''' <summary>
    ''' Shared by the fifteen key checkboxes. Each case enables or disables one key button together
    ''' with its text box, and shows ImageList1 image 1 when checked and image 0 when not.
    ''' </summary>
    Private Sub CheckBox73_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox73.CheckedChanged, CheckBox72.CheckedChanged, CheckBox71.CheckedChanged, CheckBox70.CheckedChanged, CheckBox69.CheckedChanged, CheckBox68.CheckedChanged, CheckBox67.CheckedChanged, CheckBox66.CheckedChanged, CheckBox65.CheckedChanged, CheckBox64.CheckedChanged, CheckBox63.CheckedChanged, CheckBox62.CheckedChanged, CheckBox61.CheckedChanged, CheckBox60.CheckedChanged, CheckBox59.CheckedChanged
        ' Characters 9 and 10 of the name pick the case. CheckBox59 to 69 pair with Button48 to
        ' 59, skipping 50, while 70 to 73 pair with Button50, 47, 46 and 45. This is the same
        ' order as the digit table in Button45_Click, so the two must change together.
        Select Case sender.name.ToString.Substring(8, 2)
            Case "59"
                Button48.Enabled = IIf(CheckBox59.Checked, True, False)
                Button48.Image = IIf(CheckBox59.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox12.Enabled = IIf(CheckBox59.Checked, True, False)
            Case "60"
                Button49.Enabled = IIf(CheckBox60.Checked, True, False)
                Button49.Image = IIf(CheckBox60.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox13.Enabled = IIf(CheckBox60.Checked, True, False)
            Case "61"
                Button51.Enabled = IIf(CheckBox61.Checked, True, False)
                Button51.Image = IIf(CheckBox61.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox15.Enabled = IIf(CheckBox61.Checked, True, False)
            Case "62"
                Button52.Enabled = IIf(CheckBox62.Checked, True, False)
                Button52.Image = IIf(CheckBox62.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox16.Enabled = IIf(CheckBox62.Checked, True, False)
            Case "63"
                Button53.Enabled = IIf(CheckBox63.Checked, True, False)
                Button53.Image = IIf(CheckBox63.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox17.Enabled = IIf(CheckBox63.Checked, True, False)
            Case "64"
                Button54.Enabled = IIf(CheckBox64.Checked, True, False)
                Button54.Image = IIf(CheckBox64.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox18.Enabled = IIf(CheckBox64.Checked, True, False)
            Case "65"
                Button55.Enabled = IIf(CheckBox65.Checked, True, False)
                Button55.Image = IIf(CheckBox65.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox19.Enabled = IIf(CheckBox65.Checked, True, False)
            Case "66"
                Button56.Enabled = IIf(CheckBox66.Checked, True, False)
                Button56.Image = IIf(CheckBox66.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox20.Enabled = IIf(CheckBox66.Checked, True, False)
            Case "67"
                Button57.Enabled = IIf(CheckBox67.Checked, True, False)
                Button57.Image = IIf(CheckBox67.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox21.Enabled = IIf(CheckBox67.Checked, True, False)
            Case "68"
                Button58.Enabled = IIf(CheckBox68.Checked, True, False)
                Button58.Image = IIf(CheckBox68.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox22.Enabled = IIf(CheckBox68.Checked, True, False)
            Case "69"
                Button59.Enabled = IIf(CheckBox69.Checked, True, False)
                Button59.Image = IIf(CheckBox69.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox23.Enabled = IIf(CheckBox69.Checked, True, False)
            Case "70"
                Button50.Enabled = IIf(CheckBox70.Checked, True, False)
                Button50.Image = IIf(CheckBox70.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox14.Enabled = IIf(CheckBox70.Checked, True, False)
            Case "71"
                Button47.Enabled = IIf(CheckBox71.Checked, True, False)
                Button47.Image = IIf(CheckBox71.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox11.Enabled = IIf(CheckBox71.Checked, True, False)
            Case "72"
                Button46.Enabled = IIf(CheckBox72.Checked, True, False)
                Button46.Image = IIf(CheckBox72.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox10.Enabled = IIf(CheckBox72.Checked, True, False)
            Case "73"
                Button45.Enabled = IIf(CheckBox73.Checked, True, False)
                Button45.Image = IIf(CheckBox73.Checked, ImageList1.Images(1), ImageList1.Images(0))
                TextBox9.Enabled = IIf(CheckBox73.Checked, True, False)
        End Select
    End Sub

    ''' <summary>
    ''' Buttons 39 to 42 use the same pad pattern as the code ID keys, but each writes straight into
    ''' one box (Button40 into TextBox4), with no duplicate check and no checkbox.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox4.Text = mKeyC
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox3.Text = mKeyC
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox6.Text = mKeyC
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox5.Text = mKeyC
    End Sub

    ''' <summary>
    ''' Button60 and Button61 fill TextBox7 and TextBox8 in the same way, with no duplicate check.
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox7.Text = mKeyC
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        mKeyC = ""
        sfrmPad.ShowDialog()
        If mKeyC = "" Then Exit Sub
        TextBox8.Text = mKeyC
    End Sub

    Private Sub SaveCurrentMenu()

        ' Overwrites every field set below in the entry at CurrentMenu. That index must not have
        ' moved to another menu before this runs, or the editor's contents land in the wrong
        ' entry.
        With dMenu(CurrentMenu)
            ' As NextItem below: list indices 0 to 10 are stored as they are. Higher indices are
            ' shifted by &H76, so index 11 is stored as 129. An unselected list (-1) does not fit
            ' the Byte field and throws OverflowException.
            .Esc = IIf(cbMenuESC.SelectedIndex > 10, cbMenuESC.SelectedIndex + &H76, cbMenuESC.SelectedIndex)
            .Caption = tbCaption.Text
            ' Starting from 0 clears any flags saved earlier. Value 1 is bPass, 2 is bSaveCap and 4
            ' is bSaveSel, so all three checked gives 7.
            .Data = 0 Or IIf(bPass.Checked, 1, 0)
            .Data = .Data Or IIf(bSaveCap.Checked, 2, 0)
            .Data = .Data Or IIf(bSaveSel.Checked, 4, 0)
            ' The ten item and next pairs, indices 0 to 9, map to tbItem1 to tbItem10 and cbNext1
            ' to cbNext10 in order.
            .Item(0) = tbItem1.Text
            ' The threshold here is 10, as for Esc, and the offset is &H76. Index 11 is stored as
            ' 11 + 118 = 129. Indices 0 to 10 are stored directly.
            .NextItem(0) = IIf(cbNext1.SelectedIndex > 10, cbNext1.SelectedIndex + &H76, cbNext1.SelectedIndex)
            .Item(1) = tbItem2.Text
            .NextItem(1) = IIf(cbNext2.SelectedIndex > 10, cbNext2.SelectedIndex + &H76, cbNext2.SelectedIndex)
            .Item(2) = tbItem3.Text
            .NextItem(2) = IIf(cbNext3.SelectedIndex > 10, cbNext3.SelectedIndex + &H76, cbNext3.SelectedIndex)
            .Item(3) = tbItem4.Text
            .NextItem(3) = IIf(cbNext4.SelectedIndex > 10, cbNext4.SelectedIndex + &H76, cbNext4.SelectedIndex)
            .Item(4) = tbItem5.Text
            .NextItem(4) = IIf(cbNext5.SelectedIndex > 10, cbNext5.SelectedIndex + &H76, cbNext5.SelectedIndex)
            .Item(5) = tbItem6.Text
            .NextItem(5) = IIf(cbNext6.SelectedIndex > 10, cbNext6.SelectedIndex + &H76, cbNext6.SelectedIndex)
            .Item(6) = tbItem7.Text
            .NextItem(6) = IIf(cbNext7.SelectedIndex > 10, cbNext7.SelectedIndex + &H76, cbNext7.SelectedIndex)
            .Item(7) = tbItem8.Text
            .NextItem(7) = IIf(cbNext8.SelectedIndex > 10, cbNext8.SelectedIndex + &H76, cbNext8.SelectedIndex)
            .Item(8) = tbItem9.Text
            .NextItem(8) = IIf(cbNext9.SelectedIndex > 10, cbNext9.SelectedIndex + &H76, cbNext9.SelectedIndex)
            .Item(9) = tbItem10.Text
            .NextItem(9) = IIf(cbNext10.SelectedIndex > 10, cbNext10.SelectedIndex + &H76, cbNext10.SelectedIndex)
        End With
    End Sub

    Private Sub SaveCurrentLookup()

        ' Name is set to the index itself, so each record carries the number of its own slot.
        With dLookup(CurrentLookup)
            .Name = CurrentLookup
            ' Val reads only the leading number of the text, so an empty box gives 0 and "12a"
            ' gives 12 rather than throwing.
            .MemberLength = Val(TextBox24.Text)
            ' Fields must be assigned before the offset and length lines, because they read
            ' .Fields back from the record to decide which slots take typed values. It stores the
            ' list position, so reordering ComboBox2 changes what a stored value means.
            .Fields = ComboBox2.SelectedIndex
            ' Stores 0 when fp0 is checked, otherwise the number read from TextBox25.
            .FieldProperty = IIf(fp0.Checked, 0, Val(TextBox25.Text))
            .CanBeUploaded = IIf(CheckBox37.Checked, 1, 0)
            ' This is also a list position, tied to the order of ComboBox3's items.
            .NoMatchAction = ComboBox3.SelectedIndex
            ' The first checked of kf0 to kf6 gives its own number. When none of them is checked,
            ' the result is 7.
            .KeyField = IIf(kf0.Checked, 0, IIf(kf1.Checked, 1, IIf(kf2.Checked, 2, IIf(kf3.Checked, 3, _
                IIf(kf4.Checked, 4, IIf(kf5.Checked, 5, IIf(kf6.Checked, 6, 7)))))))

            ' Slot i keeps its typed offset and length only when Fields > i; other slots are reset
            ' to offset 1 and length 0. With Fields = 3, slots 0 to 2 come from ofs0 to ofs2 and
            ' lth0 to lth2, and slots 3 to 7 become 1 and 0.
            .FieldOffset(0) = IIf(.Fields > 0, Val(ofs0.Text), 1)
            .FieldLength(0) = IIf(.Fields > 0, Val(lth0.Text), 0)
            .FieldOffset(1) = IIf(.Fields > 1, Val(ofs1.Text), 1)
            .FieldLength(1) = IIf(.Fields > 1, Val(lth1.Text), 0)
            .FieldOffset(2) = IIf(.Fields > 2, Val(ofs2.Text), 1)
            .FieldLength(2) = IIf(.Fields > 2, Val(lth2.Text), 0)
            .FieldOffset(3) = IIf(.Fields > 3, Val(ofs3.Text), 1)
            .FieldLength(3) = IIf(.Fields > 3, Val(lth3.Text), 0)
            .FieldOffset(4) = IIf(.Fields > 4, Val(ofs4.Text), 1)
            .FieldLength(4) = IIf(.Fields > 4, Val(lth4.Text), 0)
            .FieldOffset(5) = IIf(.Fields > 5, Val(ofs5.Text), 1)
            .FieldLength(5) = IIf(.Fields > 5, Val(lth5.Text), 0)
            .FieldOffset(6) = IIf(.Fields > 6, Val(ofs6.Text), 1)
            .FieldLength(6) = IIf(.Fields > 6, Val(lth6.Text), 0)
            ' Slot 7 is the last one, so any Fields value above 7 reads all eight slots from the
            ' form.
            .FieldOffset(7) = IIf(.Fields > 7, Val(ofs7.Text), 1)
            .FieldLength(7) = IIf(.Fields > 7, Val(lth7.Text), 0)

        End With
    End Sub

End Class
