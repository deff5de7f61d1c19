''' <summary>
''' A dialog that views and edits the properties of one line (CurrentLine) of one form (CurrentForm)
''' in the shared dForm array. Load fills the controls from dForm, the checkbox handler shows or
''' hides the fixed-length inputs, button1 writes the values back and closes, and button2 closes
''' without saving. Both indexes must be set before the form is shown, since every handler reads
''' them.
''' </summary>
Public Class sfrmPropertiesC
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Me.Close()
    End Sub

    Private Sub sfrmPropertiesC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the two Chinese culture names get translated captions; any other culture keeps the
        ' designer captions and only gets the numbered labels.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Me.label1.Text = "表單 #" & (CurrentForm + 1).ToString
                Me.label2.Text = " 行 #" & (CurrentLine + 1).ToString
                Me.Text = "屬性"
                Me.GroupBox1.Text = "指定加總欄位"
                Me.GroupBox2.Text = "欄位資料"
                Me.cbFixdata.Text = "固定長度"
                Me.cbxAlign.Items(0) = "向左對齊(空白填補空缺)"
                Me.cbxAlign.Items(1) = "向右對齊(空白填補空缺)"
                Me.cbxAlign.Items(2) = "向左對齊(用0填補空缺)"
                Me.cbxAlign.Items(3) = "向右對齊(用0填補空缺)"
                Me.Label3.Text = "行 #"
                Me.button1.Text = "確定"
                Me.button2.Text = "取消"
            Case "Chinese (People's Republic of China)"
                Me.label1.Text = "窗体 #" & (CurrentForm + 1).ToString
                Me.label2.Text = " 行 #" & (CurrentLine + 1).ToString
                Me.Text = "属性"
                Me.GroupBox1.Text = "指定加总栏位"
                Me.GroupBox2.Text = "栏位数据"
                Me.cbFixdata.Text = "固定长度"
                Me.cbxAlign.Items(0) = "向左对齐(空白填补空缺)"
                Me.cbxAlign.Items(1) = "向右对齐(空白填补空缺)"
                Me.cbxAlign.Items(2) = "向左对齐(用0填补空缺)"
                Me.cbxAlign.Items(3) = "向右对齐(用0填补空缺)"
                Me.Label3.Text = "行 #"
                Me.button1.Text = "确定"
                Me.button2.Text = "取消"
            Case Else
                Me.label1.Text = "Form #" & (CurrentForm + 1).ToString
                Me.label2.Text = "Line #" & (CurrentLine + 1).ToString
        End Select


        ' Setting Checked may fire cbFixdata_CheckedChanged. The two lines after it run
        ' afterwards, so they overwrite whatever that handler did to the textbox and the combo.
        Me.cbFixdata.Checked = IIf(dForm(CurrentForm).FixDataLength(CurrentLine) = 0, False, True)
        ' A stored 0 is shown as "1" rather than "0".
        Me.ComboBox1.Text = IIf(dForm(CurrentForm).xProperity(2, CurrentLine) = 0, "1", dForm(CurrentForm).xProperity(2, CurrentLine).ToString)
        Me.tbFixDataLength.Text = dForm(CurrentForm).FixDataLength(CurrentLine).ToString()
        ' Align codes 1 to 4 map to combo indexes 0 to 3. A stored 0 gives -1, which leaves
        ' nothing selected.
        Me.cbxAlign.SelectedIndex = dForm(CurrentForm).Align(CurrentLine) - 1
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        If Me.cbFixdata.Checked = True Then
            ' Val reads the leading number and ignores the rest, so "12abc" stores 12 and
            ' non-numeric text stores 0.
            dForm(CurrentForm).FixDataLength(CurrentLine) = Val(Me.tbFixDataLength.Text)
            dForm(CurrentForm).Align(CurrentLine) = Me.cbxAlign.SelectedIndex + 1 'selected index starts from 0, should map to the align code 1-4
        Else
            'reset when fix data length is not checked
            dForm(CurrentForm).FixDataLength(CurrentLine) = 0
            dForm(CurrentForm).Align(CurrentLine) = 0
            Me.tbFixDataLength.Text = "0"
        End If
        ' This is saved whether or not fixed length is checked.
        dForm(CurrentForm).xProperity(2, CurrentLine) = Val(Me.ComboBox1.Text)
        Me.Close()
    End Sub

    Private Sub cbFixdata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFixdata.CheckedChanged
        If Me.cbFixdata.Checked = True Then
            Me.tbFixDataLength.Enabled = True
            Me.cbxAlign.Enabled = True
            Me.cbxAlign.Visible = True
            ' With nothing selected, SelectedItem is Nothing, and VB treats Nothing = "" as True,
            ' so the first alignment becomes the default.
            If Me.cbxAlign.SelectedItem = "" Then
                Me.cbxAlign.SelectedIndex = 0
            End If
        Else
            Me.tbFixDataLength.Enabled = False
            Me.cbxAlign.Enabled = False
            Me.cbxAlign.Visible = False
            Me.tbFixDataLength.Text = ""
            Me.cbxAlign.Text = ""
        End If
    End Sub
End Class
