''' <summary>
''' Stand-in for the terminal's device-controller library, which is not available here. Each member
''' opens PortName at BaudRate (8 data bits, no parity, one stop bit), sends the password padded with
''' spaces to 10 characters and one command letter, as sfrmDownload does with "M", and waits up to
''' 3 s for the terminal's ACK (6). NAK (21), a time-out or a port that will not open give False.
''' Then the payload goes out or comes in, and the port is closed. A block is a 4-byte little-endian
''' length followed by that many bytes. After a payload the host sends, the terminal answers ACK
''' again once it has stored it.
'''   U  the terminal sends the collected records as a block (ReceiveData)
'''   L  the host sends the lookup file as a block (DownloadLookup)
'''   P  the host sends the new password, 10 bytes padded with spaces (ChangePassword)
'''   S  the host sends the 13 settings bytes (Settings)
'''   B  the host sends the pitch, 1 byte (TestBuzzer)
'''   K  the host sends the kernel file as a block (UpdateKernal)
'''   V  the terminal sends the kernel version, ASCII, as a block (ReadKernelVersion)
'''   I  the host sends the user ID, ASCII, as a block (WriteUserID)
'''   Q  the terminal sends the product key, ASCII, as a block (ReadProductKey)
''' </summary>
Public Class ControlBCP8000
    Public PortName As String = ""
    Public BaudRate As Integer = 19200

    Public Function ReceiveData(ByVal Password As String, ByRef Data() As Byte) As Boolean
        Return Transfer(Password, "U", Nothing, Data)
    End Function
    Public Function DownloadLookup(ByVal Password As String, ByVal FileName As String) As Boolean
        Return Transfer(Password, "L", Block(IO.File.ReadAllBytes(FileName)), Nothing)
    End Function
    Public Function ChangePassword(ByVal Password As String, ByVal NewPassword As String) As Boolean
        Return Transfer(Password, "P", Text.Encoding.ASCII.GetBytes(NewPassword.PadRight(10)), Nothing)
    End Function
    ''' <summary>
    ''' Data is the 26 hex digits sfrmSettings builds; they go out as the 13 bytes they spell.
    ''' </summary>
    Public Function Settings(ByVal Password As String, ByVal Data As String) As Boolean
        Dim B(12) As Byte, i As Integer
        For i = 0 To 12
            B(i) = Convert.ToByte(Data.Substring(i * 2, 2), 16)
        Next
        Return Transfer(Password, "S", B, Nothing)
    End Function
    Public Function TestBuzzer(ByVal Password As String, ByVal Pitch As Integer) As Boolean
        Return Transfer(Password, "B", New Byte() {CByte(Pitch)}, Nothing)
    End Function
    Public Function UpdateKernal(ByVal Password As String, ByVal FileName As String) As Boolean
        Return Transfer(Password, "K", Block(IO.File.ReadAllBytes(FileName)), Nothing)
    End Function
    Public Function ReadKernelVersion(ByVal Password As String, ByRef Version As String) As Boolean
        Dim B() As Byte = Nothing
        ReadKernelVersion = Transfer(Password, "V", Nothing, B)
        If ReadKernelVersion Then Version = Text.Encoding.ASCII.GetString(B)
    End Function
    Public Function WriteUserID(ByVal Password As String, ByVal UserID As String) As Boolean
        Return Transfer(Password, "I", Block(Text.Encoding.ASCII.GetBytes(UserID)), Nothing)
    End Function
    Public Function ReadProductKey(ByVal Password As String, ByRef Key As String) As Boolean
        Dim B() As Byte = Nothing
        ReadProductKey = Transfer(Password, "Q", Nothing, B)
        If ReadProductKey Then Key = Text.Encoding.ASCII.GetString(B)
    End Function

    Private Function Block(ByVal Data() As Byte) As Byte()
        Block = New Byte(Data.Length + 3) {}
        BitConverter.GetBytes(Data.Length).CopyTo(Block, 0)
        Data.CopyTo(Block, 4)
    End Function

    ''' <summary>
    ''' Sends the password and Command; then sends Send and waits for its ACK, or, when Send is
    ''' Nothing, reads one block into Reply.
    ''' </summary>
    Private Function Transfer(ByVal Password As String, ByVal Command As String, ByVal Send() As Byte, ByRef Reply() As Byte) As Boolean
        Dim Port As New IO.Ports.SerialPort, Length(3) As Byte
        Try
            With Port
                .PortName = PortName
                .BaudRate = BaudRate
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
                .ReadTimeout = 3000
            End With
            Port.Open()
            Port.Write(Password.PadRight(10) + Command)
            If Port.ReadByte <> 6 Then Return False
            If Send IsNot Nothing Then
                Port.Write(Send, 0, Send.Length)
                Return Port.ReadByte = 6
            End If
            ReadAll(Port, Length)
            Reply = New Byte(BitConverter.ToInt32(Length, 0) - 1) {}
            ReadAll(Port, Reply)
            Return True
        Catch ex As Exception
            Return False
        Finally
            Port.Close()
        End Try
    End Function

    ''' <summary>
    ''' Fills Buffer; a gap longer than ReadTimeout throws TimeoutException.
    ''' </summary>
    Private Sub ReadAll(ByVal Port As IO.Ports.SerialPort, ByVal Buffer() As Byte)
        Dim n As Integer = 0
        Do While n < Buffer.Length
            n += Port.Read(Buffer, n, Buffer.Length - n)
        Loop
    End Sub
End Class
