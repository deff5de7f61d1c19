''' <summary>
''' Settings form for a BCP-8000 device. It edits buzzer pitch, LCD backlight time, auto power-off,
''' record deletion, prompt display time and light time, and it either sends them with the current
''' clock to the device or saves and loads them as a .dts text file. Button2 and Button3 pack the
''' same 26-character hex string into SD: seven BCD clock bytes (second, minute, hour, day of week
''' carrying the delete flag, day, month, two-digit year), then three one-byte settings, a two-byte
''' big-endian prompt time and a one-byte light time. Button1 parses that layout back at fixed
''' offsets. The slider handlers mirror each TrackBar into a text box or label, and the encoders
''' read those texts rather than the sliders.
''' </summary>
Public Class sfrmSettings

    ''' <summary>
    ''' Each call to this controller is preceded by copying the port from the combo, and for device
    ''' calls the baud rate too.
    ''' </summary>
    Dim ctrlBCP As New ControllerBCP8000.ControlBCP8000()
    ''' <summary>
    ''' Each handler that reads SD first fills it itself, either by building it from the controls or
    ''' by reading it from a file.
    ''' </summary>
    Dim SD As String
    Dim mselect As Integer = 0
    Private Sub sfrmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim bFound As Boolean = False

        ' Only the Taiwan and PRC Chinese cultures relabel controls; any other culture keeps the
        ' designer text.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Label1.Text = "COM 接口:"
                Label8.Text = "傳輸速率:"
                Label3.Text = "密碼:"
                Label7.Text = "請選擇" & Chr(34) & "6.下載\參數設定" & Chr(34) & "，然後點選" & Chr(34) & "傳輸設定" & Chr(34) & "鈕開始傳送。"

                Button1.Text = "讀設定檔"
                Button2.Text = "儲存設定"
                Button3.Text = "傳輸設定"
                Button4.Text = "離  開"

                tpBuzzerPitch.Text = "按鍵音調"
                Label2.Text = "按鍵音調高低:"
                bnOK.Text = "測  試"

                tpLCDBacklight.Text = "LCD背光"
                Label5.Text = "LCD點亮時間:(秒)"
                CheckBox1.Text = "恆亮"

                tpAutoPowerOff.Text = "自動關機時間"
                Label6.Text = "秒:"
                CheckBox2.Text = "不動作"

                tpSetRTC.Text = "日期時間"

                tpDeletion.Text = "刪  除"
                CheckBox3.Text = "當資料接收完後自動清除BCP-8000中的資料記錄"

                TabPage2.Text = "提  示"
                Label10.Text = "提示資料筆數的顯示時間:(1/1000秒)"
                CheckBox4.Text = "不提示"

                Label12.Text = "燈亮時間:(秒)"
                CheckBox5.Text = "恆亮"
            Case "Chinese (People's Republic of China)"
                Label1.Text = "COM 接口:"
                Label8.Text = "传输速率:"
                Label3.Text = "密码:"
                Label7.Text = "请选择" & Chr(34) & "6.下载\参数设定" & Chr(34) & "，然后点选" & Chr(34) & "传输设定" & Chr(34) & "钮开始传送。"

                Button1.Text = "读配置文件"
                Button2.Text = "储存设定"
                Button3.Text = "传输设定"
                Button4.Text = "离  开"

                tpBuzzerPitch.Text = "按键音调"
                Label2.Text = "按键音调高低:"
                bnOK.Text = "测  试"

                tpLCDBacklight.Text = "LCD背光"
                Label5.Text = "LCD点亮时间:(秒)"
                CheckBox1.Text = "恒亮"

                tpAutoPowerOff.Text = "自动关机时间"
                Label6.Text = "秒:"
                CheckBox2.Text = "不动作"

                tpSetRTC.Text = "日期时间"

                tpDeletion.Text = "删  除"
                CheckBox3.Text = "当数据接收完后自动清除BCP-8000中的数据记录"

                TabPage2.Text = "提  示"
                Label10.Text = "提示数据笔数的显示时间:(1/1000秒)"
                CheckBox4.Text = "不提示"

                Label12.Text = "灯亮时间:(秒)"
                CheckBox5.Text = "恒亮"

        End Select


        ' The stored password is prefilled only when mPswdM is True; otherwise the box starts
        ' empty.
        tbPassword.Text = IIf(mPswdM = True, mPassword, "")
        cbbCOMPorts.Items.Clear()

        ' Lists every serial port and notes whether the previously used MyCOMPort is among them.
        For i = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames(i))
            If My.Computer.Ports.SerialPortNames(i) = MyCOMPort Then
                bFound = True
            End If
        Next
        ' Selects MyCOMPort if it is present, otherwise the first port. With no ports the combo
        ' stays empty. The empty-MyCOMPort test can only matter if some port name is itself empty,
        ' because bFound needs an exact match.
        If My.Computer.Ports.SerialPortNames.Count > 0 Then cbbCOMPorts.Text = IIf(bFound = True, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), My.Computer.Ports.SerialPortNames(0))
        ComboBox1.Text = cBaudRate.ToString
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens SerialPort1 as a probe, so that an unusable port is reported before any settings are
    ''' built. The port is closed again before ctrlBCP is used.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim SS As Integer
        Dim TB(9) As Byte
        Dim dtmNow As DateTime
        dtmNow = DateTime.Now
        Try
            ' An open SerialPort does not accept a new PortName, so it is closed before the
            ' settings are reapplied.
            If SerialPort1.IsOpen = True Then
                SerialPort1.Close()
            End If


            With SerialPort1
                .PortName = cbbCOMPorts.Text
                .BaudRate = cBaudRate
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
            End With
            SerialPort1.Open()

        Catch ex As Exception
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("無法建立連線！   " & vbCrLf & "請檢查連接線路以及  " & vbCrLf & "確認 BCP-8000 是否正常開機與設定。", vbInformation, "Download AP Template")
                Case "Chinese (People's Republic of China)"
                    MsgBox("无法建立联机！   " & vbCrLf & "请检查连接线路以及  " & vbCrLf & "确认 BCP-8000 是否正常开机与设定。", vbInformation, "Download AP Template")
                Case Else
                    MsgBox("Communications failed to establish.   " & vbCrLf & "Check physical connections and  " & vbCrLf & "make sure BCP-8000 is powered up.", vbInformation, "Download AP Template")
            End Select
            If SerialPort1.IsOpen = True Then
                SerialPort1.Close()
            End If

            ' Nothing is sent after a failed open.
            Exit Sub
        End Try
        SerialPort1.Close()

        ' Each clock field is packed as BCD, with the tens digit in the high nibble and the units
        ' in the low nibble. Minute 47 gives 4*16+7 = 71 = &H47, which prints as hex "47". Only
        ' the last two digits of the year are kept.
        SS = dtmNow.Year - 2000
        TB(6) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Month
        TB(5) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Day
        TB(4) = Int(SS / 10) * 16 + SS Mod 10

        ' DayOfWeek runs from 0 (Sunday) to 6, so its BCD equals its value and bit 7 stays free
        ' for the delete flag.
        SS = dtmNow.DayOfWeek
        TB(3) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Hour
        TB(2) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Minute
        TB(1) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Second
        TB(0) = Int(SS / 10) * 16 + SS Mod 10

        ' Bit 7 (128) of the day-of-week byte carries the auto-delete option; Button1 reads it
        ' back as a byte above 127.
        If CheckBox3.Checked = True Then
            TB(3) = TB(3) Or 128
        End If

        ctrlBCP.PortName = cbbCOMPorts.Text
        ' The device call takes its baud rate from the combo text, while the probe used cBaudRate,
        ' which the combo's SelectedIndexChanged handler updates.
        ctrlBCP.BaudRate = Val(ComboBox1.Text)
        SD = ""
        ' Bytes are written from TB(0) to TB(6), second first and year last, each as two hex
        ' digits. Hex(5) is "5", so a "0" is prepended to give "05". This produces the first 14
        ' characters.
        For SS = 0 To 6
            SD = SD + IIf(Len(Hex(TB(SS))) > 1, "", "0") + Hex(TB(SS))
        Next
        ' TB(0) to TB(2) are reused for buzzer pitch, backlight seconds and auto power-off, read
        ' from the mirrored text boxes. A backlight value of 255 marks always-on. These bytes fill
        ' characters 14 to 19.
        TB(0) = Val(TBV.Text)
        TB(1) = IIf(CheckBox1.Checked = True, 255, Val(TBV1.Text))
        TB(2) = Val(TBV2.Text)
        For SS = 0 To 2
            SD = SD + IIf(Len(Hex(TB(SS))) > 1, "", "0") + Hex(TB(SS))
        Next
        ' The prompt time is split big-endian: 1000 gives TB(7) = Int(1000/256) = 3 and TB(8) =
        ' 1000 Mod 256 = 232, written as "03E8".
        TB(7) = Int(Val(Label9.Text) / 256)
        SD = SD + IIf(Len(Hex(TB(7))) > 1, "", "0") + Hex(TB(7))
        TB(8) = Val(Label9.Text) Mod 256
        SD = SD + IIf(Len(Hex(TB(8))) > 1, "", "0") + Hex(TB(8))
        ' The light time uses 255 for always-on; any other value is reduced Mod 256 to fit a byte.
        ' This completes the 26 characters that Button1 expects.
        TB(9) = IIf(CheckBox5.Checked = True, 255, CByte(Val(TBV3.Text) Mod 256))
        SD = SD + IIf(Len(Hex(TB(9))) > 1, "", "0") + Hex(TB(9))
        ' On success the form closes before the OK box appears; on failure the form stays open so
        ' the user can retry.
        If ctrlBCP.Settings(tbPassword.Text, SD) = True Then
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

    ''' <summary>
    ''' Sends the pitch slider value as a buzzer test, using the same port, baud rate and password
    ''' as a transfer.
    ''' </summary>
    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click

        ctrlBCP.PortName = cbbCOMPorts.Text
        ctrlBCP.BaudRate = Val(ComboBox1.Text)
        If ctrlBCP.TestBuzzer(tbPassword.Text, TrackBar1.Value) = True Then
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

    ''' <summary>
    ''' Always-on only disables the slider; TBV1 keeps its old value, and the 255 marker is
    ''' substituted when the string is built.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            TrackBar2.Enabled = False

        Else
            TrackBar2.Enabled = True

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Month names are cut from a packed string: month 3 starts at (3-1)*3 = 6, giving "Mar".
        ' TimeOfDay formats as hh:mm:ss plus any fraction, so its first 8 characters give the time
        ' to the second.
        Label4.Text = DateTime.Now.Year.ToString & "   " + _
        "JanFebMarAprMayJunJulAugSepOctNovDec".Substring( _
        ((DateTime.Now.Month - 1) * 3), 3) & "   " + _
        (DateTime.Now.Day).ToString & ",  " + _
        (DateTime.Now.TimeOfDay).ToString.Substring(0, 8)

    End Sub

    ''' <summary>
    ''' Loads a file written by Button2, which must be exactly 26 characters. Of the first 14
    ''' characters (the saved clock) only the delete flag in characters 6 and 7 is used, because a
    ''' transfer always sends the current time.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.Filter = "(*.dts)|*.dts"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then Exit Sub
            If Len(My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)) <> 26 Then

                MsgBox("Can't open file ! ", vbCritical, "Open")
            Else
                SD = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
                ' Val with an "&H" prefix parses each character pair as hex; for example, "86"
                ' gives 134, which is above 127, so the delete box is checked.
                CheckBox3.Checked = IIf(Val("&H" & SD.Substring(6, 2)) > 127, True, False)
                TrackBar1.Value = Val("&H" & SD.Substring(14, 2))
                TBV.Text = Val("&H" & SD.Substring(14, 2)).ToString
                ' The value is clamped because the always-on marker 255 can exceed the slider
                ' maximum. A 255 is then shown as slider 10 with the always-on box checked.
                TrackBar2.Value = Math.Min(CInt(Val("&H" & SD.Substring(16, 2))), TrackBar2.Maximum)
                TBV1.Text = Val("&H" & SD.Substring(16, 2)).ToString
                If TBV1.Text = 255 Then
                    TBV1.Text = "10"
                    TrackBar2.Value = 10
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If
                TrackBar3.Value = Val("&H" & SD.Substring(18, 2))
                TBV2.Text = Val("&H" & SD.Substring(18, 2)).ToString

                ' Characters 20 to 23 rebuild the 16-bit prompt time, high byte first: "03E8"
                ' gives 3*256+232 = 1000.
                Label9.Text = (Val("&H" & SD.Substring(20, 2)) * 256 + (Val("&H" & SD.Substring(22, 2)))).ToString
                ' Zero means no prompt. Checking the box also resets TrackBar4 to 0 through its
                ' handler.
                If Label9.Text = "0" Then
                    CheckBox4.Checked = True
                Else
                    CheckBox4.Checked = False
                End If

                ' Setting the slider fires TrackBar4_ValueChanged, which writes the same value
                ' back to Label9.
                TrackBar4.Value = Val(Label9.Text)

                ' Uses the same clamp and 255 handling as the backlight, with 5 as the slider
                ' value when always-on is set.
                TrackBar5.Value = Math.Min(CInt(Val("&H" & SD.Substring(24, 2))), TrackBar5.Maximum)
                TBV3.Text = Val("&H" & SD.Substring(24, 2)).ToString
                If TBV3.Text = 255 Then
                    TBV3.Text = "5"
                    TrackBar5.Value = 5
                    CheckBox5.Checked = True
                Else
                    CheckBox5.Checked = False
                End If

                MsgBox("OK. ", vbOKOnly, "Open")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the same string as Button3 but writes it to a file instead of sending it. Cancelling
    ''' the dialog writes nothing and shows the not-saved message.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim SS As Integer
        Dim TB(9) As Byte
        Dim dtmNow As DateTime
        dtmNow = DateTime.Now

        SS = dtmNow.Year - 2000
        TB(6) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Month
        TB(5) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Day
        TB(4) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.DayOfWeek
        TB(3) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Hour
        TB(2) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Minute
        TB(1) = Int(SS / 10) * 16 + SS Mod 10

        SS = dtmNow.Second
        TB(0) = Int(SS / 10) * 16 + SS Mod 10

        If CheckBox3.Checked = True Then
            TB(3) = TB(3) Or 128
        End If

        ctrlBCP.PortName = cbbCOMPorts.Text

        SD = ""
        For SS = 0 To 6
            SD = SD + IIf(Len(Hex(TB(SS))) > 1, "", "0") + Hex(TB(SS))
        Next
        TB(0) = Val(TBV.Text)
        TB(1) = IIf(CheckBox1.Checked = True, 255, Val(TBV1.Text))
        TB(2) = Val(TBV2.Text)
        For SS = 0 To 2
            SD = SD + IIf(Len(Hex(TB(SS))) > 1, "", "0") + Hex(TB(SS))
        Next
        TB(7) = Int(Val(Label9.Text) / 256)
        SD = SD + IIf(Len(Hex(TB(7))) > 1, "", "0") + Hex(TB(7))
        TB(8) = Val(Label9.Text) Mod 256
        SD = SD + IIf(Len(Hex(TB(8))) > 1, "", "0") + Hex(TB(8))
        TB(9) = IIf(CheckBox5.Checked = True, 255, CByte(Val(TBV3.Text) Mod 256))
        SD = SD + IIf(Len(Hex(TB(9))) > 1, "", "0") + Hex(TB(9))
        SaveFileDialog1.Filter = "(*.dts)|*.dts"


        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Passing False for append replaces any existing content in the file.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, SD, False)
            MsgBox("O.K. ", vbOKOnly, "Save")
        Else
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("資料未存檔！", vbCritical, "Save")
                Case "Chinese (People's Republic of China)"
                    MsgBox("资料未存盘！", vbCritical, "Save")
                Case Else
                    MsgBox("Data not saved ! ", vbCritical, "Save")
            End Select

        End If

    End Sub

    ''' <summary>
    ''' These slider handlers copy each value into the text that the encoders read, so the text, not
    ''' the slider, is what gets saved or sent.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        TBV.Text = TrackBar1.Value.ToString()
    End Sub

    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        TBV1.Text = TrackBar2.Value
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        TBV2.Text = TrackBar3.Value.ToString()
    End Sub

    ''' <summary>
    ''' Checking the box forces auto power-off to 0 through the slider, whose handler copies it to
    ''' TBV2. No marker value is used here, unlike the always-on boxes.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            TrackBar3.Value = 0
            TrackBar3.Enabled = False
        Else
            TrackBar3.Enabled = True

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Copies the chosen rate into the shared cBaudRate, which Load displays and the Button3
        ' probe uses.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        ' Stores the chosen port in MyCOMPort so that Load can preselect it.
        MyCOMPort = cbbCOMPorts.Text
    End Sub

    ''' <summary>
    ''' A zero prompt time is sent as 0 in both bytes. The slider reset updates Label9 through its
    ''' handler.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            TrackBar4.Value = 0
            TrackBar4.Enabled = False
        Else
            TrackBar4.Enabled = True

        End If
    End Sub

    Private Sub TrackBar4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.ValueChanged
        Label9.Text = TrackBar4.Value
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            TrackBar5.Enabled = False
        Else
            TrackBar5.Enabled = True
        End If
    End Sub

    Private Sub TrackBar5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.ValueChanged
        TBV3.Text = TrackBar5.Value
    End Sub

    Private Sub tbSettings_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tbSettings.Selected
        mselect = tbSettings.SelectedIndex
    End Sub
End Class
