''' <summary>
''' Dialog for viewing and editing the properties of one line on one form in the shared dForm data,
''' chosen by the global CurrentForm and CurrentLine indexes. On load it localizes the labels by
''' culture and copies the line's fixed-length flag, length, alignment and two xProperity/yProperity
''' values into the controls. OK writes the controls back into dForm and closes. Cancel closes
''' without writing anything.
''' </summary>
Public Class sfrmPropertiesB
    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        Me.Close()
    End Sub

    Private Sub sfrmPropertiesB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sLang As String

        ' Only these two exact culture English names get translated captions; any other culture
        ' keeps the designer text except the two counter labels.
        sLang = My.Application.Culture.EnglishName
        If sLang = "Chinese (Taiwan)" Then
            ' The indexes are zero-based but shown one-based, so a CurrentForm of 0 displays as
            ' "#1".
            Me.label1.Text = "表單 #" & (CurrentForm + 1).ToString
            Me.label2.Text = " 行 #" & (CurrentLine + 1).ToString
            Me.Text = "屬性"
            Me.GroupBox1.Text = "指定計算欄位"
            Me.GroupBox2.Text = "欄位資料"
            Me.cbFixdata.Text = "固定長度"
            Me.cbxAlign.Items(0) = "向左對齊(空白填補空缺)"
            Me.cbxAlign.Items(1) = "向右對齊(空白填補空缺)"
            Me.cbxAlign.Items(2) = "向左對齊(用0填補空缺)"
            Me.cbxAlign.Items(3) = "向右對齊(用0填補空缺)"
            Me.Label3.Text = "行 #"
            Me.Label4.Text = "行 #"
            Me.Label5.Text = "(被乘數)"
            Me.Label6.Text = "(乘數)"
            Me.button1.Text = "確定"
            Me.button2.Text = "取消"
        ElseIf sLang = "Chinese (People's Republic of China)" Then
            Me.label1.Text = "窗体 #" & (CurrentForm + 1).ToString
            Me.label2.Text = " 行 #" & (CurrentLine + 1).ToString
            Me.Text = "属性"
            Me.GroupBox1.Text = "指定计算栏位"
            Me.GroupBox2.Text = "字段数据"
            Me.cbFixdata.Text = "固定长度"
            Me.cbxAlign.Items(0) = "向左对齐(空白填补空缺)"
            Me.cbxAlign.Items(1) = "向右对齐(空白填补空缺)"
            Me.cbxAlign.Items(2) = "向左对齐(用0填补空缺)"
            Me.cbxAlign.Items(3) = "向右对齐(用0填补空缺)"
            Me.Label3.Text = "行 #"
            Me.Label4.Text = "行 #"
            Me.Label5.Text = "(被乘数)"
            Me.Label6.Text = "(乘数)"
            Me.button1.Text = "确定"
            Me.button2.Text = "取消"
        Else
            Me.label1.Text = "Form #" & (CurrentForm + 1).ToString
            Me.label2.Text = "Line #" & (CurrentLine + 1).ToString
        End If

        ' A stored length of zero means fixed length is off.
        Me.cbFixdata.Checked = IIf(dForm(CurrentForm).FixDataLength(CurrentLine) = 0, False, True)
        ' A stored zero is shown as "1", and so is the y value on the next line.
        Me.ComboBox1.Text = IIf(dForm(CurrentForm).xProperity(1, CurrentLine) = &H0, "1", dForm(CurrentForm).xProperity(1, CurrentLine).ToString)
        Me.ComboBox2.Text = IIf(dForm(CurrentForm).yProperity(1, CurrentLine) = &H0, "1", dForm(CurrentForm).yProperity(1, CurrentLine).ToString)
        Me.tbFixDataLength.Text = dForm(CurrentForm).FixDataLength(CurrentLine).ToString
        ' Align is stored as 1 to 4, with 0 meaning none; 0 gives index -1, which leaves nothing
        ' selected.
        Me.cbxAlign.SelectedIndex = dForm(CurrentForm).Align(CurrentLine) - 1
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        If Me.cbFixdata.Checked = True Then
            ' Val reads the leading number, so "12abc" stores 12 and non-numeric text stores 0.
            dForm(CurrentForm).FixDataLength(CurrentLine) = Val(Me.tbFixDataLength.Text)
            ' Maps combo index 0..3 to stored 1..4.
            dForm(CurrentForm).Align(CurrentLine) = cbxAlign.SelectedIndex + 1
        Else
            dForm(CurrentForm).FixDataLength(CurrentLine) = 0
            dForm(CurrentForm).Align(CurrentLine) = 0
            Me.tbFixDataLength.Text = "0"
        End If

        ' Empty text stores 0, which the next load shows as "1".
        dForm(CurrentForm).xProperity(1, CurrentLine) = Val(Me.ComboBox1.Text)
        dForm(CurrentForm).yProperity(1, CurrentLine) = Val(Me.ComboBox2.Text)
        Me.Close()
    End Sub

    Private Sub cbFixdata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFixdata.CheckedChanged
        If Me.cbFixdata.Checked Then
            Me.tbFixDataLength.Enabled = True
            Me.cbxAlign.Enabled = True
            Me.cbxAlign.Visible = True

            ' VB compares Nothing as equal to "", so having no selection defaults to the first
            ' alignment option.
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
