''' <summary>
''' Changes a device's password over a serial link. The form lists the machine's serial ports and
''' takes the current, new and confirming passwords. On OK it passes the port, baud rate and both
''' passwords to the controller's ChangePassword. Shared variables carry state across forms:
''' MyCOMPort and cBaudRate preselect the port and speed and are rewritten whenever the user picks
''' others, while mPassword and mPswdM decide whether the current-password box is prefilled. After a
''' successful change, the trimmed new password and the remember flag are saved to application
''' settings.
''' </summary>
Public Class sfrmPassword
    ''' <summary>
    ''' Port and baud rate are assigned just before each ChangePassword call, so the combo box
    ''' values at the moment OK is pressed are the ones used.
    ''' </summary>
    Private ctrlBCP As New ControllerBCP8000.ControlBCP8000

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub
    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        ' Leading and trailing spaces are ignored here, so "abc " confirms "abc".
        If Trim(tbConfirmPassword.Text) <> Trim(tbNewPassword.Text) Then
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("請再確認你的密碼！ ")
                Case "Chinese (People's Republic of China)"
                    MsgBox("请再确认你的密码！ ")
                Case Else
                    MsgBox("Please reconfirm your password ! ")
            End Select
            Me.tbNewPassword.Select()
            Me.tbNewPassword.SelectionStart = 0
            Me.tbNewPassword.SelectionLength = Len(Me.tbNewPassword.Text)
            Exit Sub
        End If
        ctrlBCP.PortName = Me.cbbCOMPorts.Text
        ' Val reads the leading number, so "9600" gives 9600, and empty or non-numeric text gives
        ' 0.
        ctrlBCP.BaudRate = Val(Me.ComboBox1.Text)
        If ctrlBCP.ChangePassword(Me.tbPassword.Text, Me.tbNewPassword.Text) = True Then
            mPassword = Trim(Me.tbNewPassword.Text)
            mPswdM = Me.ckbPswdM.Checked
            ' The new password is saved only when the box is checked; on load it is filled in
            ' only when mPswdM is true.
            My.Settings.mPassword = IIf(mPswdM, mPassword, "")
            My.Settings.mPswdM = mPswdM
            My.Settings.Save()
            Me.Close()
            MsgBox("OK. ")
        Else
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("失敗！ ")
                Case "Chinese (People's Republic of China)"
                    MsgBox("失败！ ")
                Case Else
                    MsgBox("Failed! ")
            End Select
        End If
    End Sub

    Private Sub sfrmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        Dim bFound As Boolean = False
        ' Other cultures keep the designer's English captions.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "傳輸速率:"
                Me.Label2.Text = "目前密碼:"
                Me.Label3.Text = "新 密 碼:"
                Me.Label4.Text = "確認密碼:"
                Me.ckbPswdM.Text = "記憶密碼"
                Me.Label5.Text = "請選擇""6.下載\參數設定""，然後點選""傳輸""鈕開始傳送。"
                Me.bnOK.Text = "傳輸"
                Me.bnCancel.Text = "取消"
            Case "Chinese (People's Republic of China)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "传输速率:"
                Me.Label2.Text = "目前密码:"
                Me.Label3.Text = "新 密 码:"
                Me.Label4.Text = "确认密码:"
                Me.ckbPswdM.Text = "记忆密码"
                Me.Label5.Text = "请选择""6.下载\参数设定""，然后点选""传输""钮开始传送。"
                Me.bnOK.Text = "传输"
                Me.bnCancel.Text = "取消"
        End Select
        ' The current password is prefilled only when remembering is on.
        Me.tbPassword.Text = IIf(mPswdM, mPassword, "")
        Me.tbNewPassword.Text = ""
        Me.tbConfirmPassword.Text = ""
        Me.cbbCOMPorts.Items.Clear()
        For i = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            Me.cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames.Item(i))
            If My.Computer.Ports.SerialPortNames.Item(i) = MyCOMPort Then bFound = True
        Next
        Me.ckbPswdM.Checked = mPswdM
        If My.Computer.Ports.SerialPortNames.Count > 0 Then
            ' With ports COM1 and COM3, a remembered "COM3" is chosen, while a remembered "COM5"
            ' that is no longer present falls back to COM1.
            Me.cbbCOMPorts.Text = IIf(bFound, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames.Item(0), MyCOMPort), My.Computer.Ports.SerialPortNames.Item(0))
        End If
        Me.ComboBox1.Text = cBaudRate.ToString
    End Sub

    Private Sub tbPassword_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles tbPassword.Enter
        Me.tbPassword.SelectionStart = 0
        Me.tbPassword.SelectionLength = Len(Me.tbPassword.Text)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The choice is stored at once, so it persists even if the form is cancelled.
        cBaudRate = Val(Me.ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub
End Class
