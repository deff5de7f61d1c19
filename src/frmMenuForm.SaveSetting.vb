' Collects the settings shown across the template form into the array M and related fields,
' checking entries on the way and returning True only when every check passes. It saves the
' current menu, checks the start-position and delimiter entries, then saves the current form and
' lookup. It then packs check boxes and radio buttons into single bits of M elements and parses
' hex text boxes into whole bytes. Four barcode sections each require a 4-character and a
' 6-character hex entry; a bad length shows a message picked by the application culture, switches
' to the relevant tab and selects the text. Values already written to M and the other fields stay
' written when a later check fails.
Partial Public Class frmMenuForm
    Private Function SaveSetting() As Boolean
        ' SaveCurrentMenu runs before any check, so it takes effect even when this function later
        ' returns False.
        Call SaveCurrentMenu()

        ' The first item of cbStartFrom maps to 129 and any other selection to 1. StartFrom is
        ' assigned before the checks below, so it changes even if saving is then rejected.
        StartFrom = IIf(cbStartFrom.SelectedIndex = 0, 129, 1)
        ' Both blank checks apply only when cbDelimiter is not "0"; with "0" no delimiter
        ' characters are needed. On failure page 4 of tbcAPTemplate is shown. The message language
        ' follows the culture's English name, and any culture other than the two Chinese names
        ' gets English.
        If cbStartFrom.Text = "" And cbDelimiter.Text <> "0" Then
            tbcAPTemplate.SelectedIndex = 4
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("'程式起始位置' 不能空白！", MsgBoxStyle.Critical, "Save Template")
                Case "Chinese (People's Republic of China)"
                    MsgBox("'程序起始位置' 不能空白！", MsgBoxStyle.Critical, "Save Template")
                Case Else
                    MsgBox("'Program start from' can't be blank !", MsgBoxStyle.Critical, "Save Template")
            End Select
            Return False
        End If

        ' tbC1 supplies the first delimiter character, so it is required under the same rule as
        ' the start position.
        If tbC1.Text = "" And cbDelimiter.Text <> "0" Then
            tbcAPTemplate.SelectedIndex = 4
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("'資料欄位分隔符' 不能空白！", MsgBoxStyle.Critical, "Save Template")
                Case "Chinese (People's Republic of China)"
                    MsgBox("'数据字段分隔符' 不能空白！", MsgBoxStyle.Critical, "Save Template")
                Case Else
                    MsgBox("'Data field delimiter' can't be blank !", MsgBoxStyle.Critical, "Save Template")
            End Select
            Return False
        End If

        ' cbDelimiter "0" means no delimiter, so Delimiter1 is 0. Otherwise Asc takes the code of
        ' tbC1's first character only; "," gives 44.
        If cbDelimiter.Text = "0" Then
            Delimiter1 = 0
        Else
            Delimiter1 = Asc(tbC1.Text)
        End If

        ' Three outcomes: "1" keeps Delimiter1 from tbC1 and zeroes Delimiter2; "0" zeroes both;
        ' any other value also requires tbC2 and takes the code of its first character.
        If cbDelimiter.Text = "1" Then
            Delimiter2 = 0
        Else
            If cbDelimiter.Text = "0" Then
                Delimiter1 = 0
                Delimiter2 = 0
            Else
                If tbC2.Text = "" Then
                    tbcAPTemplate.SelectedIndex = 4
                    Select Case My.Application.Culture.EnglishName
                        Case "Chinese (Taiwan)"
                            MsgBox("'資料欄位分隔符' 不能空白！", MsgBoxStyle.Critical, "Save Template")
                        Case "Chinese (People's Republic of China)"
                            MsgBox("'数据字段分隔符' 不能空白！", MsgBoxStyle.Critical, "Save Template")
                        Case Else
                            MsgBox("'Data field delimiter' can't be blank !", MsgBoxStyle.Critical, "Save Template")
                    End Select
                    ' Exit Function leaves the Boolean result at its default, False, the same
                    ' result as the Return False checks above.
                    Exit Function
                End If
                Delimiter2 = Asc(tbC2.Text)
            End If
        End If

        ' These two saves run only after the delimiter checks pass, and before any bit packing
        ' below.
        Call SaveCurrentForm()
        Call SaveCurrentLookup()


        ' Each IIf line sets or clears one bit of an M element. Or with the bit sets it, and And
        ' with the complement mask clears it while keeping the rest. For example, M(5) = &H41 with
        ' CheckBox16 unchecked gives &H41 And &HBF = &H01. The other bits are untouched, so M must
        ' already hold the loaded values.
        M(2) = IIf(CheckBox21.Checked, M(2) Or 1, M(2) And &HFE)
        M(5) = IIf(CheckBox20.Checked, M(5) Or 1, M(5) And &HFE)
        M(5) = IIf(CheckBox19.Checked, M(5) Or 2, M(5) And &HFD)
        M(5) = IIf(CheckBox18.Checked, M(5) Or 8, M(5) And &HF7)
        M(5) = IIf(CheckBox17.Checked, M(5) Or 4, M(5) And &HFB)
        M(5) = IIf(CheckBox16.Checked, M(5) Or &H40, M(5) And &HBF)
        M(5) = IIf(CheckBox15.Checked, M(5) Or &H80, M(5) And &H7F)
        M(2) = IIf(CheckBox24.Checked, M(2) Or 2, M(2) And &HFD)
        M(7) = IIf(CheckBox23.Checked, M(7) Or 2, M(7) And &HFD)
        M(7) = IIf(CheckBox22.Checked, M(7) Or 1, M(7) And &HFE)

        ' In the first barcode section, TextBox1 must hold four hex digits (two bytes) and
        ' TextBox2 six (three bytes), and both are checked whichever radio is selected. On a bad
        ' length the user is sent to page 3, subpage 6, with the text selected. This branch and
        ' the TextBox4/TextBox3 branch below end without Return, so the function ends with its
        ' default False.
        If TextBox1.TextLength <> 4 Then
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("條碼長度必須是 4 ！ ", MsgBoxStyle.Exclamation)
                Case "Chinese (People's Republic of China)"
                    MsgBox("条形码长度必须是 4 ！ ", MsgBoxStyle.Exclamation)
                Case Else
                    MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
            End Select
            tbcAPTemplate.SelectedIndex = 3
            BarcodeConfig.SelectedIndex = 6
            TextBox1.SelectionStart = 0
            TextBox1.SelectionLength = TextBox1.TextLength
            TextBox1.Focus()
        ElseIf TextBox2.TextLength <> 6 Then
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("自訂長度必須是 6 ！", MsgBoxStyle.Exclamation)
                Case "Chinese (People's Republic of China)"
                    MsgBox("自定义长度必须是 6 ！", MsgBoxStyle.Exclamation)
                Case Else
                    MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
            End Select
            tbcAPTemplate.SelectedIndex = 3
            BarcodeConfig.SelectedIndex = 6
            TextBox2.SelectionStart = 0
            TextBox2.SelectionLength = TextBox2.TextLength
            TextBox2.Focus()
        Else
            ' Each pair of hex digits becomes one byte through Val("&H" & …); "1F2E" gives M(16) =
            ' 31 and M(17) = 46. The four-digit form writes 0 to M(18) and clears bit 2 of M(7).
            ' If neither radio is checked, M(16)–M(18) and that bit keep their old values.
            If RadioButton1.Checked Then
                M(16) = Val("&H" & Mid(TextBox1.Text, 1, 2))
                M(17) = Val("&H" & Mid(TextBox1.Text, 3, 2))
                M(18) = 0
                M(7) = M(7) And 251
                ' ImageList1 image 1 marks the button of the selected form and image 0 the other.
                ' Each later section swaps its button pair the same way.
                Button37.Image = ImageList1.Images(1)
                Button38.Image = ImageList1.Images(0)
            ElseIf RadioButton2.Checked Then
                M(16) = Val("&H" & Mid(TextBox2.Text, 1, 2))
                M(17) = Val("&H" & Mid(TextBox2.Text, 3, 2))
                M(18) = Val("&H" & Mid(TextBox2.Text, 5, 2))
                ' Bit 2 (&H4) of M(7) marks the three-byte form. TextBox2 "0D0A1B" gives 13, 10, 27.
                M(7) = M(7) Or 4
                Button37.Image = ImageList1.Images(0)
                Button38.Image = ImageList1.Images(1)
            End If
            M(3) = IIf(CheckBox27.Checked, M(3) Or 2, M(3) And &HFD)
            ' The sense is inverted here: checking CheckBox26 clears bit 4 of M(30) and unchecking
            ' it sets the bit. CheckBox31 does the same for bit 3 below.
            M(30) = IIf(CheckBox26.Checked, M(30) And &HEF, M(30) Or &H10)
            M(11) = IIf(CheckBox25.Checked, M(11) Or 1, M(11) And &HFE)
            M(3) = IIf(CheckBox30.Checked, M(3) Or 8, M(3) And &HF7)
            M(6) = IIf(RadioButton9.Checked, M(6) Or 1, M(6) And &HFE)
            M(6) = IIf(CheckBox29.Checked, M(6) Or 2, M(6) And &HFD)
            M(30) = IIf(CheckBox28.Checked, M(30) Or 4, M(30) And &HFB)
            M(3) = IIf(CheckBox32.Checked, M(3) Or 4, M(3) And &HFB)
            M(30) = IIf(CheckBox31.Checked, M(30) And &HF7, M(30) Or &H8)
            M(3) = IIf(CheckBox34.Checked, M(3) Or &H10, M(3) And &HEF)
            M(30) = IIf(CheckBox33.Checked, M(30) Or 1, M(30) And &HFE)

            ' Bits 4–5 of M(29) hold the check-digit method. And &HCF clears both bits, then 00
            ' means MOD 10, 01 (&H10) means MOD 10-10, and 10 (&H20) means MOD 11-10, used when
            ' neither radio above is checked. For example, M(29) = &H35 with RadioButton12 gives
            ' &H05 Or &H10 = &H15.
            If RadioButton12.Checked Then 'MOD 10-10
                M(29) = (M(29) And &HCF) Or &H10
            ElseIf RadioButton11.Checked Then 'MOD 10
                M(29) = (M(29) And &HCF)
            Else
                M(29) = (M(29) And &HCF) Or &H20 'MOD 11-10
            End If

            ' Bits 6–7 of M(29) hold check-digit transmission. And &H3F clears them, then 00 means
            ' transmit, 01 truncate the first digit and 11 truncate both; the value 10 is never
            ' written here. For example, &H15 with the default branch gives &HD5.
            If RadioButton16.Checked Then 'Truncate 1st checkdigit
                M(29) = (M(29) And &H3F) Or &H40
            ElseIf RadioButton15.Checked Then 'Transmit checkdigit
                M(29) = (M(29) And &H3F)
            Else
                M(29) = (M(29) And &H3F) Or &HC0 'Truncate 1st & 2nd checkdigit
            End If

            M(2) = IIf(CheckBox36.Checked, M(2) Or 16, M(2) And &HEF)
            ' CheckBox35 sets or clears bits 6 and 7 of M(10) together.
            M(10) = IIf(CheckBox35.Checked, M(10) Or &HC0, M(10) And &H3F)

            ' Bits 0–1 of M(10) are cleared first so that adding 0–3 cannot carry into bit 2,
            ' which makes the addition act as Or. RadioButton20 leaves 0, and 3 is written when
            ' none of the three listed radios is checked.
            M(10) = M(10) And &HFC
            If RadioButton20.Checked Then
                M(10) = M(10)
            ElseIf RadioButton18.Checked Then
                M(10) = M(10) + 1
            ElseIf RadioButton17.Checked Then
                M(10) = M(10) + 2
            Else
                M(10) = M(10) + 3
            End If


            M(2) = IIf(CheckBox43.Checked, M(2) Or &H20, M(2) And &HDF)
            ' Bit 0 of M(3) is set when any of the four check boxes is checked, and cleared only
            ' when all four are unchecked.
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or 1, M(3) And &HFE)

            'EAN-13
            M(12) = IIf(CheckBox38.Checked, M(12) Or 4, M(12) And &HFB)
            ' These bits are inverted: checking CheckBox39 or CheckBox42 clears bit 0 or bit 1 of
            ' M(12). CheckBox40, CheckBox44, CheckBox49 and CheckBox53 below follow the same
            ' pattern.
            M(12) = IIf(CheckBox39.Checked, M(12) And &HFE, M(12) Or 1)
            M(12) = IIf(CheckBox42.Checked, M(12) And &HFD, M(12) Or 2)
            M(30) = IIf(CheckBox40.Checked, M(30) And &HFD, M(30) Or 2)
            'UPC-A
            M(2) = IIf(CheckBox48.Checked, M(2) Or &H20, M(2) And &HDF)
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or 1, M(3) And &HFE)
            M(12) = IIf(CheckBox45.Checked, M(12) Or &H20, M(12) And &HDF)
            M(12) = IIf(CheckBox44.Checked, M(12) And &HEF, M(12) Or &H10)
            M(12) = IIf(CheckBox47.Checked, M(12) Or 8, M(12) And &HF7)
            'EAN-8
            M(2) = IIf(CheckBox52.Checked, M(2) Or &H40, M(2) And &HBF)
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or 1, M(3) And &HFE)
            M(12) = IIf(CheckBox50.Checked, M(12) Or &H80, M(12) And &H7F)
            M(12) = IIf(CheckBox49.Checked, M(12) And &HBF, M(12) Or &H40)

            'EAN-8 to EAN-13 conversion
            If RadioButton21.Checked Then
                ' Bit 1 of M(11) is cleared either way. Only bit 3 of M(13) depends on the
                ' conversion choice.
                M(11) = M(11) And &HFD
                M(13) = M(13) And &HF7
            Else
                M(11) = M(11) And &HFD
                M(13) = M(13) Or &H8
            End If


            'UPC-E
            M(2) = IIf(CheckBox57.Checked, M(2) Or &H80, M(2) And &H7F)
            M(3) = IIf(CheckBox41.Checked Or CheckBox46.Checked Or CheckBox51.Checked Or CheckBox55.Checked, M(3) Or 1, M(3) And &HFE)
            M(13) = IIf(CheckBox54.Checked, M(13) Or 2, M(13) And &HFD)
            M(13) = IIf(CheckBox53.Checked, M(13) And &HFE, M(13) Or 1)
            M(13) = IIf(CheckBox56.Checked, M(13) Or 4, M(13) And &HFB)

            ' M(14) is replaced as a whole byte rather than bit by bit: &H66 when CheckBox58 is
            ' checked, otherwise 0.
            M(14) = IIf(CheckBox58.Checked, &H66, &H0)

            ' Each optional byte follows one pattern. When its check box is checked, the whole
            ' text box is parsed as hex into one M element, so "1B" gives 27; when unchecked, the
            ' element is zeroed. These text boxes are not length-checked here.
            If CheckBox88.Checked Then
                M(53) = Val("&H" & TextBox26.Text)
            Else
                M(53) = 0
            End If

            If CheckBox73.Checked Then
                M(67) = Val("&H" & TextBox9.Text)
            Else
                M(67) = 0
            End If


            If CheckBox70.Checked Then
                M(70) = Val("&H" & TextBox14.Text)
            Else
                M(70) = 0
            End If
            If CheckBox63.Checked Then
                M(76) = Val("&H" & TextBox17.Text)
            Else
                M(76) = 0
            End If
            If CheckBox66.Checked Then
                M(73) = Val("&H" & TextBox20.Text)
            Else
                M(73) = 0
            End If
            If CheckBox69.Checked Then
                M(75) = Val("&H" & TextBox23.Text)
            Else
                M(75) = 0
            End If
            If CheckBox72.Checked Then
                M(64) = Val("&H" & TextBox10.Text)
            Else
                M(64) = 0
            End If
            If CheckBox60.Checked Then
                M(66) = Val("&H" & TextBox13.Text)
            Else
                M(66) = 0
            End If
            If CheckBox65.Checked Then
                M(71) = Val("&H" & TextBox19.Text)
            Else
                M(71) = 0
            End If
            If CheckBox68.Checked Then
                M(69) = Val("&H" & TextBox22.Text)
            Else
                M(69) = 0
            End If
            If CheckBox71.Checked Then
                M(72) = Val("&H" & TextBox11.Text)
            Else
                M(72) = 0
            End If
            If CheckBox59.Checked Then
                M(74) = Val("&H" & TextBox12.Text)
            Else
                M(74) = 0
            End If
            If CheckBox61.Checked Then
                M(68) = Val("&H" & TextBox15.Text)
            Else
                M(68) = 0
            End If
            If CheckBox64.Checked Then
                M(65) = Val("&H" & TextBox18.Text)
            Else
                M(65) = 0
            End If

            If CheckBox67.Checked Then
                M(15) = Val("&H" & TextBox21.Text)
            Else
                M(15) = 0
            End If


            If CheckBox89.Checked Then
                M(54) = Val("&H" & TextBox27.Text)
            Else
                M(54) = 0
            End If
            If CheckBox90.Checked Then
                M(55) = Val("&H" & TextBox28.Text)
            Else
                M(55) = 0
            End If


            ' M(32) is rebuilt from zero, dropping its earlier bits. Adding distinct bit values
            ' equals Or, so CheckBox76 and CheckBox74 checked give 128 + 8 = 136. The next line
            ' then sets or clears bit 0.
            M(32) = IIf(CheckBox76.Checked, 128, 0) + IIf(CheckBox75.Checked, 4, 0) + IIf(CheckBox74.Checked, 8, 0)
            M(32) = IIf(CheckBox87.Checked, M(32) Or 1, M(32) And &HFE)
            M(2) = IIf(CheckBox80.Checked, M(2) Or 4, M(2) And &HFB)
            M(7) = IIf(CheckBox79.Checked, M(7) Or 16, M(7) And &HEF)
            M(7) = IIf(CheckBox78.Checked, M(7) Or 8, M(7) And &HF7)
            M(4) = IIf(CheckBox77.Checked, M(4) Or 4, M(4) And &HFB)

            ' The second barcode section uses the same rules as the first, with TextBox4 (four
            ' digits) and TextBox3 (six), subpage 14, bytes M(19)–M(21), and bit 5 (&H20) of M(7)
            ' for the three-byte form. It is reached only when the first section's lengths are
            ' valid.
            If TextBox4.TextLength <> 4 Then
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        MsgBox("條碼長度必須是 4 ！ ", MsgBoxStyle.Exclamation)
                    Case "Chinese (People's Republic of China)"
                        MsgBox("条形码长度必须是 4 ！ ", MsgBoxStyle.Exclamation)
                    Case Else
                        MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
                End Select
                tbcAPTemplate.SelectedIndex = 3
                BarcodeConfig.SelectedIndex = 14
                TextBox4.SelectionStart = 0
                TextBox4.SelectionLength = TextBox4.TextLength
                TextBox4.Focus()
            ElseIf TextBox3.TextLength <> 6 Then
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        MsgBox("自訂長度必須是 6 ！", MsgBoxStyle.Exclamation)
                    Case "Chinese (People's Republic of China)"
                        MsgBox("自定义长度必须是 6 ！", MsgBoxStyle.Exclamation)
                    Case Else
                        MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
                End Select
                tbcAPTemplate.SelectedIndex = 3
                BarcodeConfig.SelectedIndex = 14
                TextBox3.SelectionStart = 0
                TextBox3.SelectionLength = TextBox3.TextLength
                TextBox3.Focus()
            Else
                If RadioButton4.Checked Then
                    M(19) = Val("&H" & Mid(TextBox4.Text, 1, 2))
                    M(20) = Val("&H" & Mid(TextBox4.Text, 3, 2))
                    M(21) = 0
                    M(7) = M(7) And &HDF
                    Button40.Image = ImageList1.Images(1)
                    Button39.Image = ImageList1.Images(0)
                ElseIf RadioButton3.Checked Then
                    M(19) = Val("&H" & Mid(TextBox3.Text, 1, 2))
                    M(20) = Val("&H" & Mid(TextBox3.Text, 3, 2))
                    M(21) = Val("&H" & Mid(TextBox3.Text, 5, 2))
                    M(7) = M(7) Or &H20
                    Button40.Image = ImageList1.Images(0)
                    Button39.Image = ImageList1.Images(1)
                End If

                M(2) = IIf(CheckBox83.Checked, M(2) Or 8, M(2) And &HF7)
                M(7) = IIf(CheckBox82.Checked, M(7) Or &H80, M(7) And &H7F)
                M(7) = IIf(CheckBox81.Checked, M(7) Or 64, M(7) And &HBF)

                ' The third section uses TextBox6 and TextBox5, subpage 15, bytes M(22)–M(24) and
                ' bit 0 of M(8). From here on a bad length returns False explicitly.
                If TextBox6.TextLength <> 4 Then
                    Select Case My.Application.Culture.EnglishName
                        Case "Chinese (Taiwan)"
                            MsgBox("條碼長度必須是 4 ！ ", MsgBoxStyle.Exclamation)
                        Case "Chinese (People's Republic of China)"
                            MsgBox("條碼長度必須是 4 ！ ", MsgBoxStyle.Exclamation)
                        Case Else
                            MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
                    End Select
                    tbcAPTemplate.SelectedIndex = 3
                    BarcodeConfig.SelectedIndex = 15
                    TextBox6.SelectionStart = 0
                    TextBox6.SelectionLength = TextBox6.TextLength
                    TextBox6.Focus()
                    Return False
                ElseIf TextBox5.TextLength <> 6 Then
                    Select Case My.Application.Culture.EnglishName
                        Case "Chinese (Taiwan)"
                            MsgBox("自訂長度必須是 6 ！", MsgBoxStyle.Exclamation)
                        Case "Chinese (People's Republic of China)"
                            MsgBox("自定义长度必须是 6 ！", MsgBoxStyle.Exclamation)
                        Case Else
                            MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
                    End Select
                    tbcAPTemplate.SelectedIndex = 3
                    BarcodeConfig.SelectedIndex = 15
                    TextBox5.SelectionStart = 0
                    TextBox5.SelectionLength = TextBox5.TextLength
                    TextBox5.Focus()
                    Return False
                Else
                    If RadioButton6.Checked Then
                        M(22) = Val("&H" & Mid(TextBox6.Text, 1, 2))
                        M(23) = Val("&H" & Mid(TextBox6.Text, 3, 2))
                        M(24) = 0
                        M(8) = M(8) And &HFE
                        Button42.Image = ImageList1.Images(1)
                        Button41.Image = ImageList1.Images(0)
                    ElseIf RadioButton5.Checked Then
                        M(22) = Val("&H" & Mid(TextBox5.Text, 1, 2))
                        M(23) = Val("&H" & Mid(TextBox5.Text, 3, 2))
                        M(24) = Val("&H" & Mid(TextBox5.Text, 5, 2))
                        M(8) = M(8) Or 1
                        Button42.Image = ImageList1.Images(0)
                        Button41.Image = ImageList1.Images(1)
                    End If
                    M(3) = IIf(CheckBox86.Checked, M(3) Or &H20, M(3) And &HDF)
                    M(8) = IIf(CheckBox85.Checked, M(8) Or 4, M(8) And &HFB)
                    M(8) = IIf(CheckBox84.Checked, M(8) Or 2, M(8) And &HFD)

                    ' The fourth section uses TextBox8 and TextBox7, subpage 16, bytes M(25)–M(27)
                    ' and bit 3 of M(8).
                    If TextBox8.TextLength <> 4 Then
                        Select Case My.Application.Culture.EnglishName
                            Case "Chinese (Taiwan)"
                                MsgBox("條碼長度必須是 4 ！ ", MsgBoxStyle.Exclamation)
                            Case "Chinese (People's Republic of China)"
                                MsgBox("條碼長度必須是 4 ！ ", MsgBoxStyle.Exclamation)
                            Case Else
                                MsgBox("Barcode length must four characters. ", MsgBoxStyle.Exclamation)
                        End Select
                        tbcAPTemplate.SelectedIndex = 3
                        BarcodeConfig.SelectedIndex = 16
                        TextBox8.SelectionStart = 0
                        TextBox8.SelectionLength = TextBox8.TextLength
                        TextBox8.Focus()
                        Return False
                    ElseIf TextBox7.TextLength <> 6 Then
                        Select Case My.Application.Culture.EnglishName
                            Case "Chinese (Taiwan)"
                                MsgBox("自訂長度必須是 6 ！", MsgBoxStyle.Exclamation)
                            Case "Chinese (People's Republic of China)"
                                MsgBox("自定义长度必须是 6 ！", MsgBoxStyle.Exclamation)
                            Case Else
                                MsgBox("User define length must six characters. ", MsgBoxStyle.Exclamation)
                        End Select
                        tbcAPTemplate.SelectedIndex = 3
                        BarcodeConfig.SelectedIndex = 16
                        TextBox7.SelectionStart = 0
                        TextBox7.SelectionLength = TextBox7.TextLength
                        TextBox7.Focus()
                        Return False
                    Else
                        If RadioButton8.Checked Then
                            M(25) = Val("&H" & Mid(TextBox8.Text, 1, 2))
                            M(26) = Val("&H" & Mid(TextBox8.Text, 3, 2))
                            M(27) = 0
                            M(8) = M(8) And &HF7
                            Button61.Image = ImageList1.Images(1)
                            Button60.Image = ImageList1.Images(0)
                        ElseIf RadioButton7.Checked Then
                            M(25) = Val("&H" & Mid(TextBox7.Text, 1, 2))
                            M(26) = Val("&H" & Mid(TextBox7.Text, 3, 2))
                            M(27) = Val("&H" & Mid(TextBox7.Text, 5, 2))
                            M(8) = M(8) Or 8
                            Button61.Image = ImageList1.Images(0)
                            Button60.Image = ImageList1.Images(1)
                        End If
                        ' Reaching this point means every delimiter and barcode length check
                        ' passed. It is the only path that returns True.
                        M(112) = NumericUpDown1.Value
                        Return True
                    End If
                End If
            End If
        End If
    End Function
End Class
