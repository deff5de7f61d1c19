''' <summary>
''' Edits the per-line field settings stored in dForm for the entry picked by CurrentForm and
''' CurrentLine. Load sets captions for the current culture and copies the stored values into the
''' controls. OK validates the fixed length, writes every control back into dForm, and closes;
''' Cancel closes without writing anything. The CheckedChanged handlers enable or disable each
''' option's input. The TextChanged handlers cap lengths and watch for a trailing comma. Flags are
''' kept in dForm as integers, where 0 means off.
''' </summary>
Public Class sfrmProperties

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Close()
    End Sub

    Private Sub sfrmProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only these two culture names are matched exactly. Any other culture keeps the designer
        ' captions and only the two number labels are set; OK's messages use the same switch.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                label1.Text = "表單 #" & (CurrentForm + 1).ToString
                label2.Text = " 行 #" & (CurrentLine + 1).ToString
                Text = "屬性"
                groupBox1.Text = "欄位資料"
                groupBox2.Text = "條碼閱讀設定"

                cbFixdata.Text = "固定長度"
                ' Items are replaced by index, so the combo must already hold at least four items.
                ' Item i corresponds to the stored Align value i + 1.
                cbxAlign.Items.Item(0) = "向左對齊(空白填補空缺)"
                cbxAlign.Items.Item(1) = "向右對齊(空白填補空缺)"
                cbxAlign.Items.Item(2) = "向左對齊(用0填補空缺)"
                cbxAlign.Items.Item(3) = "向右對齊(用0填補空缺)"

                cbInitValue.Text = "設定初始值"
                cbAddPrefix.Text = "加入前置碼"
                cbAddSurfix.Text = "加入後置碼"
                cbReadPartialBarcode.Text = "擷取部分條碼"
                label3.Text = "開始位置"
                label4.Text = "最大長度"
                CheckBox1.Text = "檢驗前置碼"
                cbAutoEnter.Text = "自動換行"
                button1.Text = "確定"
                button2.Text = "取消"


            Case "Chinese (People's Republic of China)"
                label1.Text = "窗体 #" & (CurrentForm + 1).ToString
                label2.Text = " 行 #" & (CurrentLine + 1).ToString
                Text = "属性"
                groupBox1.Text = "字段数据"
                groupBox2.Text = "条形码阅读设定"

                cbFixdata.Text = "固定长度"
                cbxAlign.Items.Item(0) = "向左对齐(空白填补空缺)"
                cbxAlign.Items.Item(1) = "向右对齐(空白填补空缺)"
                cbxAlign.Items.Item(2) = "向左对齐(用0填补空缺)"
                cbxAlign.Items.Item(3) = "向右对齐(用0填补空缺)"

                cbInitValue.Text = "设定初始值"
                cbAddPrefix.Text = "加入前置码"
                cbAddSurfix.Text = "加入后置码"
                cbReadPartialBarcode.Text = "撷取部分条形码"
                label3.Text = "开始位置"
                label4.Text = "最大长度"
                CheckBox1.Text = "检验前置码"
                cbAutoEnter.Text = "自动换行"
                button1.Text = "确定"
                button2.Text = "取消"


            Case Else
                label1.Text = "Form #" & (CurrentForm + 1).ToString
                label2.Text = "Line #" & (CurrentLine + 1).ToString
        End Select

        ' Init value
        cbInitValue.Checked = IIf(0 = dForm(CurrentForm).InitValue(CurrentLine), False, True)
        tbInitialValue.Text = dForm(CurrentForm).InitialValue(CurrentLine)

        ' Prefix
        cbAddPrefix.Checked = IIf(0 = dForm(CurrentForm).AddPrefix(CurrentLine), False, True)
        tbPrefix.Text = dForm(CurrentForm).Prefix(CurrentLine)

        ' Suffix
        cbAddSurfix.Checked = IIf(0 = dForm(CurrentForm).AddSuffix(CurrentLine), False, True)
        tbSurfix.Text = dForm(CurrentForm).Suffix(CurrentLine)

        ' Read partial barcode
        cbReadPartialBarcode.Checked = IIf(0 = dForm(CurrentForm).ReadPartialBarcode(CurrentLine), False, True)
        ' Numbers are shown with ToString, and OK reads them back with Val.
        tbStartPos.Text = dForm(CurrentForm).BarcodeStartPosition(CurrentLine).ToString
        tbMaxLength.Text = dForm(CurrentForm).BarcodeMaxLength(CurrentLine).ToString

        ' Auto ENTER
        cbAutoEnter.Checked = IIf(1 = dForm(CurrentForm).AutoENTER(CurrentLine), True, False)

        tbFixDataLength.Text = dForm(CurrentForm).FixDataLength(CurrentLine).ToString
        ' Align is stored one-based, with 0 meaning no fixed length. A stored 0 gives
        ' SelectedIndex -1, which leaves nothing selected.
        cbxAlign.SelectedIndex = dForm(CurrentForm).Align(CurrentLine) - 1
        ' This is set after the length and align controls are filled. If checking it raises the
        ' handler, the already chosen alignment is kept rather than reset to the first item.
        cbFixdata.Checked = IIf(0 = dForm(CurrentForm).FixDataLength(CurrentLine), False, True)

        ' An empty lead code doubles as the unchecked state, so the text is copied only when it is
        ' non-empty.
        CheckBox1.Checked = IIf(dForm(CurrentForm).LeadCode(CurrentLine) = "", False, True)
        tbLead.Text = IIf(CheckBox1.Checked = True, dForm(CurrentForm).LeadCode(CurrentLine), "")

        ' Prefix and suffix stay enabled in both branches; only partial reading and auto ENTER
        ' depend on mFix.
        If mFix Then
            cbAddPrefix.Enabled = True
            cbAddSurfix.Enabled = True
            cbReadPartialBarcode.Enabled = False
            cbAutoEnter.Enabled = False
        Else
            cbAddPrefix.Enabled = True
            cbAddSurfix.Enabled = True
            cbReadPartialBarcode.Enabled = True
            cbAutoEnter.Enabled = True
        End If
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        ' Validation runs only for a fixed length. Each early Return leaves dForm untouched and
        ' the dialog open.
        If cbFixdata.Checked = True Then
            If tbFixDataLength.Text = "" Then
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        MsgBox("固定資料長度必須 > 0 ")

                    Case "Chinese (People's Republic of China)"
                        MsgBox("固定数据长度必须 > 0 ")


                    Case Else
                        MsgBox("Fix data length must > 0 ")

                End Select
                tbFixDataLength.Focus()
                Return
            End If

            ' Val returns 0 for text with no leading number, so such text is rejected here along
            ' with "0" and negative lengths.
            If Val(tbFixDataLength.Text) <= 0 Then
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        MsgBox("固定資料長度必須 > 0 ")

                    Case "Chinese (People's Republic of China)"
                        MsgBox("固定数据长度必须 > 0 ")


                    Case Else
                        MsgBox("Fix data length must > 0 ")

                End Select
                tbFixDataLength.Focus()
                Return

            End If
        End If
        ' Init value
        dForm(CurrentForm).InitValue(CurrentLine) = IIf(True = cbInitValue.Checked, 1, 0)
        dForm(CurrentForm).InitialValue(CurrentLine) = tbInitialValue.Text

        ' Prefix
        dForm(CurrentForm).AddPrefix(CurrentLine) = IIf(True = cbAddPrefix.Checked, 1, 0)
        dForm(CurrentForm).Prefix(CurrentLine) = tbPrefix.Text
        ' Len counts characters, while the TextChanged handlers limit Encoding.Default bytes. For
        ' example, two double-byte characters pass the 10-byte cap but store a length of 2.
        dForm(CurrentForm).PrefixLength(CurrentLine) = IIf(tbPrefix.Text = "", 0, Len(tbPrefix.Text))

        ' Suffix
        dForm(CurrentForm).AddSuffix(CurrentLine) = IIf(True = cbAddSurfix.Checked, 1, 0)
        dForm(CurrentForm).Suffix(CurrentLine) = tbSurfix.Text
        dForm(CurrentForm).SuffixLength(CurrentLine) = IIf(tbSurfix.Text = "", 0, Len(tbSurfix.Text))

        ' Read partial barcode
        dForm(CurrentForm).ReadPartialBarcode(CurrentLine) = IIf(True = cbReadPartialBarcode.Checked, 1, 0)
        ' Val reads only a leading number, so "12abc" stores 12 and non-numeric text stores 0.
        ' Apart from the MaxVal cap on max length, no range check is made.
        dForm(CurrentForm).BarcodeStartPosition(CurrentLine) = IIf(tbStartPos.Text = "", 0, Val(tbStartPos.Text))
        dForm(CurrentForm).BarcodeMaxLength(CurrentLine) = IIf(tbMaxLength.Text = "", 0, Val(tbMaxLength.Text))


        ' Auto ENTER
        dForm(CurrentForm).AutoENTER(CurrentLine) = IIf(True = cbAutoEnter.Checked, 1, 0)

        ' An unchecked lead check stores an empty string, which Load reads back as unchecked.
        dForm(CurrentForm).LeadCode(CurrentLine) = IIf(CheckBox1.Checked = True, tbLead.Text, "")

        ' An unchecked fixed length stores 0 for both length and align, matching the zero tests in
        ' Load.
        If (cbFixdata.Checked = True) Then
            dForm(CurrentForm).FixDataLength(CurrentLine) = Val(tbFixDataLength.Text)
            dForm(CurrentForm).Align(CurrentLine) = cbxAlign.SelectedIndex + 1
        Else
            dForm(CurrentForm).FixDataLength(CurrentLine) = 0
            dForm(CurrentForm).Align(CurrentLine) = 0
            tbFixDataLength.Text = "0"
        End If
        Close()
    End Sub

    ''' <summary>
    ''' The prefix, suffix, partial and lead handlers below all follow this pattern, so a stored
    ''' value stays visible but cannot be edited while its option is off.
    ''' </summary>
    Private Sub cbInitValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInitValue.CheckedChanged
        If cbInitValue.Checked = True Then
            tbInitialValue.Enabled = True
        Else
            tbInitialValue.Enabled = False
        End If
    End Sub

    Private Sub cbAddPrefix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddPrefix.CheckedChanged
        If cbAddPrefix.Checked = True Then
            tbPrefix.Enabled = True
        Else
            tbPrefix.Enabled = False
        End If
    End Sub

    Private Sub cbAddSurfix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddSurfix.CheckedChanged
        If cbAddSurfix.Checked = True Then
            tbSurfix.Enabled = True
        Else
            tbSurfix.Enabled = False
        End If
    End Sub

    Private Sub cbReadPartialBarcode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbReadPartialBarcode.CheckedChanged
        If cbReadPartialBarcode.Checked = True Then
            tbStartPos.Enabled = True
            tbMaxLength.Enabled = True
        Else
            tbStartPos.Enabled = False
            tbMaxLength.Enabled = False
        End If
    End Sub

    Private Sub tbMaxLength_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMaxLength.TextChanged
        ' Over-limit input is replaced by MaxVal. Assigning Text raises this handler once more,
        ' and the value then passes. For example, if MaxVal were 20, typing 25 leaves 20.
        If Val(tbMaxLength.Text) > MaxVal Then tbMaxLength.Text = MaxVal.ToString
    End Sub

    Private Sub cbFixdata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFixdata.CheckedChanged
        If cbFixdata.Checked = True Then
            tbFixDataLength.Enabled = True
            cbxAlign.Enabled = True
            cbxAlign.Visible = True
            ' With no selection, SelectedItem is Nothing, which compares equal to an empty string
            ' here. The first alignment is then picked, so OK stores Align 1 rather than 0.
            If cbxAlign.SelectedItem = "" Then cbxAlign.SelectedIndex = 0
        Else
            tbFixDataLength.Enabled = False
            cbxAlign.Enabled = False
            cbxAlign.Visible = False
            ' Unchecking discards the length. Checking again requires a new entry, since OK
            ' rejects an empty length.
            tbFixDataLength.Text = ""
            cbxAlign.Text = ""
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            tbLead.Enabled = True
        Else
            ' Clearing the text here means a later OK with the box unchecked stores no lead code
            ' anyway.
            tbLead.Text = ""
            tbLead.Enabled = False
        End If
    End Sub

    Private Sub tbPrefix_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPrefix.TextChanged
        ' Length is used as a Boolean, so the Substring below runs only on non-empty text and
        ' never gets index -1.
        If tbPrefix.Text.Length() Then
            ' A comma as the last character sets mR to Chr(&HB).
            If tbPrefix.Text.Substring(tbPrefix.Text.Length() - 1, 1) = "," Then
                mR = Chr(&HB)
            End If
        End If
        ' The cap is 10 bytes in Encoding.Default, not 10 characters. An edit over the cap
        ' restores the last accepted text kept in Tag and moves the caret to the end.
        If System.Text.Encoding.Default.GetBytes(tbPrefix.Text).Length > 10 Then
            tbPrefix.Text = tbPrefix.Tag
            tbPrefix.SelectionStart = tbPrefix.Text.Length
        Else
            tbPrefix.Tag = tbPrefix.Text
        End If

    End Sub

    Private Sub tbSurfix_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSurfix.TextChanged
        If tbSurfix.Text.Length() Then
            If tbSurfix.Text.Substring(tbSurfix.Text.Length() - 1, 1) = "," Then
                mR = Chr(&HB)
            End If
        End If
        ' Same 10-byte cap and Tag rollback as the prefix box.
        If System.Text.Encoding.Default.GetBytes(tbSurfix.Text).Length > 10 Then
            tbSurfix.Text = tbSurfix.Tag
            tbSurfix.SelectionStart = tbSurfix.Text.Length
        Else
            tbSurfix.Tag = tbSurfix.Text
        End If
    End Sub

    Private Sub tbInitialValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInitialValue.TextChanged
        ' Only the trailing-comma check applies here; the initial value has no length cap.
        If tbInitialValue.Text.Length() Then
            If tbInitialValue.Text.Substring(tbInitialValue.Text.Length() - 1, 1) = "," Then
                mR = Chr(&HB)
            End If
        End If
    End Sub
End Class
