' Lets the user pick a serial port and baud rate, then streams the in-memory menu, form and lookup
' settings to the device over that port in a fixed byte layout. The Load handler localizes the
' captions and restores the saved port and rate. The two combo boxes write the user's choice
' straight back to the shared MyCOMPort and cBaudRate values. bnOK_Click sends a padded password,
' waits for one ACK byte, then writes every block in a set order while advancing a progress bar
' whose Maximum must equal the counted total. Each text field passes character by character
' through ConvertCode, which yields one or two code-page bytes for the current culture, and is
' zero-padded to a fixed width.
Imports System.Text
Imports System.IO.Ports

Public Class sfrmDownload

    ''' <summary>
    ''' Restores the last session's choices: the password only when mPswdM is True, the saved port
    ''' when it is still present (otherwise the first port), and the baud rate from cBaudRate.
    ''' </summary>
    Private Sub sfrmDownload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim bFound As Boolean = False
        Dim i As Integer

        ' Only the Taiwan and PRC Chinese cultures get translated captions; every other culture
        ' keeps the designer text.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "傳輸速率:"
                Me.Label2.Text = "          請輸入密碼:"
                Me.Label3.Text = "請選擇""6.下載\應用程式""，然後點選""傳輸""鈕開始傳送。"
                Me.bnOK.Text = "傳輸"
                Me.bnCancel.Text = "取消"
            Case "Chinese (People's Republic of China)"
                Me.Label1.Text = "COM 接口:"
                Me.Label8.Text = "传输速率:"
                Me.Label2.Text = "          请输入密码:"
                Me.Label3.Text = "请选择""6.下载\应用程序""，然后点选""传输""钮开始传送。"
                Me.bnOK.Text = "传输"
                Me.bnCancel.Text = "取消"
        End Select

        ' When mPswdM is False the box starts empty.
        Me.tbPassword.Text = IIf(mPswdM = True, mPassword, "")

        ' The list is rebuilt from the ports present now, so a port that has since disappeared is
        ' not offered; bFound records whether MyCOMPort is still among them.
        Me.cbbCOMPorts.Items.Clear()
        For i = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            Me.cbbCOMPorts.Items.Add(My.Computer.Ports.SerialPortNames(i))
            If My.Computer.Ports.SerialPortNames(i) = MyCOMPort Then bFound = True
        Next
        ' IIf evaluates all of its arguments, so SerialPortNames(0) is read even when the saved
        ' port is found; with no serial ports the box is left empty.
        If My.Computer.Ports.SerialPortNames.Count > 0 Then Me.cbbCOMPorts.Text = IIf(bFound, IIf(MyCOMPort = "", My.Computer.Ports.SerialPortNames(0), MyCOMPort), My.Computer.Ports.SerialPortNames(0))

        ' Shows the stored rate, for example 9600 as "9600"; the rate itself changes only through
        ' ComboBox1_SelectedIndexChanged.
        ComboBox1.Text = cBaudRate.ToString

    End Sub

    ''' <summary>
    ''' Sends the whole configuration in one pass with no per-block handshake. Only the single ACK
    ''' after the password is read, and any exception anywhere in the stream, from a timeout to an
    ''' index overrun, ends in the same connection-failed message with the port closed.
    ''' </summary>
    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        ' B1 carries each single-byte value, and B18, B50 and B10 are the fixed-width text buffers
        ' of 18, 50 and 10 bytes. B2 receives the one- or two-byte result of ConvertCode.
        Dim B2(1) As Byte, B18() As Byte, B50() As Byte, B10() As Byte, B1(0) As Byte, i As Integer, j As Integer, k As Integer, n As Integer
        Dim progress As Integer

        ' PortName cannot be changed while the port is open, so a port left open is closed first.
        If Me.SerialPort1.IsOpen Then Me.SerialPort1.Close()
        Me.SerialPort1.PortName = Me.cbbCOMPorts.Text       '設定通訊埠

        ' 12339 is the sum of every progress increment below: 2100 for menus, 3, 8060 for forms,
        ' 128, 160, 480, 69 for lookups, 240 and 1099. If a block's increments change, update this too,
        ' or setting Value past Maximum throws ArgumentOutOfRangeException and the Catch reports
        ' it as a connection failure.
        ProgressBar1.Maximum = 12339
        ProgressBar1.Value = 0

        progress = 0

        Try
            ' Uses 8 data bits, no parity and one stop bit at the selected rate. A cBaudRate of 0,
            ' which Val gives for non-numeric text, makes the BaudRate setter throw and lands in
            ' the Catch.
            With Me.SerialPort1         '設定通訊參數
                .BaudRate = cBaudRate
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
            End With
            Me.SerialPort1.Open()       '建立通訊
            ' Pads to ten characters with spaces, then appends "M"; for example "1234" goes out as
            ' "1234", six spaces and "M", eleven characters in all. A password of ten or more
            ' characters is sent whole, without padding.
            Me.SerialPort1.Write(IIf(Len(tbPassword.Text) < 10, tbPassword.Text + Space(10 - Len(tbPassword.Text)), tbPassword.Text) + "M") '送出Password
            ' Set before ReadByte so the wait for the reply is bounded; if nothing arrives within
            ' 3000 ms, ReadByte throws TimeoutException and the Catch shows the failure message.
            Me.SerialPort1.ReadTimeout = 3000      '設定等待進入組態設定模式回應時間3秒

            ' Any reply other than 6 stops before a single configuration byte is sent; the port is
            ' closed and the form stays open, so the user can try again.
            If Me.SerialPort1.ReadByte <> 6 Then    '等待回應 ACK
                Select Case My.Application.Culture.EnglishName
                    Case "Chinese (Taiwan)"
                        MsgBox("無法建立連線！   " & vbCrLf & "請檢查連接線路以及  " & vbCrLf & "確認 BCP-8000 是否正常開機與設定。", MsgBoxStyle.Information, "Download AP Template")
                    Case "Chinese (People's Republic of China)"
                        MsgBox("无法建立联机！   " & vbCrLf & "请检查连接线路以及  " & vbCrLf & "确认 BCP-8000 是否正常开机与设定。", MsgBoxStyle.Information, "Download AP Template")
                    Case Else
                        MsgBox("Communications failed to establish.   " & vbCrLf & "Check physical connections and  " & vbCrLf & "make sure BCP-8000 is powered up.", MsgBoxStyle.Information, "Download AP Template")
                End Select
                Me.SerialPort1.Close()
                Exit Sub
            End If

            ' Each of the 10 menus is Esc, an 18-byte caption, Data, then 10 items of 18-byte text
            ' plus a NextItem byte: 1+18+1+10×19 = 210 bytes per menu, 2100 for all of them.
            For i = 0 To 9
                B1(0) = dMenu(i).Esc
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress
                ' Each character becomes one byte, or two when ConvertCode returns a non-zero
                ' second byte, so k counts bytes, not characters; nine double-byte characters fill
                ' all 18. An encoding longer than 18 bytes indexes past 17 and throws into the
                ' Catch.
                B18 = New Byte(17) {}
                k = 0
                For j = 1 To Len(dMenu(i).Caption)
                    B2 = ConvertCode(AscW(Mid(dMenu(i).Caption, j, 1)))
                    If B2(1) = 0 Then
                        B18(k) = B2(0)
                    Else
                        B18(k) = B2(0)
                        k += 1
                        B18(k) = B2(1)
                    End If
                    k += 1
                Next
                ' Zero-fills the rest of the slot; when k is already 18 the loop runs no times.
                For j = k To 17
                    B18(j) = 0
                Next j
                Me.SerialPort1.Write(B18, 0, 18)
                progress += 18
                ProgressBar1.Value = progress
                B1(0) = dMenu(i).Data
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress
                ' B18 is reused without reallocation, but the padding loop below clears every byte
                ' after the new text, so nothing of the previous string survives.
                For j = 0 To 9
                    k = 0
                    For n = 1 To Len(dMenu(i).Item(j))
                        B2 = ConvertCode(AscW(Mid(dMenu(i).Item(j), n, 1)))
                        If B2(1) = 0 Then
                            B18(k) = B2(0)
                        Else
                            B18(k) = B2(0)
                            k += 1
                            B18(k) = B2(1)
                        End If
                        k += 1
                    Next
                    For n = k To 17
                        B18(n) = 0
                    Next n
                    Me.SerialPort1.Write(B18, 0, 18)
                    progress += 18
                    ProgressBar1.Value = progress
                    B1(0) = dMenu(i).NextItem(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                Next
            Next

            ' Three global bytes sit between the menu and form blocks; they are the 3 in Maximum.
            B1(0) = StartFrom
            Me.SerialPort1.Write(B1, 0, 1)
            progress += 1
            ProgressBar1.Value = progress

            B1(0) = Delimiter1
            Me.SerialPort1.Write(B1, 0, 1)
            progress += 1
            ProgressBar1.Value = progress

            B1(0) = Delimiter2
            Me.SerialPort1.Write(B1, 0, 1)
            progress += 1
            ProgressBar1.Value = progress

            ' Each form is six header bytes, then eight fields of 100 bytes each: 5 single bytes,
            ' the 18-byte prompt, 1, the 50-byte initial value, 1, the 10-byte prefix, 1, the
            ' 10-byte suffix and 4 single bytes. That is 806 bytes per form, 8060 for ten.
            For i = 0 To 9      '前10個Form設定
                B1(0) = dForm(i).DateStamp
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress

                B1(0) = dForm(i).Esc
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress

                B1(0) = dForm(i).Lookup
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress

                B1(0) = dForm(i).NextItem
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress

                B1(0) = dForm(i).Record
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress

                B1(0) = dForm(i).TimeStamp
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress
                ' Fields go out in index order 0 to 7, and within a field the order of writes is
                ' the wire layout, so moving any write shifts every byte that follows.
                For j = 0 To 7
                    B1(0) = dForm(i).DataType(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).InputSource(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).LookupField(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).MaxLength(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).MinLength(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    B18 = New Byte(17) {}
                    k = 0
                    For n = 1 To Len(dForm(i).Prompt(j))
                        B2 = ConvertCode(AscW(Mid(dForm(i).Prompt(j), n, 1)))
                        If B2(1) = 0 Then
                            B18(k) = B2(0)
                        Else
                            B18(k) = B2(0)
                            k += 1
                            B18(k) = B2(1)
                        End If
                        k += 1
                    Next
                    For n = k To 17
                        B18(n) = 0
                    Next n
                    Me.SerialPort1.Write(B18, 0, 18)
                    progress += 18
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).InitValue(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    ' The initial value gets a 50-byte slot, the widest text field; 25 double-byte
                    ' characters fill it exactly.
                    B50 = New Byte(49) {}
                    k = 0
                    For n = 1 To Len(dForm(i).InitialValue(j))
                        B2 = ConvertCode(AscW(Mid(dForm(i).InitialValue(j), n, 1)))
                        If B2(1) = 0 Then
                            B50(k) = B2(0)
                        Else
                            B50(k) = B2(0)
                            k += 1
                            B50(k) = B2(1)
                        End If
                        k += 1
                    Next
                    For n = k To 49
                        B50(n) = 0
                    Next n
                    Me.SerialPort1.Write(B50, 0, 50)
                    progress += 50
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).AddPrefix(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    ' Prefix and suffix share one 10-byte buffer; each is zero-padded on its own
                    ' before it is written.
                    B10 = New Byte(9) {}
                    k = 0
                    For n = 1 To Len(dForm(i).Prefix(j))
                        B2 = ConvertCode(AscW(Mid(dForm(i).Prefix(j), n, 1)))
                        If B2(1) = 0 Then
                            B10(k) = B2(0)
                        Else
                            B10(k) = B2(0)
                            k += 1
                            B10(k) = B2(1)
                        End If
                        k += 1
                    Next
                    For n = k To 9
                        B10(n) = 0
                    Next n
                    Me.SerialPort1.Write(B10, 0, 10)
                    progress += 10
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).AddSuffix(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    ' B10 still holds the prefix here, but every byte from k onward is zeroed
                    ' below, so the suffix either overwrites or clears all ten.
                    k = 0
                    For n = 1 To Len(dForm(i).Suffix(j))
                        B2 = ConvertCode(AscW(Mid(dForm(i).Suffix(j), n, 1)))
                        If B2(1) = 0 Then
                            B10(k) = B2(0)
                        Else
                            B10(k) = B2(0)
                            k += 1
                            B10(k) = B2(1)
                        End If
                        k += 1
                    Next
                    For n = k To 9
                        B10(n) = 0
                    Next n
                    Me.SerialPort1.Write(B10, 0, 10)
                    progress += 10
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).ReadPartialBarcode(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    ' Progress is counted before this write rather than after it; the total is the
                    ' same.
                    B1(0) = dForm(i).BarcodeStartPosition(j)
                    progress += 1
                    Me.SerialPort1.Write(B1, 0, 1)
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).BarcodeMaxLength(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                    B1(0) = dForm(i).AutoENTER(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 1
                    ProgressBar1.Value = progress
                Next
            Next

            ' A 128-byte block sent in one call, counted as the 128 in Maximum.
            Me.SerialPort1.Write(M, 0, 128)
            progress += 128
            ProgressBar1.Value = progress

            ' Second pass over all forms: two bytes per field, 10×8×2 = 160, placed after the
            ' block above rather than inside each form record.
            For i = 0 To 9
                For j = 0 To 7
                    B1(0) = dForm(i).FixDataLength(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    B1(0) = dForm(i).Align(j)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 2
                    ProgressBar1.Value = progress
                Next
            Next

            ' Each field's LeadCode goes out as exactly six bytes, its characters through Asc
            ' without ConvertCode and then zeros; for example "AB" becomes 65, 66, 0, 0, 0, 0.
            ' Characters past the sixth are dropped, and the block totals 10×8×6 = 480.
            For i = 0 To 9
                For j = 0 To 7
                    For k = 0 To 5
                        If k >= dForm(i).LeadCode(j).Length Then
                            B1(0) = &H0
                        Else
                            B1(0) = Asc(dForm(i).LeadCode(j).Substring(k, 1))
                        End If
                        Me.SerialPort1.Write(B1, 0, 1)
                        progress += 1
                        ProgressBar1.Value = progress
                    Next
                Next
            Next

            ' Three lookup tables, each made of 8 header bytes followed by 8 fields of a two-byte
            ' offset and a one-byte length.
            For i = 0 To 2
                B1(0) = dLookup(i).Name
                Me.SerialPort1.Write(B1, 0, 1)
                ' Two-byte values go low byte first: a MemberLength of 300 gives 300 Mod 256 = 44,
                ' then Int(300/256) = 1. At 65536 or more the high byte would exceed 255 and the
                ' Byte assignment throws.
                B1(0) = dLookup(i).MemberLength Mod 256
                Me.SerialPort1.Write(B1, 0, 1)
                B1(0) = Int(dLookup(i).MemberLength / 256)
                Me.SerialPort1.Write(B1, 0, 1)
                B1(0) = dLookup(i).Fields
                Me.SerialPort1.Write(B1, 0, 1)
                B1(0) = dLookup(i).FieldProperty
                Me.SerialPort1.Write(B1, 0, 1)
                B1(0) = dLookup(i).CanBeUploaded
                Me.SerialPort1.Write(B1, 0, 1)
                B1(0) = dLookup(i).NoMatchAction
                Me.SerialPort1.Write(B1, 0, 1)
                B1(0) = dLookup(i).KeyField
                Me.SerialPort1.Write(B1, 0, 1)
                ' Eight bytes are written per table and 3 bytes for each of its eight fields, while
                ' progress counts 7 and 2. The 69 in Maximum depends on these counts.
                progress += 7
                ProgressBar1.Value = progress
                For k = 0 To 7
                    ' Same low-then-high split as MemberLength; an offset of 520 is sent as 8,
                    ' then 2.
                    B1(0) = dLookup(i).FieldOffset(k) Mod 256
                    Me.SerialPort1.Write(B1, 0, 1)
                    B1(0) = Int(dLookup(i).FieldOffset(k) / 256)
                    Me.SerialPort1.Write(B1, 0, 1)
                    B1(0) = dLookup(i).FieldLength(k)
                    Me.SerialPort1.Write(B1, 0, 1)
                    progress += 2
                    ProgressBar1.Value = progress
                Next
            Next

            ' Chooses one of three rows of the property arrays per field: row 0 for DataType &HC,
            ' row 1 for &HD and row 2 for every other type. Each field sends three bytes either
            ' way, 240 in total.
            For i = 0 To 9
                For j = 0 To 7
                    If dForm(i).DataType(j) = &HC Then
                        B1(0) = dForm(i).xProperity(0, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        B1(0) = dForm(i).yProperity(0, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        B1(0) = dForm(i).zProperity(0, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        progress += 3
                    ElseIf dForm(i).DataType(j) = &HD Then
                        B1(0) = dForm(i).xProperity(1, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        B1(0) = dForm(i).yProperity(1, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        B1(0) = dForm(i).zProperity(1, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        progress += 3
                    Else
                        B1(0) = dForm(i).xProperity(2, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        B1(0) = dForm(i).yProperity(2, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        B1(0) = dForm(i).zProperity(2, j)
                        Me.SerialPort1.Write(B1, 0, 1)
                        progress += 3
                    End If
                    ProgressBar1.Value = progress
                Next
            Next

            ' 1099 zero bytes close the transfer; they are the last term of Maximum.
            For i = 0 To 1098
                B1(0) = &H0
                Me.SerialPort1.Write(B1, 0, 1)
                progress += 1
                ProgressBar1.Value = progress
            Next

            ' When the counts match, progress already equals 12339 here.
            ProgressBar1.Value = ProgressBar1.Maximum

            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("傳送完畢！ ", MsgBoxStyle.OkOnly, "Download AP Template")
                Case "Chinese (People's Republic of China)"
                    MsgBox("传送完毕！ ", MsgBoxStyle.OkOnly, "Download AP Template")
                Case Else
                    MsgBox("Transmission Complete. ", MsgBoxStyle.OkOnly, "Download AP Template")
            End Select

            ' Only a completed transfer saves the port name and closes the form; after a failure
            ' the form stays open.
            If Me.SerialPort1.IsOpen Then Me.SerialPort1.Close()
            MyCOMPort = SerialPort1.PortName
            Me.Close()

        Catch ex As Exception
            ' Timeouts, I/O errors, port-open failures, buffer overruns and progress overflow all
            ' reach this point, so the message cannot tell them apart.
            Select Case My.Application.Culture.EnglishName
                Case "Chinese (Taiwan)"
                    MsgBox("無法建立連線！   " & vbCrLf & "請檢查連接線路以及  " & vbCrLf & "確認 BCP-8000 是否正常開機與設定。", MsgBoxStyle.Information, "Download AP Template")
                Case "Chinese (People's Republic of China)"
                    MsgBox("无法建立联机！   " & vbCrLf & "请检查连接线路以及  " & vbCrLf & "确认 BCP-8000 是否正常开机与设定。", MsgBoxStyle.Information, "Download AP Template")
                Case Else
                    MsgBox("Communications failed to establish.   " & vbCrLf & "Check physical connections and  " & vbCrLf & "make sure BCP-8000 is powered up.", MsgBoxStyle.Information, "Download AP Template")
            End Select
            If Me.SerialPort1.IsOpen Then Me.SerialPort1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Closes without sending; the port and rate picked in the combo boxes are already stored.
    ''' </summary>
    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Val reads the leading number, so "115200" sets 115200, while text with no leading digits
        ' sets 0, which makes bnOK_Click fail.
        cBaudRate = Val(ComboBox1.Text)
    End Sub

    Private Sub cbbCOMPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbbCOMPorts.SelectedIndexChanged
        ' Stored at once, so a selection persists even if the dialog is cancelled.
        MyCOMPort = Me.cbbCOMPorts.Text
    End Sub

    ''' <summary>
    ''' Takes one UTF-16 code unit and always returns two bytes: the character's code-page bytes for
    ''' the current culture, with the second byte 0 when only one byte applies.
    ''' </summary>
    Private Function ConvertCode(ByVal mT As Integer) As Byte()      '處理國際碼轉換
        Const maxPlainCode As Integer = 128
        Const bufferSizeX As Integer = 2
        Dim mChar As Byte() = New Byte(bufferSizeX - 1) {}

        Dim myCulture As String
        Dim outputByte() As Byte = New Byte(1) {}


        ' Codes up to 128 pass through as a single byte. Above that, the code unit is split low
        ' byte first, the UTF-16LE layout Encoding.Unicode expects; for example &H4E2D gives mChar
        ' = {&H2D, &H4E}.
        If mT > maxPlainCode Then
            mChar(1) = Int(mT / 256)
            mChar(0) = mT And &HFF
            myCulture = My.Application.Culture.EnglishName
            Select Case myCulture
                Case "Chinese (Taiwan)"
                    ' Encoding.Convert substitutes the target encoding's replacement for
                    ' characters the code page lacks, so these branches do not throw on unmapped
                    ' text.
                    outputByte = System.Text.Encoding.Convert( _
                           System.Text.Encoding.Unicode, _
                           System.Text.Encoding.GetEncoding("big5"), _
                           mChar)
                Case "Chinese (People's Republic of China)"
                    outputByte = System.Text.Encoding.Convert( _
                           System.Text.Encoding.Unicode, _
                           System.Text.Encoding.GetEncoding("gb2312"), _
                           mChar)
                Case "Japanese (Japan)"
                    outputByte = System.Text.Encoding.Convert( _
                           System.Text.Encoding.Unicode, _
                           System.Text.Encoding.GetEncoding("shift_jis"), _
                           mChar)
                Case "Korean (Korea)"
                    outputByte = System.Text.Encoding.Convert( _
                           System.Text.Encoding.Unicode, _
                           System.Text.Encoding.GetEncoding("ks_c_5601-1987"), _
                           mChar)
                Case Else
                    ' Other cultures are matched on the first two letters of their English name.
                    ' "Cz" and "Ge" use single-byte code pages, and anything else turns every code
                    ' above 128 into &H3F, the question mark.
                    Select Case My.Application.Culture.EnglishName.Substring(0, 2)
                        Case "Cz"

                            outputByte = System.Text.Encoding.Convert( _
                                   System.Text.Encoding.Unicode, _
                                   System.Text.Encoding.GetEncoding("Windows-1250"), _
                                   mChar)
                            ' Clearing the second byte makes the caller treat this as a one-byte
                            ' code page character. Convert gives one byte, so the array is widened
                            ' to two first.
                            ReDim Preserve outputByte(1)
                            outputByte(1) = &H0
                        Case "Ge"
                            outputByte = System.Text.Encoding.Convert( _
                                   System.Text.Encoding.Unicode, _
                                   System.Text.Encoding.GetEncoding("Windows-1252"), _
                                   mChar)
                            ReDim Preserve outputByte(1)
                            outputByte(1) = &H0
                        Case Else
                            outputByte(1) = &H0
                            outputByte(0) = &H3F
                    End Select
            End Select
            ' A character that the code page lacks, or holds in one byte, converts to one byte; the
            ' second is then 0, so the caller stores one.
            ReDim Preserve outputByte(1)
        Else
            ' Values 0 to 128 are stored unchanged as the only byte, with the second byte 0, so
            ' the caller writes one byte.
            outputByte(1) = &H0
            outputByte(0) = mT
        End If
        ConvertCode = outputByte
    End Function


End Class
