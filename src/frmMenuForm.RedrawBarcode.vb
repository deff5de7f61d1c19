' Loads a settings byte array M into the form's barcode controls and keeps dependent options
' enabled or greyed out to match. RedrawBarcode copies single bits and multi-bit fields of M into
' check boxes and radio groups, and copies whole bytes into hex text boxes. Several CheckedChanged
' handlers disable sub-options while their parent box is cleared. WinForms raises CheckedChanged
' only when a value actually changes, so RedrawBarcode calls some of these handlers directly after
' setting the parent box. The Click handlers for RadioButton5 and RadioButton6 switch which of a
' two-byte and a three-byte hex field can be edited.
Partial Public Class frmMenuForm
#Region "Private Functions"


    ''' <summary>
    ''' Each box is checked when its mask bit is set. The exceptions are boxes whose IIf arms are
    ''' swapped (CheckBox26, 31, 39, 40, 42, 44, 49 and 53), which are checked when the bit is
    ''' clear. M is read up to index 112, so it must hold at least 113 entries.
    ''' </summary>
    Private Sub RedrawBarcode()
        CheckBox15.Checked = IIf((M(5) And &H80) = &H80, True, False)
        CheckBox16.Checked = IIf((M(5) And &H40) = &H40, True, False)
        CheckBox17.Checked = IIf((M(5) And &H4) = &H4, True, False)
        CheckBox18.Checked = IIf((M(5) And &H8) = &H8, True, False)
        CheckBox19.Checked = IIf((M(5) And &H2) = &H2, True, False)
        CheckBox20.Checked = IIf((M(5) And &H1) = &H1, True, False)

        CheckBox21.Checked = IIf((M(2) And &H1) = &H1, True, False)
        CheckBox27.Checked = IIf((M(3) And 2) = 2, True, False)
        ' This box is inverted: M(30)=&H10 leaves it unchecked, and M(30)=&H00 checks it.
        CheckBox26.Checked = IIf((M(30) And &H10) = &H10, False, True)
        CheckBox25.Checked = IIf((M(11) And &H1) = &H1, True, False)
        CheckBox30.Checked = IIf((M(3) And 8) = 8, True, False)
        RadioButton9.Checked = IIf((M(6) And &H1) = &H1, True, False)
        CheckBox29.Checked = IIf((M(6) And &H2) = &H2, True, False)

        CheckBox28.Checked = IIf((M(30) And &H4) = &H4, True, False)
        CheckBox32.Checked = IIf((M(3) And &H4) = &H4, True, False)
        CheckBox31.Checked = IIf((M(30) And &H8) = &H8, False, True)
        CheckBox34.Checked = IIf((M(3) And &H10) = &H10, True, False)
        CheckBox33.Checked = IIf((M(30) And &H1) = &H1, True, False)

        ' Only three of the four values of bits 4-5 select a button. With both bits set (&H30),
        ' the group keeps whatever it showed before. Example: M(29)=&H25 masks to &H20 and checks
        ' RadioButton13.
        Select Case M(29) And &H30
            Case 0
                RadioButton11.Checked = True
            Case &H10
                RadioButton12.Checked = True
            Case &H20
                RadioButton13.Checked = True
        End Select
        ' Bits 6-7 map 0, &H40 and &HC0 to buttons. The value &H80 matches no case and leaves the
        ' group unchanged.
        Select Case M(29) And &HC0
            Case 0
                RadioButton15.Checked = True
            Case &H40
                RadioButton16.Checked = True
            Case &HC0
                RadioButton14.Checked = True
        End Select
        CheckBox36.Checked = IIf((M(2) And &H10) = &H10, True, False)
        ' Both bits 6 and 7 must be set. M(10)=&H80 masks to &H80, which is not &HC0, so the box
        ' stays unchecked.
        CheckBox35.Checked = IIf((M(10) And &HC0) = &HC0, True, False)

        ' All four values of the two low bits are covered, so one button in this group is always
        ' checked.
        Select Case M(10) And &H3
            Case 0
                RadioButton20.Checked = True
            Case 1
                RadioButton18.Checked = True
            Case 2
                RadioButton17.Checked = True
            Case 3
                RadioButton19.Checked = True
        End Select
        CheckBox24.Checked = IIf((M(2) And 2) = 2, True, False)
        CheckBox23.Checked = IIf((M(7) And 2) = 2, True, False)
        CheckBox22.Checked = IIf((M(7) And 1) = 1, True, False)
        ' RadioButton1 is checked when bit 2 is clear. Nothing here checks another button when the
        ' bit is set.
        RadioButton1.Checked = IIf((M(7) And 4) = 0, True, False)

        ' Each byte is padded to two hex digits so the field keeps a fixed width: M(16)=5 and
        ' M(17)=&HAB give 05AB. TextBox2 repeats the same two bytes and adds M(18), so both boxes
        ' start with the same four digits.
        TextBox1.Text = IIf(M(16) < 16, "0", "") + Hex(M(16)) + IIf(M(17) < 16, "0", "") + Hex(M(17))
        TextBox2.Text = IIf(M(16) < 16, "0", "") + Hex(M(16)) + IIf(M(17) < 16, "0", "") + Hex(M(17)) + IIf(M(18) < 16, "0", "") + Hex(M(18))
        CheckBox43.Checked = IIf((M(2) And 32) = 32, True, False)
        CheckBox41.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox38.Checked = IIf((M(12) And &H4) = &H4, True, False)

        CheckBox39.Checked = IIf((M(12) And &H1) = &H1, False, True)
        CheckBox42.Checked = IIf((M(12) And &H2) = &H2, False, True)
        CheckBox40.Checked = IIf((M(30) And &H2) = &H2, False, True)

        ' M(2) &H20 and M(3) bit 0 also drive CheckBox43 and 41. M(3) bit 0 further drives
        ' CheckBox51 and 55, so these boxes always load the same value.
        CheckBox48.Checked = IIf((M(2) And 32) = 32, True, False)
        CheckBox46.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox45.Checked = IIf((M(12) And 32) = 32, True, False)
        CheckBox44.Checked = IIf((M(12) And &H10) = &H10, False, True)
        CheckBox47.Checked = IIf((M(12) And 8) = 8, True, False)

        CheckBox52.Checked = IIf((M(2) And 64) = 64, True, False)
        CheckBox51.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox50.Checked = IIf((M(12) And 128) = 128, True, False)
        CheckBox49.Checked = IIf((M(12) And 64) = 64, False, True)

        ' The first match wins. M(11) bit 1 takes precedence over M(13) bit 3, and RadioButton21
        ' is the fallback when neither bit is set.
        If (M(11) And 2) = 2 Then
            RadioButton23.Checked = True
        ElseIf (M(13) And 8) = 8 Then
            RadioButton22.Checked = True
        Else
            RadioButton21.Checked = True
        End If

        CheckBox57.Checked = IIf((M(2) And 128) = 128, True, False)
        CheckBox55.Checked = IIf((M(3) And 1) = 1, True, False)
        CheckBox54.Checked = IIf((M(13) And 2) = 2, True, False)
        CheckBox53.Checked = IIf((M(13) And 1) = 1, False, True)
        CheckBox56.Checked = IIf((M(13) And 4) = 4, True, False)

        ' This is an exact match on the whole byte, not a bit test. Any value other than 102
        ' leaves the box unchecked.
        CheckBox58.Checked = IIf(M(14) = 102, True, False)

        ' A zero byte shows as an empty box. Other bytes show without padding, so &H0A appears as
        ' A rather than 0A.
        TextBox26.Text = IIf(M(53) = 0, "", Hex(M(53)))
        TextBox9.Text = IIf(M(67) = 0, "", Hex(M(67)))
        TextBox14.Text = IIf(M(70) = 0, "", Hex(M(70)))
        TextBox17.Text = IIf(M(76) = 0, "", Hex(M(76)))
        TextBox20.Text = IIf(M(73) = 0, "", Hex(M(73)))
        TextBox23.Text = IIf(M(75) = 0, "", Hex(M(75)))
        TextBox10.Text = IIf(M(64) = 0, "", Hex(M(64)))
        TextBox13.Text = IIf(M(66) = 0, "", Hex(M(66)))
        TextBox19.Text = IIf(M(71) = 0, "", Hex(M(71)))
        TextBox22.Text = IIf(M(69) = 0, "", Hex(M(69)))
        TextBox11.Text = IIf(M(72) = 0, "", Hex(M(72)))
        TextBox12.Text = IIf(M(74) = 0, "", Hex(M(74)))
        TextBox15.Text = IIf(M(68) = 0, "", Hex(M(68)))
        TextBox18.Text = IIf(M(65) = 0, "", Hex(M(65)))
        TextBox21.Text = IIf(M(15) = 0, "", Hex(M(15)))

        ' Each box shows whether the matching byte loaded into the text boxes above is nonzero, so
        ' an empty text box always pairs with an unchecked box.
        CheckBox88.Checked = IIf(M(53) = 0, False, True)
        CheckBox73.Checked = IIf(M(67) = 0, False, True)
        CheckBox70.Checked = IIf(M(70) = 0, False, True)
        CheckBox63.Checked = IIf(M(76) = 0, False, True)
        CheckBox66.Checked = IIf(M(73) = 0, False, True)
        CheckBox69.Checked = IIf(M(75) = 0, False, True)
        CheckBox72.Checked = IIf(M(64) = 0, False, True)
        CheckBox60.Checked = IIf(M(66) = 0, False, True)
        CheckBox65.Checked = IIf(M(71) = 0, False, True)
        CheckBox68.Checked = IIf(M(69) = 0, False, True)
        CheckBox71.Checked = IIf(M(72) = 0, False, True)
        CheckBox59.Checked = IIf(M(74) = 0, False, True)
        CheckBox61.Checked = IIf(M(68) = 0, False, True)
        CheckBox64.Checked = IIf(M(65) = 0, False, True)
        CheckBox67.Checked = IIf(M(15) = 0, False, True)

        CheckBox76.Checked = IIf((M(32) And 128) = 128, True, False)
        CheckBox75.Checked = IIf((M(32) And 4) = 4, True, False)
        CheckBox74.Checked = IIf((M(32) And 8) = 8, True, False)
        CheckBox87.Checked = IIf((M(32) And 1) = 1, True, False)
        CheckBox80.Checked = IIf((M(2) And 4) = 4, True, False)
        CheckBox79.Checked = IIf((M(7) And &H10) = &H10, True, False)
        CheckBox78.Checked = IIf((M(7) And 8) = 8, True, False)
        CheckBox77.Checked = IIf((M(4) And 4) = 4, True, False)
        ' RadioButton3 is set to the opposite value explicitly, so the pair never shows both or
        ' neither checked.
        RadioButton4.Checked = IIf((M(7) And &H20) = 0, True, False)
        RadioButton3.Checked = Not RadioButton4.Checked
        ' The handler is called directly because assigning Checked raises CheckedChanged only on a
        ' change. If CheckBox80 already matched M(2) bit 2, whatever its handler derives would
        ' otherwise not be refreshed.
        CheckBox80_CheckedChanged(CheckBox80, EventArgs.Empty)
        ' This uses the same two-digit padding as TextBox1 and TextBox2, applied to M(19) through
        ' M(21). The three-byte box shares its first four digits with the two-byte box.
        TextBox4.Text = IIf(M(19) < 16, "0", "") + Hex(M(19)) + IIf(M(20) < 16, "0", "") + Hex(M(20))
        TextBox3.Text = IIf(M(19) < 16, "0", "") + Hex(M(19)) + IIf(M(20) < 16, "0", "") + Hex(M(20)) + IIf(M(21) < 16, "0", "") + Hex(M(21))
        CheckBox83.Checked = IIf((M(2) And 8) = 8, True, False)
        CheckBox82.Checked = IIf((M(7) And &H80) = &H80, True, False)
        CheckBox81.Checked = IIf((M(7) And &H40) = &H40, True, False)

        ' This follows the same pattern as the RadioButton4/3 pair, driven by M(8) bit 0. Setting
        ' Checked here does not run the Click handlers below.
        RadioButton6.Checked = IIf((M(8) And &H1) = 0, True, False)
        RadioButton5.Checked = Not RadioButton6.Checked
        CheckBox83_CheckedChanged(CheckBox83, EventArgs.Empty)
        TextBox6.Text = IIf(M(22) < 16, "0", "") + Hex(M(22)) + IIf(M(23) < 16, "0", "") + Hex(M(23))
        TextBox5.Text = IIf(M(22) < 16, "0", "") + Hex(M(22)) + IIf(M(23) < 16, "0", "") + Hex(M(23)) + IIf(M(24) < 16, "0", "") + Hex(M(24))

        CheckBox86.Checked = IIf((M(3) And &H20) = &H20, True, False)
        CheckBox85.Checked = IIf((M(8) And &H4) = &H4, True, False)
        CheckBox84.Checked = IIf((M(8) And 2) = 2, True, False)

        ' M(8) bit 3 chooses between RadioButton8 and RadioButton7. CheckBox86's handler is then
        ' called directly, for the same reason as CheckBox80's.
        RadioButton8.Checked = IIf((M(8) And &H8) = 0, True, False)
        RadioButton7.Checked = Not RadioButton8.Checked
        CheckBox86_CheckedChanged(CheckBox86, EventArgs.Empty)
        TextBox8.Text = IIf(M(25) < 16, "0", "") + Hex(M(25)) + IIf(M(26) < 16, "0", "") + Hex(M(26))
        TextBox7.Text = IIf(M(25) < 16, "0", "") + Hex(M(25)) + IIf(M(26) < 16, "0", "") + Hex(M(26)) + IIf(M(27) < 16, "0", "") + Hex(M(27))

        CheckBox89.Checked = IIf(M(54) = 0, False, True)
        CheckBox90.Checked = IIf(M(55) = 0, False, True)
        ' Unlike the hex fields loaded earlier, zero is shown here as 0 instead of being left
        ' empty.
        TextBox27.Text = Hex(M(54))
        TextBox28.Text = Hex(M(55))

        ' A zero byte is shown as 1, and other values go to Value unchanged. A value outside the
        ' control's Minimum to Maximum range makes this assignment throw
        ' ArgumentOutOfRangeException.
        NumericUpDown1.Value = IIf(M(112) = 0, 1, M(112))
    End Sub

    ''' <summary>
    ''' Handles Click, not CheckedChanged, so setting RadioButton6.Checked in RedrawBarcode does not
    ''' rerun this; RedrawBarcode sets the enable state through CheckBox83_CheckedChanged. Enables
    ''' the two-byte field and greys out the three-byte one. Image 1 marks the active button.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        TextBox6.Enabled = True
        Button42.Enabled = True
        TextBox5.Enabled = False
        Button41.Enabled = False
        Button42.Image = ImageList1.Images(1)
        Button41.Image = ImageList1.Images(0)
    End Sub

    ''' <summary>
    ''' This mirrors RadioButton6_Click. It enables the three-byte TextBox5 with Button41, greys out
    ''' TextBox6 and Button42, and moves image 1 to Button41.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        TextBox6.Enabled = False
        Button42.Enabled = False
        TextBox5.Enabled = True
        Button41.Enabled = True
        Button42.Image = ImageList1.Images(0)
        Button41.Image = ImageList1.Images(1)
    End Sub

    ''' <summary>
    ''' CheckBox17-20 show M(5) bits that are editable only while M(2) bit 0 (CheckBox21) is shown as set.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = True Then
            CheckBox20.Enabled = True
            CheckBox19.Enabled = True
            CheckBox18.Enabled = True
            CheckBox17.Enabled = True
        Else
            CheckBox20.Enabled = False
            CheckBox19.Enabled = False
            CheckBox18.Enabled = False
            CheckBox17.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox15 shows M(5) bit 7 and can be edited only while CheckBox16, which shows bit 6, is
    ''' checked.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            CheckBox15.Enabled = True
        Else
            CheckBox15.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox26 (inverted M(30) bit 4) and CheckBox25 (M(11) bit 0) can be edited only while
    ''' CheckBox27, which shows M(3) bit 1, is checked.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked = True Then
            CheckBox26.Enabled = True
            CheckBox25.Enabled = True
        Else
            CheckBox26.Enabled = False
            CheckBox25.Enabled = False
        End If
    End Sub

#End Region

End Class
