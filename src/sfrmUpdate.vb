' Lets the user send a .pkb kernel file to a BCP-8000 over a chosen serial port and baud rate.
' Load localizes the labels, pre-fills the password and selects the saved port and rate. OK first
' test-opens the port with 8N1 settings and stops with a localized message if that fails. It then
' releases the port, asks for the file and hands port, rate, password and file to UpdateKernal.
' The two combo handlers write the choices back to MyCOMPort and cBaudRate, so they carry over to
' later uses.
Imports System.IO.Ports

Public Class sfrmUpdate
    Private ctrlBCP As New ControllerBCP8000.ControlBCP8000

    Private Sub sfrmUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lCurComPorts As Integer
        Dim lFound As Boolean = False

        ' Only Taiwan and PRC Chinese are matched; every other culture keeps the designer's
        ' English texts.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "傳輸速率:"
                Me.Label2.Text = "          請輸入密碼:"
                Label3.Text = "請選擇""6.傳送\系統更新""，然後點選""傳輸""鈕開始更新系統，傳輸期間請勿觸動BCP-8000上的任何鍵。"
                Me.bnOK.Text = "傳輸"
                Me.bnCancel.Text = "取消"
            Case "Chinese (People's Republic of China)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "传输速率:"
                Me.Label2.Text = "          请输入密码:"
                Label3.Text = "请选择""6.传送\系统更新""，然后点选""传输""钮开始更新系统，传输期间请勿触动BCP-8000上的任何键。"
                Me.bnOK.Text = "传输"
                Me.bnCancel.Text = "取消"
        End Select

        ' The stored password is pre-filled only when mPswdM is true; otherwise the box starts
        ' empty.
        Me.tbPassword.Text = IIf(mPswdM, mPassword, "")

        Me.cbbCOMPorts.Items.Clear()
        For lCurComPorts = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            Me.cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames(lCurComPorts))
            If My.Computer.Ports.SerialPortNames(lCurComPorts) = MyCOMPort Then
                lFound = True
            End If
        Next

        ' Selects the saved port if it is still listed, otherwise the first port. With no ports
        ' the box stays empty, and OK then fails when the empty PortName is set. Setting Text raises
        ' SelectedIndexChanged, which writes the choice back to MyCOMPort.
        If My.Computer.Ports.SerialPortNames.Count > 0 Then
            Me.cbbCOMPorts.Text = IIf(lFound, _
                                      IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), _
                                      My.Computer.Ports.SerialPortNames(0))
        End If

        Me.ComboBox1.Text = cBaudRate.ToString
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        Try

            ' A port cannot be reconfigured while it is open, so any earlier open handle is closed
            ' before PortName and the other settings are set.
            If SerialPort1.IsOpen Then SerialPort1.Close()

            With SerialPort1
                .PortName = Me.cbbCOMPorts.Text
                .BaudRate = cBaudRate
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
            End With

            ' Opening only proves the port exists and can be claimed; the handle is not kept.
            SerialPort1.Open()

        Catch ex As Exception
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("無法建立連線！   " & vbCrLf & "請檢查連接線路以及  " & vbCrLf & "確認 BCP-8000 是否正常開機與設定。", MsgBoxStyle.Information, "Download AP Template")
                Case "Chinese (People's Republic of China)"
                    MsgBox("无法建立联机！   " & vbCrLf & "请检查连接线路以及  " & vbCrLf & "确认 BCP-8000 是否正常开机与设定。", MsgBoxStyle.Information, "Download AP Template")
                Case Else
                    MsgBox("Communications failed to establish.   " & vbCrLf & "Check physical connections and  " & vbCrLf & "make sure BCP-8000 is powered up.", MsgBoxStyle.Information, "Download AP Template")
            End Select
            ' Closes the port if the exception came after Open succeeded, so a failed attempt
            ' leaves no port held.
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Exit Sub
        End Try
        ' Frees the port again before the file dialog, so it is not left open while the user picks
        ' a file.
        SerialPort1.Close()

        OpenFileDialog1.Filter = "BCP8000 Kernal(*.pkb)|*.pkb"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If

            ctrlBCP.PortName = Me.cbbCOMPorts.Text
            ' Val reads the leading number of the box text, so "115200" gives 115200 and
            ' non-numeric text gives 0.
            ctrlBCP.BaudRate = Val(ComboBox1.Text)

            ' Repaints the form after the file dialog closes, before UpdateKernal runs on this
            ' same thread.
            My.Application.DoEvents()
            Me.Refresh()
            ' UpdateKernal's Boolean decides the outcome: True shows OK and closes the form, False
            ' shows the localized failure message and leaves the form open for another try.
            If ctrlBCP.UpdateKernal(Me.tbPassword.Text, OpenFileDialog1.FileName) Then
                MsgBox("OK. ")
                Me.Close()
            Else
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        MsgBox("更新失敗！ ", MsgBoxStyle.Critical, "Open")
                    Case "Chinese (People's Republic of China)"
                        MsgBox("更新失败！ ", MsgBoxStyle.Critical, "Open")
                    Case Else
                        MsgBox("Update failure ! ", MsgBoxStyle.Critical, "Open")
                End Select
            End If
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Keeps cBaudRate in step with the selection, which is the rate the OK button's test open
        ' uses.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        ' Saves the choice in the shared MyCOMPort so the next load can select the same port.
        MyCOMPort = Me.cbbCOMPorts.Text
    End Sub

End Class
