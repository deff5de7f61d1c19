' A dialog for the settings of one field line, the entry at index CurrentLine in the record
' dForm(CurrentForm). Load copies that entry into the controls. It then sets which controls are
' enabled from mFix and the initial-value checkbox. The CheckedChanged handlers keep that enabling
' in step as boxes are toggled. OK validates the fixed length, writes every setting back and
' closes, while Cancel closes without writing. CurrentForm, CurrentLine, dForm and mFix are read
' on Load, so they must point at the right record before the dialog is shown.
Imports ControllerBCP8000

Public Class sfrmLookup

    ''' <summary>
    ''' Length is validated only when fixed length is checked: an empty or non-positive value shows
    ''' a message in the UI language, refocuses the box and returns before anything is written to
    ''' dForm.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If cbFixdata.Checked Then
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
                Exit Sub
            ElseIf Val(tbFixDataLength.Text) <= 0 Then
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        MsgBox("固定資料長度必須 > 0 ")
                    Case "Chinese (People's Republic of China)"
                        MsgBox("固定数据长度必须 > 0 ")
                    Case Else
                        MsgBox("Fix data length must > 0 ")
                End Select
                tbFixDataLength.Focus()
                Exit Sub
            End If
        End If
        'save directly 
        dForm(CurrentForm).InitValue(CurrentLine) = IIf(cbInitValue.Checked, 1, 0)
        ' These fields are not shown in this dialog and are always reset on save: numbers to 0,
        ' the strings InitialValue and LeadCode to empty.
        dForm(CurrentForm).InitialValue(CurrentLine) = ""
        dForm(CurrentForm).AddPrefix(CurrentLine) = IIf(cbAddPrefix.Checked, 1, 0)
        dForm(CurrentForm).Prefix(CurrentLine) = tbPrefix.Text
        ' The length is the character count of the prefix text, e.g. "AB" stores 2. Text and
        ' length are stored even when the prefix checkbox is off.
        dForm(CurrentForm).PrefixLength(CurrentLine) = IIf(tbPrefix.Text = "", 0, Len(tbPrefix.Text))
        dForm(CurrentForm).AddSuffix(CurrentLine) = IIf(cbAddSurfix.Checked, 1, 0)
        dForm(CurrentForm).Suffix(CurrentLine) = tbSurfix.Text
        dForm(CurrentForm).SuffixLength(CurrentLine) = IIf(tbSurfix.Text = "", 0, Len(tbSurfix.Text))
        dForm(CurrentForm).ReadPartialBarcode(CurrentLine) = 0
        dForm(CurrentForm).BarcodeStartPosition(CurrentLine) = 0
        dForm(CurrentForm).BarcodeMaxLength(CurrentLine) = 0
        dForm(CurrentForm).AutoENTER(CurrentLine) = 0
        dForm(CurrentForm).LeadCode(CurrentLine) = ""
        ' With fixed length off, length and alignment are both stored as 0, which is how Load
        ' later recognises the option as unset.
        If cbFixdata.Checked Then
            dForm(CurrentForm).FixDataLength(CurrentLine) = Val(tbFixDataLength.Text)
            ' Alignment is stored one-based, so the first list entry saves as 1 and 0 is left to
            ' mean none; Load subtracts one to reverse this.
            dForm(CurrentForm).Align(CurrentLine) = cbxAlign.SelectedIndex + 1
        Else
            dForm(CurrentForm).FixDataLength(CurrentLine) = 0
            dForm(CurrentForm).Align(CurrentLine) = 0
            tbFixDataLength.Text = "0"
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written to dForm here, so edits made in the dialog are discarded.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub cbFixdata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFixdata.CheckedChanged
        If cbFixdata.Checked Then
            tbFixDataLength.Enabled = True
            cbxAlign.Enabled = True
            cbxAlign.Visible = True
            ' An empty selection is given the first alignment entry, so an enabled fixed length
            ' always saves an alignment of at least 1.
            If cbxAlign.SelectedItem = "" Then
                cbxAlign.SelectedIndex = 0
            End If
        Else
            tbFixDataLength.Enabled = False
            cbxAlign.Enabled = False
            cbxAlign.Visible = False
            ' Clearing the length here is also what makes the box read empty after Load unchecks
            ' the option.
            tbFixDataLength.Text = ""
            cbxAlign.Text = ""
        End If

    End Sub

    Private Sub sfrmLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                ' Form and line numbers are shown one-based, e.g. CurrentForm 0 and CurrentLine 2
                ' display as "#1" and "#3".
                label1.Text = "表單 #" & (CurrentForm + 1).ToString
                label2.Text = " 行 #" & (CurrentLine + 1).ToString
                Me.Text = "屬性"
                groupBox1.Text = "欄位資料"
                cbFixdata.Text = "固定長度"
                cbInitValue.Text = "設定初始值"
                cbAddPrefix.Text = "加入前置碼"
                cbAddSurfix.Text = "加入後置碼"
                OK_Button.Text = "確定"
                Cancel_Button.Text = "取消"
            Case "Chinese (People's Republic of China)"
                label1.Text = "窗体 #" & (CurrentForm + 1).ToString
                label2.Text = " 行 #" & (CurrentLine + 1).ToString
                Me.Text = "属性"
                groupBox1.Text = "字段数据"
                cbFixdata.Text = "固定长度"
                cbInitValue.Text = "设定初始值"
                cbAddPrefix.Text = "加入前置码"
                cbAddSurfix.Text = "加入后置码"
                OK_Button.Text = "确定"
                Cancel_Button.Text = "取消"
            Case Else
                label1.Text = "Form #" & (CurrentForm + 1).ToString
                label2.Text = "Line #" & (CurrentLine + 1).ToString
        End Select
        cbInitValue.Checked = IIf(dForm(CurrentForm).InitValue(CurrentLine) = 0, False, True)
        cbAddPrefix.Checked = IIf(dForm(CurrentForm).AddPrefix(CurrentLine) = 0, False, True)
        tbPrefix.Text = dForm(CurrentForm).Prefix(CurrentLine)
        cbAddSurfix.Checked = IIf(dForm(CurrentForm).AddSuffix(CurrentLine) = 0, False, True)
        tbSurfix.Text = dForm(CurrentForm).Suffix(CurrentLine)
        tbFixDataLength.Text = dForm(CurrentForm).FixDataLength(CurrentLine).ToString
        ' A stored alignment of 0 gives index -1, which leaves the list with no selection.
        cbxAlign.SelectedIndex = dForm(CurrentForm).Align(CurrentLine) - 1
        ' This is set after the length text because checking it fires cbFixdata_CheckedChanged,
        ' which enables the length and alignment controls and may default the alignment.
        cbFixdata.Checked = IIf(dForm(CurrentForm).FixDataLength(CurrentLine) = 0, False, True)
        ' The block below runs after this one, so for the prefix and suffix checkboxes its
        ' settings take effect over these.
        If mFix Then
            cbAddPrefix.Enabled = False
            cbAddSurfix.Enabled = False
        Else
            cbAddPrefix.Enabled = True
            cbAddSurfix.Enabled = True
        End If
        ' This runs last so that it overrides any enabling done by the CheckedChanged events fired
        ' above. It repeats cbInitValue_CheckedChanged because setting Checked at the top raises
        ' that event only when the value actually changes.
        If cbInitValue.Checked Then
            cbFixdata.Enabled = True
            tbFixDataLength.Enabled = True
            cbxAlign.Enabled = True
            cbAddPrefix.Enabled = True
            tbPrefix.Enabled = True
            cbAddSurfix.Enabled = True
            tbSurfix.Enabled = True
        Else
            cbFixdata.Enabled = False
            tbFixDataLength.Enabled = False
            cbxAlign.Enabled = False
            cbAddPrefix.Enabled = False
            tbPrefix.Enabled = False
            cbAddSurfix.Enabled = False
            tbSurfix.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Only the text box is toggled; its text is still saved on OK whether or not the box is
    ''' checked.
    ''' </summary>
    Private Sub cbAddPrefix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddPrefix.CheckedChanged
        If cbAddPrefix.Checked Then
            tbPrefix.Enabled = True
        Else
            tbPrefix.Enabled = False
        End If
    End Sub

    Private Sub cbAddSurfix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAddSurfix.CheckedChanged
        If cbAddSurfix.Checked Then
            tbSurfix.Enabled = True
        Else
            tbSurfix.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The initial-value checkbox gates every other edit control, matching the block at the end of
    ''' Load. Enabling it turns on the prefix and suffix text boxes even when their own checkboxes
    ''' are off.
    ''' </summary>
    Private Sub cbInitValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInitValue.CheckedChanged
        If cbInitValue.Checked Then
            cbFixdata.Enabled = True
            tbFixDataLength.Enabled = True
            cbxAlign.Enabled = True
            cbAddPrefix.Enabled = True
            tbPrefix.Enabled = True
            cbAddSurfix.Enabled = True
            tbSurfix.Enabled = True
        Else
            cbFixdata.Enabled = False
            tbFixDataLength.Enabled = False
            cbxAlign.Enabled = False
            cbAddPrefix.Enabled = False
            tbPrefix.Enabled = False
            cbAddSurfix.Enabled = False
            tbSurfix.Enabled = False
        End If
    End Sub
End Class
