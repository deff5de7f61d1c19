''' <summary>
''' Download > Kernel Version: reads the kernel version from the terminal and shows it. ProductKey
''' is this dialog reading the product key instead (Read).
''' </summary>
Public Class sfrmKernelVersion
    ''' <summary>
    ''' ctrlBCP is created once per dialog and is Protected so that ProductKey's Read can use it
    ''' too; bnOK_Click sets its PortName and BaudRate from the controls just before each Read call.
    ''' </summary>
    Protected ctrlBCP As New ControllerBCP8000.ControlBCP8000

    ''' <summary>
    ''' Only the two Chinese cultures get new captions here; any other culture keeps the designer's
    ''' English text.
    ''' </summary>
    Private Sub sfrmKernelVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lCurComPorts As Integer
        Dim lFound As Boolean = False

        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "傳輸速率:"
                Me.Label2.Text = "          請輸入密碼:"
                Me.Label3.Text = "系統版本:"
                Me.bnOK.Text = "讀取"
                Me.bnCancel.Text = "取消"
            Case "Chinese (People's Republic of China)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "传输速率:"
                Me.Label2.Text = "          请输入密码:"
                Me.Label3.Text = "系统版本:"
                Me.bnOK.Text = "读取"
                Me.bnCancel.Text = "取消"
        End Select

        ' The password box is prefilled from mPassword only when mPswdM is set.
        Me.tbPassword.Text = IIf(mPswdM, mPassword, "")
        Me.tbValue.Text = ""

        Me.cbbCOMPorts.Items.Clear()
        ' Lists every serial port and sets lFound when the saved MyCOMPort is one of them, which
        ' decides the preselection below.
        For lCurComPorts = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            Me.cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames(lCurComPorts))
            If My.Computer.Ports.SerialPortNames(lCurComPorts) = MyCOMPort Then
                lFound = True
            End If
        Next

        ' Selects the saved port if it is still listed, otherwise the first port. Setting Text
        ' raises SelectedIndexChanged, which writes the choice back to MyCOMPort.
        If My.Computer.Ports.SerialPortNames.Count > 0 Then
            ' IIf evaluates all of its arguments, so SerialPortNames(0) is read even when lFound
            ' is True; the Count > 0 guard keeps that index valid.
            Me.cbbCOMPorts.Text = IIf(lFound, _
                                      IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), _
                                      My.Computer.Ports.SerialPortNames(0))
        End If

        ' Shows the saved baud rate. When the user picks a different one,
        ' ComboBox1_SelectedIndexChanged writes it back to cBaudRate.
        Me.ComboBox1.Text = cBaudRate.ToString
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks that the port opens, then reads the value (Read) from the terminal and shows it.
    ''' </summary>
    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        Dim Value As String = ""
        Try
            ' Opening SerialPort1 only checks that the chosen port can be opened at all; nothing
            ' is sent through it.
            If SerialPort1.IsOpen Then SerialPort1.Close()
            With SerialPort1
                .PortName = Me.cbbCOMPorts.Text
                .BaudRate = cBaudRate
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
            End With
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
            ' Returns without calling Read, so tbValue keeps whatever text it had before.
            If SerialPort1.IsOpen Then SerialPort1.Close()
            Exit Sub
        End Try
        ' The probe port must be closed first, because ctrlBCP opens the same port name itself
        ' during Read.
        SerialPort1.Close()

        ctrlBCP.PortName = Me.cbbCOMPorts.Text
        ' Val returns 0 when the text does not start with a number, and that 0 is then used as the
        ' baud rate.
        ctrlBCP.BaudRate = Val(Me.ComboBox1.Text)
        ' On failure tbValue is left unchanged; on success it shows the string the terminal
        ' returned.
        If Read(Me.tbPassword.Text, Value) Then
            Me.tbValue.Text = Value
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

    ''' <summary>
    ''' Derived dialogs override this to fetch another value over the same link, as ProductKey does
    ''' for the product key. The password, port and result handling stay the same.
    ''' </summary>
    Protected Overridable Function Read(ByVal Password As String, ByRef Value As String) As Boolean
        Return ctrlBCP.ReadKernelVersion(Password, Value)
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Stores the chosen rate in the shared setting, which Load shows and bnOK_Click's port
        ' probe uses.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        ' Saves the chosen port so the next Load of any of these dialogs preselects it.
        MyCOMPort = Me.cbbCOMPorts.Text
    End Sub
End Class
