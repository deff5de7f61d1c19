''' <summary>
''' Edits the settings of one line of one form, held in the dForm(CurrentForm) arrays at index
''' CurrentLine, so both values must be set before the dialog loads. Load copies the stored values
''' into the controls and translates the captions for two Chinese cultures. button1 validates the
''' fixed length and the increment, then writes every value back and closes; button2 closes without
''' writing. Each prefix and suffix is either literal text of up to 10 bytes or a one-character
''' date-stamp code. The check-box and radio handlers keep only the relevant input visible.
''' </summary>
Public Class sfrmPropertiesA
    Private Sub sfrmPropertiesA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LocalLanguage As String
        ' The culture's English name is compared exactly, so only these two Chinese cultures get
        ' translated captions. Any other culture keeps the designer texts and only gets the
        ' numbered labels.
        LocalLanguage = My.Application.Culture.EnglishName
        If LocalLanguage = "Chinese (Taiwan)" Then
            ' Form and line indexes are zero-based, so CurrentForm 0 is shown as "#1".
            label1.Text = "表單 #" & (CurrentForm + 1).ToString
            label2.Text = " 行 #" & (CurrentLine + 1).ToString
            Me.Text = "屬性"
            Me.groupBox1.Text = "欄位資料"
            Me.GroupBox2.Text = "增量方式"
            Me.lbFixdata.Text = "固定長度"
            Me.Label4.Text = "每次增量："
            ' Items are replaced by position, so the alignment list must already hold at least
            ' four entries, in the order that Align values 1 to 4 refer to.
            Me.cbxAlign.Items(0) = "向左對齊(空白填補空缺)"
            Me.cbxAlign.Items(1) = "向右對齊(空白填補空缺)"
            Me.cbxAlign.Items(2) = "向左對齊(用0填補空缺)"
            Me.cbxAlign.Items(3) = "向右對齊(用0填補空缺)"
            Me.cbInitValue.Text = "設定初始值"
            Me.cbAddPrefix.Text = ""
            Me.cbAddSurfix.Text = ""
            Me.GroupBox3.Text = "加入前置碼"
            Me.GroupBox4.Text = "加入後置碼"
            Me.RadioButton1.Text = "逐筆"
            Me.RadioButton2.Text = "整批"
            Me.rbAddPrefixT.Text = "文數字:"
            Me.rbAddPrefixD.Text = "日期戳記:"
            Me.rbAddSuffixT.Text = "文數字:"
            Me.rbAddSuffixD.Text = "日期戳記:"
            Me.button1.Text = "確定"
            Me.button2.Text = "取消"
        ElseIf LocalLanguage = "Chinese (People's Republic of China)" Then
            label1.Text = "窗体 #" & (CurrentForm + 1).ToString
            label2.Text = " 行 #" & (CurrentLine + 1).ToString
            Me.Text = "属性"
            Me.groupBox1.Text = "字段数据"
            Me.GroupBox2.Text = "增量方式"
            Me.lbFixdata.Text = "固定长度"
            Me.Label4.Text = "每次增量："
            Me.cbxAlign.Items(0) = "向左对齐(空白填补空缺)"
            Me.cbxAlign.Items(1) = "向右对齐(空白填补空缺)"
            Me.cbxAlign.Items(2) = "向左对齐(用0填补空缺)"
            Me.cbxAlign.Items(3) = "向右对齐(用0填补空缺)"
            Me.cbInitValue.Text = "设定初始值"
            Me.cbAddPrefix.Text = ""
            Me.cbAddSurfix.Text = ""
            Me.GroupBox3.Text = "加入前置码"
            Me.GroupBox4.Text = "加入后置码"
            Me.RadioButton1.Text = "逐笔"
            Me.RadioButton2.Text = "整批"
            Me.rbAddPrefixT.Text = "文数字:"
            Me.rbAddPrefixD.Text = "日期戳记:"
            Me.rbAddSuffixT.Text = "文数字:"
            Me.rbAddSuffixD.Text = "日期戳记:"
            Me.button1.Text = "确定"
            Me.button2.Text = "取消"
        Else
            label1.Text = "Form #" & (CurrentForm + 1).ToString
            label2.Text = "Line #" & (CurrentLine + 1).ToString
        End If


        ' Any nonzero stored flag counts as checked; saving writes back only 1 or 0.
        Me.cbInitValue.Checked = IIf(dForm(CurrentForm).InitValue(CurrentLine) <> 0, True, False)
        Me.tbInitialValue.Text = dForm(CurrentForm).InitialValue(CurrentLine)
        Me.cbAddPrefix.Checked = IIf(dForm(CurrentForm).AddPrefix(CurrentLine) = 0, False, True)
        If Me.cbAddPrefix.Checked = True Then
            ' A stored prefix is read three ways: empty means text mode with a blank box; a first
            ' character with a code below 10 is a date-stamp marker; anything else is literal
            ' text.
            If dForm(CurrentForm).Prefix(CurrentLine) = "" Then
                rbAddPrefixT.Checked = True
                tbPrefix.Text = ""
            ElseIf AscW(dForm(CurrentForm).Prefix(CurrentLine).Substring(0, 1)) < 10 Then
                rbAddPrefixD.Checked = True
                ' The marker's code is one more than the date-stamp list index, matching how
                ' button1 saves it; Chr(3), for example, selects index 2.
                cbDateStampP.SelectedIndex = Asc(dForm(CurrentForm).Prefix(CurrentLine).Substring(0, 1)) - 1
            Else
                tbPrefix.Text = dForm(CurrentForm).Prefix(CurrentLine)
                rbAddPrefixT.Checked = True
            End If
        Else
            ' CheckedChanged fires only when the value changes, so an already-unchecked box would
            ' not hide these controls. They are hidden and reset here so that checking the box
            ' later shows text mode with an empty box.
            cbDateStampP.SelectedIndex = 0
            rbAddPrefixT.Checked = True
            tbPrefix.Text = ""
            tbPrefix.Visible = False
            cbDateStampP.Visible = False
        End If



        Me.cbAddSurfix.Checked = IIf(dForm(CurrentForm).AddSuffix(CurrentLine) = 0, False, True)
        If Me.cbAddSurfix.Checked = True Then
            ' Suffix decoding mirrors the prefix: empty means text mode, a first character code
            ' below 10 is a date-stamp marker, and anything else is literal text.
            If dForm(CurrentForm).Suffix(CurrentLine) = "" Then
                Me.tbSurfix.Text = ""
                rbAddSuffixT.Checked = True
            ElseIf AscW(dForm(CurrentForm).Suffix(CurrentLine).Substring(0, 1)) < 10 Then
                rbAddSuffixD.Checked = True
                cbDateStampS.SelectedIndex = Asc(dForm(CurrentForm).Suffix(CurrentLine).Substring(0, 1)) - 1
            Else
                tbSurfix.Text = dForm(CurrentForm).Suffix(CurrentLine)
                rbAddSuffixT.Checked = True
            End If
        Else
            cbDateStampS.SelectedIndex = 0
            rbAddSuffixT.Checked = True
            tbSurfix.Text = ""
            tbSurfix.Visible = False
            cbDateStampS.Visible = False
        End If

        Me.tbFixDataLength.Text = dForm(CurrentForm).FixDataLength(CurrentLine).ToString
        ' Align is stored one-based, and 0 is also mapped to the first entry.
        Me.cbxAlign.SelectedIndex = IIf(dForm(CurrentForm).Align(CurrentLine) = 0, 0, dForm(CurrentForm).Align(CurrentLine) - 1)

        ' The increment is stored as a high byte in xProperity and a low byte in yProperity, then
        ' rejoined as a 16-bit value.
        TextBox1.Text = dForm(CurrentForm).xProperity(0, CurrentLine) * 256 + dForm(CurrentForm).yProperity(0, CurrentLine)
        Dim n As Integer
        n = Val(TextBox1.Text)
        ' Values above 32768 are read as two's complement negatives; bytes 255 and 254 give 65534,
        ' which becomes -(65536 - 65534) = -2.
        If n > 32768 Then
            n = (65536 - n) * -1
            TextBox1.Text = n.ToString
        End If
        ' A zero flag selects RadioButton2, and any other value selects RadioButton1; saving
        ' writes 1 only for RadioButton1.
        If dForm(CurrentForm).zProperity(0, CurrentLine) = 0 Then
            RadioButton2.Checked = True
        Else
            RadioButton1.Checked = True
        End If
        ' When nothing is selected, SelectedItem is Nothing, which VB treats as equal to an empty
        ' string, so the fourth alignment entry becomes the fallback.
        If cbxAlign.SelectedItem = "" Then
            cbxAlign.SelectedIndex = 3
        End If
        If mFix Then
            cbAddPrefix.Enabled = True
            cbAddSurfix.Enabled = True
        Else
            cbAddPrefix.Enabled = True
            cbAddSurfix.Enabled = True
        End If

    End Sub

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        ' Closing here leaves dForm untouched, since values are written only in button1's final
        ' branch.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The checks run in order, and only the first failure shows a message and focuses its box. The
    ''' dialog stays open and nothing is stored until all checks pass.
    ''' </summary>
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click


        ' A blank length is rejected here, and a negative one next. Zero passes, since the
        ' length is stored for every line and 0 means none.
        If tbFixDataLength.Text = "" Then
            Dim LocalLanguage As String
            LocalLanguage = My.Application.Culture.EnglishName
            If LocalLanguage = "Chinese (Taiwan)" Then
                MsgBox("固定資料長度必須 > 0 ")
            ElseIf LocalLanguage = "Chinese (People's Republic of China)" Then
                MsgBox("固定数据长度必须 > 0 ")
            Else
                MsgBox("Fix data length must > 0 ")
            End If

            tbFixDataLength.Focus()
        ElseIf Val(tbFixDataLength.Text) < 0 Or Val(tbFixDataLength.Text) > 32767 Then
            Dim LocalLanguage As String
            LocalLanguage = My.Application.Culture.EnglishName
            If LocalLanguage = "Chinese (Taiwan)" Then
                MsgBox("固定資料長度必須 > 0 ")
            ElseIf LocalLanguage = "Chinese (People's Republic of China)" Then
                MsgBox("固定数据长度必须 > 0 ")
            Else
                MsgBox("Fix data length must > 0 ")
            End If

            tbFixDataLength.Focus()
        ElseIf TextBox1.Text = "" Then
            Dim LocalLanguage As String
            LocalLanguage = My.Application.Culture.EnglishName
            If LocalLanguage = "Chinese (Taiwan)" Then
                MsgBox("每次增量必須介於+32768及-32768之間 ")
            ElseIf LocalLanguage = "Chinese (People's Republic of China)" Then
                MsgBox("每次增量必须介于+32768及-32768之间 ")
            Else
                MsgBox("Increment must between +32768 and -32768 ")
            End If

            TextBox1.Focus()
        ElseIf Math.Abs(Val(TextBox1.Text)) > 32767 Then
            Dim LocalLanguage As String
            LocalLanguage = My.Application.Culture.EnglishName
            If LocalLanguage = "Chinese (Taiwan)" Then
                MsgBox("每次增量必須介於+32768及-32768之間 ")
            ElseIf LocalLanguage = "Chinese (People's Republic of China)" Then
                MsgBox("每次增量必须介于+32768及-32768之间 ")
            Else
                MsgBox("Increment must between +32768 and -32768 ")
            End If

            TextBox1.Focus()
        Else
            dForm(CurrentForm).InitValue(CurrentLine) = IIf(cbInitValue.Checked, 1, 0)
            dForm(CurrentForm).InitialValue(CurrentLine) = tbInitialValue.Text
            dForm(CurrentForm).AddPrefix(CurrentLine) = IIf(cbAddPrefix.Checked, 1, 0)
            ' Turning the prefix off clears both the text and its length, so no stale prefix stays
            ' stored for the line.
            If dForm(CurrentForm).AddPrefix(CurrentLine) = 0 Then
                dForm(CurrentForm).Prefix(CurrentLine) = ""
                dForm(CurrentForm).PrefixLength(CurrentLine) = 0
            Else
                ' Date mode stores a single character whose code is the list index plus one; Load
                ' reverses this by subtracting one.
                dForm(CurrentForm).Prefix(CurrentLine) = IIf(rbAddPrefixT.Checked, tbPrefix.Text, Chr(cbDateStampP.SelectedIndex + 1))
                ' Inside this branch the check box is on, so the outer test always holds. The
                ' length is the character count of the text, 0 for an empty box, or 1 for a date
                ' marker.
                dForm(CurrentForm).PrefixLength(CurrentLine) = IIf(cbAddPrefix.Checked, IIf(rbAddPrefixT.Checked, Len(tbPrefix.Text), 1), 0)
            End If
            dForm(CurrentForm).AddSuffix(CurrentLine) = IIf(cbAddSurfix.Checked, 1, 0)
            If dForm(CurrentForm).AddSuffix(CurrentLine) = 0 Then
                dForm(CurrentForm).Suffix(CurrentLine) = ""
                dForm(CurrentForm).SuffixLength(CurrentLine) = 0
            Else
                ' The suffix follows the same encoding as the prefix: literal text, or a
                ' one-character date marker equal to the list index plus one.
                dForm(CurrentForm).Suffix(CurrentLine) = IIf(rbAddSuffixT.Checked, tbSurfix.Text, Chr(cbDateStampS.SelectedIndex + 1))
                dForm(CurrentForm).SuffixLength(CurrentLine) = IIf(cbAddSurfix.Checked, IIf(rbAddSuffixT.Checked, Len(tbSurfix.Text), 1), 0)
            End If


            dForm(CurrentForm).FixDataLength(CurrentLine) = Val(tbFixDataLength.Text)
            dForm(CurrentForm).Align(CurrentLine) = cbxAlign.SelectedIndex + 1
            ' Masking with 65280 (2^16 - 2^8) and dividing by 256 takes the high byte, and masking
            ' with 255 takes the low byte. For -2 this gives 255 and 254, which Load rebuilds as
            ' -2.
            dForm(CurrentForm).xProperity(0, CurrentLine) = ((Val(TextBox1.Text) And 2 ^ 16 - 2 ^ 8) / 256)
            dForm(CurrentForm).yProperity(0, CurrentLine) = Val(TextBox1.Text) And 2 ^ 8 - 1
            ' This flag is 1 for RadioButton1 and 0 otherwise, matching the zProperity test in
            ' Load.
            dForm(CurrentForm).zProperity(0, CurrentLine) = IIf(RadioButton1.Checked, 1, 0)

            Me.Close()

        End If
    End Sub

    Private Sub cbInitValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInitValue.CheckedChanged
        If cbInitValue.Checked Then
            ' The initial-value box is editable only while its check box is on, but its text is
            ' saved either way.
            tbInitialValue.Enabled = True
        Else
            tbInitialValue.Enabled = False
        End If
    End Sub

    Private Sub cbAddPrefix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddPrefix.CheckedChanged
        ' Text box and date list are shown according to the current mode radio, so checking the
        ' prefix box again brings back the last chosen mode.
        If cbAddPrefix.Checked Then
            rbAddPrefixT.Visible = True
            rbAddPrefixD.Visible = True
            If rbAddPrefixT.Checked Then
                tbPrefix.Visible = True
                cbDateStampP.Visible = False
            Else
                tbPrefix.Visible = False
                cbDateStampP.Visible = True
            End If
        Else

            rbAddPrefixT.Visible = False
            rbAddPrefixD.Visible = False
            tbPrefix.Visible = False
            cbDateStampP.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' This mirrors the prefix handler: the mode radios are shown only while a suffix is enabled,
    ''' and one of the two inputs follows the selected mode.
    ''' </summary>
    Private Sub cbAddSurfix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddSurfix.CheckedChanged
        If cbAddSurfix.Checked Then
            rbAddSuffixT.Visible = True
            rbAddSuffixD.Visible = True

            If rbAddSuffixT.Checked Then
                tbSurfix.Visible = True
                cbDateStampS.Visible = False
            Else
                tbSurfix.Visible = False
                cbDateStampS.Visible = True
            End If

        Else
            rbAddSuffixT.Visible = False
            rbAddSuffixD.Visible = False
            tbSurfix.Visible = False
            cbDateStampS.Visible = False
        End If


    End Sub


    Private Sub tbPrefix_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPrefix.TextChanged
        If tbPrefix.Text.Length <> 0 Then
            ' A trailing comma sets mR; nothing here clears it when the comma is removed.
            If tbPrefix.Text.Substring(tbPrefix.Text.Length - 1, 1) = "," Then
                mR = Chr(11)
            End If
        End If
        ' The limit counts bytes in the system default encoding, not characters, so a double-byte
        ' code page fits only five CJK characters. Tag holds the last accepted text; an overflow
        ' restores it and moves the caret to the end.
        If System.Text.Encoding.Default.GetBytes(tbPrefix.Text).Length > 10 Then
            tbPrefix.Text = tbPrefix.Tag
            tbPrefix.SelectionStart = tbPrefix.Text.Length
        Else
            ' The assignment above raises TextChanged again, and because the restored text fits,
            ' this branch stores it back into Tag unchanged.
            tbPrefix.Tag = tbPrefix.Text

        End If
    End Sub


    Private Sub tbSurfix_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSurfix.TextChanged
        If tbSurfix.Text.Length <> 0 Then
            If tbSurfix.Text.Substring(tbSurfix.Text.Length - 1, 1) = "," Then
                mR = Chr(11)
            End If
        End If
        ' The suffix gets the same 10-byte limit, with Tag holding the last accepted text to
        ' restore on overflow.
        If System.Text.Encoding.Default.GetBytes(tbSurfix.Text).Length > 10 Then
            tbSurfix.Text = tbSurfix.Tag
            tbSurfix.SelectionStart = tbSurfix.Text.Length
        Else
            tbSurfix.Tag = tbSurfix.Text
        End If
    End Sub

    Private Sub rbAddPrefixT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAddPrefixT.CheckedChanged
        ' The text box and date list are never shown together; the date handler below sets the
        ' same pair the opposite way.
        If rbAddPrefixT.Checked Then
            tbPrefix.Visible = True
            cbDateStampP.Visible = False
        Else
            tbPrefix.Visible = False
            cbDateStampP.Visible = True
        End If
    End Sub

    Private Sub rbAddSuffixT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAddSuffixT.CheckedChanged
        ' This keeps the suffix text box and date list exclusive, like the prefix pair.
        If rbAddSuffixT.Checked Then
            tbSurfix.Visible = True
            cbDateStampS.Visible = False
        Else
            tbSurfix.Visible = False
            cbDateStampS.Visible = True
        End If
    End Sub

    Private Sub rbAddPrefixD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAddPrefixD.CheckedChanged
        ' Both radios of a pair raise CheckedChanged when the selection moves, so this handler and
        ' the text-mode one leave the same final visibility.
        If rbAddPrefixD.Checked Then
            tbPrefix.Visible = False
            cbDateStampP.Visible = True
        Else
            tbPrefix.Visible = True
            cbDateStampP.Visible = False
        End If

    End Sub

    Private Sub rbAddSuffixD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAddSuffixD.CheckedChanged
        ' This mirrors rbAddSuffixT: date mode shows the list and hides the text box.
        If rbAddSuffixD.Checked Then
            tbSurfix.Visible = False
            cbDateStampS.Visible = True
        Else
            tbSurfix.Visible = True
            cbDateStampS.Visible = False
        End If

    End Sub


End Class
