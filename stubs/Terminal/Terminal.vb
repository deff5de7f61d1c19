''' <summary>
''' Stand-in for the handheld terminal itself (the device, which is not here). It speaks the
''' terminal's side of the serial link on standard input and output, byte for byte, in the framing
''' stubs/ControllerBCP8000 documents, plus sfrmDownload's "M" (the 12366 template bytes, no ACK
''' after them). socat joins it to a pseudo-terminal: see stubs/terminal.sh. Its whole state is
''' files in the folder named by its one argument; what it answers comes only from there:
'''   password        10 bytes, the password padded with spaces (10 spaces when missing)
'''   template.bin    the 12366 bytes last sent after "M"
'''   lookup.txt      the last lookup file          kernel.pkb   the last kernel file
'''   settings.bin    the last 13 settings bytes    pitch.txt    the last buzzer pitch, decimal
'''   userid.txt      the last user ID sent
'''   version.txt     the kernel version it reports, less a final line end ("1.00" when missing)
'''   productkey.txt  the product key it reports, likewise ("0000-0000-0000-0000" when missing)
'''   records.txt     the collected records it serves on upload (empty when missing)
''' A wrong password or an unknown command letter gets NAK (21) and changes nothing.
''' </summary>
Module Terminal
    Private State As String
    Private Input As Stream = Console.OpenStandardInput()
    Private Output As Stream = Console.OpenStandardOutput()

    Sub Main(ByVal args() As String)
        Dim Head() As Byte
        State = args(0)
        Directory.CreateDirectory(State)
        Init("password", Space(10))
        Init("version.txt", "1.00")
        Init("productkey.txt", "0000-0000-0000-0000")
        Init("records.txt", "")
        Head = ReadN(11)
        Do While Head IsNot Nothing
            If Not Head.Take(10).SequenceEqual(File.ReadAllBytes(Path.Combine(State, "password"))) Then
                Reply(21)
            Else
                Serve(Chr(Head(10)))
            End If
            Head = ReadN(11)
        Loop
    End Sub

    Private Sub Serve(ByVal Command As String)
        Select Case Command
            Case "M"
                Reply(6)
                Store("template.bin", ReadN(12366))
            Case "U"
                Reply(6)
                SendBlock(File.ReadAllBytes(Path.Combine(State, "records.txt")))
            Case "V", "Q"
                Reply(6)
                ' A line end left by an editor is not part of the value.
                SendBlock(Text.Encoding.ASCII.GetBytes(File.ReadAllText(Path.Combine(State, IIf(Command = "V", "version.txt", "productkey.txt"))).TrimEnd(vbCr, vbLf)))
            Case "L", "K", "I"
                Reply(6)
                Store(IIf(Command = "L", "lookup.txt", IIf(Command = "K", "kernel.pkb", "userid.txt")), ReadN(BitConverter.ToInt32(ReadN(4), 0)))
                Reply(6)
            Case "P"
                Reply(6)
                Store("password", ReadN(10))
                Reply(6)
            Case "S"
                Reply(6)
                Store("settings.bin", ReadN(13))
                Reply(6)
            Case "B"
                Reply(6)
                Store("pitch.txt", Text.Encoding.ASCII.GetBytes(ReadN(1)(0).ToString))
                Reply(6)
            Case Else
                Reply(21)
        End Select
    End Sub

    Private Sub Init(ByVal Name As String, ByVal Value As String)
        If Not File.Exists(Path.Combine(State, Name)) Then File.WriteAllText(Path.Combine(State, Name), Value)
    End Sub

    Private Sub Store(ByVal Name As String, ByVal Data() As Byte)
        File.WriteAllBytes(Path.Combine(State, Name), Data)
    End Sub

    Private Sub SendBlock(ByVal Data() As Byte)
        Output.Write(BitConverter.GetBytes(Data.Length), 0, 4)
        Output.Write(Data, 0, Data.Length)
        Output.Flush()
    End Sub

    Private Sub Reply(ByVal Code As Byte)
        Output.WriteByte(Code)
        Output.Flush()
    End Sub

    ''' <summary>
    ''' Reads exactly Count bytes, or returns Nothing at the end of input (socat has gone).
    ''' </summary>
    Private Function ReadN(ByVal Count As Integer) As Byte()
        Dim B(Count - 1) As Byte, n As Integer = 0, r As Integer
        Do While n < Count
            r = Input.Read(B, n, Count - n)
            If r = 0 Then Return Nothing
            n += r
        Loop
        Return B
    End Function
End Module
