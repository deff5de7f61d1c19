' Receives data from the controller over a serial port and writes it to a file the user names,
' with the interface text chosen by culture. On load, the form fills in the port list, baud rate,
' password and file name from shared values and settings. The two combo handlers write the user's
' choices back to those shared values. Pressing OK opens and closes SerialPort1 as a connection
' check, checks the file name and asks before overwriting. It then calls ReceiveData, writes the
' returned bytes, stores the name in settings and offers to open the file in Notepad.
Option Explicit On
Imports ControllerBCP8000

Public Class sfrmBrowse

    ''' <summary>
    ''' Used only by bnOK_Click, which sets its PortName and BaudRate just before each ReceiveData
    ''' call.
    ''' </summary>
    Private ctrlBCP As New ControlBCP8000

    Public MyData As String

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()

    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        Dim mRes As MsgBoxResult

        Dim bData() As Byte


        ' The port is opened only to prove the chosen COM port opens as 8-N-1 at cBaudRate. It is
        ' closed again right after the Try block, before the controller is used.
        Try
            ' Closing first lets Open apply the new settings if the port was left open.
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
            End If
            With SerialPort1
                .PortName = cbbCOMPorts.Text
                .BaudRate = cBaudRate
                .Parity = System.IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = System.IO.Ports.StopBits.One
            End With
            SerialPort1.Open()

        Catch ex As Exception
            ' Messages are picked by the culture's English name, and any culture other than the
            ' two Chinese ones gets English.
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("無法建立連線！   " & vbCrLf & _
                     "請檢查連接線路以及  " & vbCrLf & _
                     "確認 BCP-8000 是否正常開機與設定。", MsgBoxStyle.Information, "Download AP Template")

                Case "Chinese (People's Republic of China)"
                    MsgBox("无法建立联机！   " & vbCrLf & _
                     "请检查连接线路以及  " & vbCrLf & _
                     "确认 BCP-8000 是否正常开机与设定。", MsgBoxStyle.Information, "Download AP Template")

                Case Else

                    MsgBox("Communications failed to establish.   " & vbCrLf & _
                  "Check physical connections and  " & vbCrLf & _
                  "make sure BCP-8000 is powered up.", MsgBoxStyle.Information, "Download AP Template")

            End Select

            ' Open can fail after partial setup, so the port is closed if open, and the handler
            ' stops without receiving.
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
            End If
            Exit Sub
        End Try
        SerialPort1.Close()

        ' An empty name stops here. A name with no dot gets .txt, so 'scan' becomes 'scan.txt',
        ' but 'dir.v1\scan' gets no extension because any dot counts.
        If TextBox2.Text = "" Then

            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("請輸入檔案路徑及名稱. ", MsgBoxStyle.Information)

                Case "Chinese (People's Republic of China)"
                    MsgBox("请输入档案路径及名称. ", MsgBoxStyle.Information)

                Case Else
                    MsgBox("Please enter file path and name.", MsgBoxStyle.Information)

            End Select
            Exit Sub
        Else
            If TextBox2.Text.Contains(".") = False Then
                TextBox2.Text = TextBox2.Text & ".txt"
            End If
            mFileName = TextBox2.Text

        End If

        ' The baud comes from ComboBox1 through Val, so '9600 bps' gives 9600 and non-numeric text
        ' gives 0.
        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = CInt(Val(ComboBox1.Text))
        ' An existing file is overwritten only after a Yes answer. No returns focus to the name
        ' box with its text selected for retyping.
        If My.Computer.FileSystem.FileExists(mFileName) Then
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    mRes = MsgBox("檔案 '\" & (mFileName & "' 已存在！你要覆蓋它嗎？ "), MsgBoxStyle.YesNo)

                Case "Chinese (People's Republic of China)"
                    mRes = MsgBox("档案 '\" & (mFileName & "' 已存在！你要覆盖它吗？ "), MsgBoxStyle.YesNo)

                Case Else
                    mRes = MsgBox("File '\" & (mFileName & "' exist. Do you want to overwrite it ? "), MsgBoxStyle.YesNo)

            End Select
            If mRes = MsgBoxResult.Yes Then


                ' When ReceiveData returns False, nothing is saved and no message appears. On
                ' success the name goes to settings and the bytes replace the file's contents,
                ' since append is False.
                If ctrlBCP.ReceiveData(tbPassword.Text, bData) Then
                    My.Settings.mFileName = TextBox2.Text
                    My.Settings.Save()
                    My.Computer.FileSystem.WriteAllBytes(mFileName, bData, False)


                    Select Case My.Application.Culture.EnglishName
                        Case "Chinese (Taiwan)"
                            mRes = MsgBox("查看資料？ ", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                        Case "Chinese (People's Republic of China)"
                            mRes = MsgBox("查看资料？ ", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                        Case Else
                            mRes = MsgBox("View data ? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    End Select

                    If mRes = MsgBoxResult.Yes Then
                        Dim gFileDisplay As New Process
                        With gFileDisplay
                            .StartInfo.FileName = "notepad.exe"
                            .StartInfo.Arguments = TextBox2.Text

                            .Start()
                        End With
                    Else
                        MsgBox("OK. ")
                    End If
                End If
            Else
                TextBox2.Focus()
                TextBox2.Select(0, Len(TextBox2.Text))
            End If

        Else
            ' With no existing file, the same receive, save and view steps run without the
            ' overwrite prompt.
            If ctrlBCP.ReceiveData(tbPassword.Text, bData) Then
                My.Settings.mFileName = TextBox2.Text
                My.Settings.Save()
                My.Computer.FileSystem.WriteAllBytes(mFileName, bData, False)
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        mRes = MsgBox("查看資料？ ", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    Case "Chinese (People's Republic of China)"
                        mRes = MsgBox("查看资料？ ", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                    Case Else
                        mRes = MsgBox("View data ? ", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

                End Select
                If mRes = MsgBoxResult.Yes Then
                    Dim gFileDisplay As New Process
                    With gFileDisplay
                        .StartInfo.FileName = "notepad.exe"
                        .StartInfo.Arguments = TextBox2.Text
                        .Start()
                    End With
                Else
                    MsgBox("OK. ")
                End If
            End If
        End If
    End Sub

    Private Sub sfrmBrowse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim mExist As Boolean = False
        Dim i As Integer

        ' Labels are translated only for the two Chinese cultures; other cultures keep the
        ' designer text.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Label1.Text = "COM接口:"
                Label8.Text = "  傳輸速率:"
                Label2.Text = "          請輸入密碼:"
                Label4.Text = "儲存接收的資料於："
                Label6.Text = "檔案名稱:"
                Label3.Text = "請選擇""2.上傳資料""，然後點選""開始接收""鈕開始傳送。"
                bnOK.Text = "開始接收"
                bnCancel.Text = "取  消"
            Case "Chinese (People's Republic of China)"
                Label1.Text = "COM接口:"
                Label8.Text = "  传输速率:"
                Label2.Text = "          请输入密码:"
                Label4.Text = "储存接收的数据于："
                Label6.Text = "文件名:"
                Label3.Text = "请选择""2.上传数据""，然后点选""开始接收""钮开始传送。"
                bnOK.Text = "开始接收"
                bnCancel.Text = "取  消"
        End Select
        ' The password box is prefilled from mPassword only when mPswdM is True.
        tbPassword.Text = IIf(mPswdM = True, mPassword, "")

        ' Lists every port name and notes whether MyCOMPort is among them.
        cbbCOMPorts.Items.Clear()
        For i = 0 To (My.Computer.Ports.SerialPortNames.Count - 1)
            cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames(i))
            If My.Computer.Ports.SerialPortNames(i) = MyCOMPort Then
                mExist = True
            End If
        Next
        ' Selects MyCOMPort when it is listed and non-empty, else the first port. With ports COM1
        ' and COM3, 'COM3' picks COM3 and 'COM5' picks COM1. With no ports, nothing is selected.
        If My.Computer.Ports.SerialPortNames.Count > 0 Then cbbCOMPorts.Text = IIf(mExist = True, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), My.Computer.Ports.SerialPortNames(0))
        ComboBox1.Text = cBaudRate.ToString


        TextBox2.Text = My.Settings.mFileName


    End Sub

    ''' <summary>
    ''' Selecting the whole password on entry lets typing replace it.
    ''' </summary>
    Private Sub tbPassword_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbPassword.Enter
        tbPassword.SelectionStart = 0
        tbPassword.SelectionLength = Len(tbPassword.Text)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Writes the chosen baud back to cBaudRate, which the connection check in bnOK_Click uses.
        cBaudRate = CInt(Val(ComboBox1.Text))
    End Sub


    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        ' Stores the port choice in MyCOMPort, which sfrmBrowse_Load matches against when it fills
        ' the list.
        MyCOMPort = cbbCOMPorts.Text

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog starts at the current name, and its FileName is copied back whichever button
        ' closes it. After Cancel, that is normally the starting name.
        SaveFileDialog1.FileName = TextBox2.Text
        SaveFileDialog1.Filter = "(*.txt)|*.txt"
        SaveFileDialog1.ShowDialog()
        TextBox2.Text = SaveFileDialog1.FileName
    End Sub


End Class
