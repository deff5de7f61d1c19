''' <summary>
''' The terminal link: each transfer job through ControlBCP8000, and sfrmDownload's own template
''' transfer, against the terminal stand-in that stubs/terminal.sh starts for each test on its own
''' link, with its state in a temp folder. Mono must run with LD_PRELOAD set to
''' stubs/ptyshim/ptyshim.so (which terminal.sh builds) to open the link, and with DISPLAY set.
''' </summary>
Public Class TerminalLinkTests
    Implements IDisposable

    Private Const Link As String = "/dev/ttyUSB11"
    Private ReadOnly State As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Ctrl As New ControllerBCP8000.ControlBCP8000 With {.PortName = Link, .BaudRate = 19200}

    Public Sub New()
        Directory.CreateDirectory(State)
        File.WriteAllBytes(Path.Combine(State, "records.txt"), Bytes())
        Script(Link & " " & State)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Script("stop " & State)
        Directory.Delete(State, True)
    End Sub

    Friend Shared Sub Script(ByVal Args As String)
        Dim Info As New Diagnostics.ProcessStartInfo("bash", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/terminal.sh ") & Args)
        Info.UseShellExecute = False
        Info.RedirectStandardOutput = True
        Diagnostics.Process.Start(Info).StandardOutput.ReadToEnd()
    End Sub

    ''' <summary>
    ''' All 256 byte values, so any byte the link alters shows.
    ''' </summary>
    Private Shared Function Bytes() As Byte()
        Return Enumerable.Range(0, 256).Select(Function(i) CByte(i)).ToArray()
    End Function

    Private Function Held(ByVal Name As String) As Byte()
        Return File.ReadAllBytes(Path.Combine(State, Name))
    End Function

    Private Function TempFile(ByVal Extension As String) As String
        TempFile = Path.Combine(State, "sent" & Extension)
        File.WriteAllBytes(TempFile, Bytes())
    End Function

    <Fact>
    Public Sub ReceiveDataGetsTheCollectedRecords()
        Dim Data() As Byte = Nothing
        Assert.True(Ctrl.ReceiveData("", Data))
        Assert.Equal(Bytes(), Data)
    End Sub

    <Fact>
    Public Sub DownloadLookupSendsTheFileByteForByte()
        Assert.True(Ctrl.DownloadLookup("", TempFile(".txt")))
        Assert.Equal(Bytes(), Held("lookup.txt"))
    End Sub

    <Fact>
    Public Sub UpdateKernalSendsTheFileByteForByte()
        Assert.True(Ctrl.UpdateKernal("", TempFile(".pkb")))
        Assert.Equal(Bytes(), Held("kernel.pkb"))
    End Sub

    <Fact>
    Public Sub SettingsSendsThirteenBytes()
        Assert.True(Ctrl.Settings("", "0102030405060708090A0B0CFF"))
        Assert.Equal(New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 255}, Held("settings.bin"))
    End Sub

    <Fact>
    Public Sub TestBuzzerSendsThePitch()
        Assert.True(Ctrl.TestBuzzer("", 200))
        Assert.Equal("200", File.ReadAllText(Path.Combine(State, "pitch.txt")))
    End Sub

    <Fact>
    Public Sub ChangePasswordMakesTheOldOneFail()
        Dim Version As String = ""
        Assert.True(Ctrl.ChangePassword("", "1234"))
        Assert.False(Ctrl.ReadKernelVersion("", Version))
        Assert.True(Ctrl.ReadKernelVersion("1234", Version))
    End Sub

    <Fact>
    Public Sub ReadKernelVersionShowsWhatTheTerminalHolds()
        Dim Version As String = ""
        File.WriteAllText(Path.Combine(State, "version.txt"), "2.05")
        Assert.True(Ctrl.ReadKernelVersion("", Version))
        Assert.Equal("2.05", Version)
    End Sub

    <Fact>
    Public Sub ReadProductKeyShowsWhatTheTerminalHolds()
        Dim Key As String = ""
        File.WriteAllText(Path.Combine(State, "productkey.txt"), "AB12-CD34")
        Assert.True(Ctrl.ReadProductKey("", Key))
        Assert.Equal("AB12-CD34", Key)
    End Sub

    <Fact>
    Public Sub WriteUserIDSendsTheID()
        Assert.True(Ctrl.WriteUserID("", "ID-42"))
        Assert.Equal("ID-42", File.ReadAllText(Path.Combine(State, "userid.txt")))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndChangesNothing()
        Assert.False(Ctrl.ChangePassword("wrong", "1234"))
        Assert.Equal(Space(10), File.ReadAllText(Path.Combine(State, "password")))
    End Sub

    <Fact>
    Public Sub PortThatWillNotOpenFails()
        Dim Data() As Byte = Nothing
        Ctrl.PortName = "/dev/ttyUSB19"
        Assert.False(Ctrl.ReceiveData("", Data))
    End Sub

    ''' <summary>
    ''' Download > Program as the user starts it: the template from Default.mag with menu 0's
    ''' caption and form 0's first prompt set, sfrmDownload shown with Password, and its OK clicked;
    ''' message boxes are closed as they appear.
    ''' </summary>
    Private Sub ClickDownload(ByVal Password As String)
        Dim i As Integer, Closer As New Timer With {.Interval = 100, .Enabled = True}
        For i = 0 To 9
            BCP8000.Module1.dMenu(i) = New BCP8000.MenuArchive
            BCP8000.Module1.dForm(i) = New BCP8000.FormArchive
        Next
        For i = 0 To 2
            BCP8000.Module1.dLookup(i) = New BCP8000.LookupArchive
        Next
        Assert.True(BCP8000.Module1.SetDefaultVal())
        BCP8000.Module1.dMenu(0).Caption = "STOCK TAKING"
        BCP8000.Module1.dForm(0).Prompt(0) = "Item No."
        BCP8000.Module1.MyCOMPort = Link
        BCP8000.Module1.mPassword = Password
        BCP8000.Module1.mPswdM = True
        AddHandler Closer.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(W) Not TypeOf W Is BCP8000.sfrmDownload).ToList().ForEach(Sub(W) W.Close())
        Dim Dialog As New BCP8000.sfrmDownload
        Dialog.Show()
        Dialog.bnOK.PerformClick()
        Closer.Stop()
        Dialog.Dispose()
        BCP8000.Module1.mPassword = Space(10)
        BCP8000.Module1.mPswdM = False
    End Sub

    ''' <summary>
    ''' The stand-in then holds the 12366 bytes with menu 0's caption at 1, form 0's first prompt at
    ''' 2114 and M at 10163. It stores them once all have come, after sfrmDownload has finished.
    ''' </summary>
    <Fact>
    Public Sub DownloadProgramSendsTheTemplate()
        ClickDownload(Space(10))
        For i = 1 To 50
            If File.Exists(Path.Combine(State, "template.bin")) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim T() As Byte = Held("template.bin")
        Assert.Equal(12366, T.Length)
        Assert.Equal(Text.Encoding.ASCII.GetBytes("STOCK TAKING"), T.Skip(1).Take(12))
        Assert.Equal(Text.Encoding.ASCII.GetBytes("Item No."), T.Skip(2114).Take(8))
        Assert.Equal(BCP8000.Module1.M, T.Skip(10163).Take(128))
    End Sub

    <Fact>
    Public Sub DownloadProgramWithWrongPasswordSendsNothing()
        ClickDownload("wrong")
        Threading.Thread.Sleep(500)
        Assert.False(File.Exists(Path.Combine(State, "template.bin")))
    End Sub
End Class
