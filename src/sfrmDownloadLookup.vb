''' <summary>
''' Sends a lookup file chosen by the user through ctrlBCP over a serial port, with prompts and
''' messages in Traditional Chinese, Simplified Chinese or English according to the application
''' culture. On load, the form fills the port list and the baud box from the shared MyCOMPort and
''' cBaudRate values, and the two selection handlers write the user's choices back to them. Clicking
''' OK first test-opens the chosen port. It then passes the port, baud rate, password and file to
''' ctrlBCP.DownloadLookup and reports whether that call returned True.
''' </summary>
Public Class sfrmDownloadLookup

    Dim ctrlBCP As New ControllerBCP8000.ControlBCP8000

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click


        ' Opening the port once is a reachability check that runs before the file dialog appears;
        ' any exception, such as a missing or busy port, shows a localized message and ends the
        ' click.
        Try
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
            End If

            With SerialPort1
                .PortName = cbbCOMPorts.Text
                ' The test open uses the shared cBaudRate, which ComboBox1's selection handler
                ' sets from the box.
                .BaudRate = cBaudRate
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
            End With
            SerialPort1.Open()
        Catch e1 As Exception

            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("無法建立連線！   " & vbCrLf _
                         & "請檢查連接線路以及  " & vbCrLf _
                         & "確認 BCP-8000 是否正常開機與設定。", vbInformation, "Download Lookup")
                Case "Chinese (People's Republic of China)"
                    MsgBox("无法建立联机！   " & vbCrLf _
                         & "请检查连接线路以及  " & vbCrLf _
                         & "确认 BCP-8000 是否正常开机与设定。", vbInformation, "Download Lookup")
                Case Else
                    MsgBox("Communications failed to establish.   " & vbCrLf _
                         & "Check physical connections and  " & vbCrLf _
                         & "make sure BCP-8000 is powered up.", vbInformation, "Download Lookup")
            End Select
            ' The port may have opened before a later setting failed, so it is released before
            ' leaving.
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
            End If
            Exit Sub
        End Try

        ' The test port is closed so this form does not hold it while ctrlBCP is handed the same
        ' port name.
        SerialPort1.Close()
        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = Val(ComboBox1.Text)
        ' The dialog starts from the file name kept in My.Settings.mLookupFile, and only .txt
        ' files are listed.
        OpenFileDialog1.FileName = My.Settings.mLookupFile
        OpenFileDialog1.Filter = "(*.txt)|*.txt"

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        ' Stops an OK result that still carries an empty file name.
        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If

        ' The message depends only on the Boolean that DownloadLookup returns; cultures other than
        ' the two Chinese ones get English text.
        If ctrlBCP.DownloadLookup(tbPassword.Text, OpenFileDialog1.FileName) Then
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("傳送完畢！ ", MsgBoxStyle.OkOnly, "Download Lookup File")
                Case "Chinese (People's Republic of China)"
                    MsgBox("传送完毕！ ", MsgBoxStyle.OkOnly, "Download Lookup File")
                Case Else
                    MsgBox("Transmission Complete. ", MsgBoxStyle.OkOnly, "Download Lookup File")
            End Select
        Else
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("通訊錯誤！ ", MsgBoxStyle.OkOnly, "Download Lookup File")
                Case "Chinese (People's Republic of China)"
                    MsgBox("通讯错误！ ", MsgBoxStyle.OkOnly, "Download Lookup File")
                Case Else
                    MsgBox("Communication Error ", MsgBoxStyle.OkOnly, "Download Lookup File")
            End Select
        End If

    End Sub

    Private Sub sfrmDownloadLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim A As Integer
        Dim Found = False

        ' With no Case Else, other cultures keep the label and button text set in the designer.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Label1.Text = "COM 接口:"
                Label8.Text = "傳輸速率:"
                Label2.Text = "          請輸入密碼:"
                Label4.Text = "索引檔案:"
                Label3.Text = "請選擇""6.下載\索引文件""，然後點選""傳輸""鈕開始傳送。"
                bnOK.Text = "傳輸"
                bnCancel.Text = "取消"
            Case "Chinese (People's Republic of China)"
                Label1.Text = "COM 接口:"
                Label8.Text = "传输速率:"
                Label2.Text = "          请输入密码:"
                Label4.Text = "索引档案:"
                Label3.Text = "请选择""6.下载\索引文件""，然后点选""传输""钮开始传送。"
                bnOK.Text = "传输"
                bnCancel.Text = "取消"
        End Select
        ' The password box is filled in only when mPswdM is True.
        tbPassword.Text = IIf(mPswdM, mPassword, "")

        cbbCOMPorts.Items.Clear()
        ' Found records whether the remembered MyCOMPort is among the ports present.
        For A = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames(A))
            If My.Computer.Ports.SerialPortNames(A) = MyCOMPort Then
                Found = True
            End If
        Next A

        If My.Computer.Ports.SerialPortNames.Count > 0 Then
            ' A remembered port is reused only if it is present; otherwise the first port is
            ' chosen. With COM1 and COM3 present, MyCOMPort "COM3" selects COM3, while "COM5"
            ' selects COM1. With no ports, the box stays empty.
            cbbCOMPorts.Text = IIf(Found, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), My.Computer.Ports.SerialPortNames(0))
        End If
        ComboBox1.Text = cBaudRate.ToString
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Val turns text that is not a number into 0.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        MyCOMPort = cbbCOMPorts.Text
    End Sub
End Class
