''' <summary>
''' The terminal link: each transfer job through its own dialog, against the terminal stand-in that
''' stubs/terminal.sh starts for each test on its own link, with its state in a temp folder. Mono
''' must run with LD_PRELOAD set to stubs/ptyshim/ptyshim.so (which terminal.sh builds) to open the
''' link, and with DISPLAY set.
''' </summary>
Public Class TerminalLinkTests
    Implements IDisposable

    Private Const Link As String = "/dev/ttyUSB11"
    Private ReadOnly State As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(State)
        File.WriteAllBytes(Path.Combine(State, "records.txt"), Bytes())
        Script(Link & " " & State)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Script("stop " & State)
        Directory.Delete(State, True)
    End Sub

    Private Shared Sub Script(ByVal Args As String)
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

    ''' <summary>
    ''' Shows the dialog (its Load lists the ports), picks Port (none if it is not listed) at 19200,
    ''' types the password, clicks the button of that name and returns the text of the last message
    ''' box it opens ("" if none). A timer answers each box as a user would: a file dialog gets
    ''' FileName typed into its name box and Open, a message box is read and closed.
    ''' </summary>
    Private Function Run(ByVal f As Form, ByVal Button As String, Optional ByVal Password As String = "          ", Optional ByVal FileName As String = "", Optional ByVal Port As String = Link) As String
        Dim Shown As String = ""
        Dim t As New Timer With {.Interval = 100}
        f.Show()
        With CType(f.Controls("cbbCOMPorts"), ComboBox)
            .SelectedIndex = .FindStringExact(Port)
        End With
        f.Controls("ComboBox1").Text = "19200"
        f.Controls("tbPassword").Text = Password
        AddHandler t.Tick, Sub()
                               Dim Box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               If Box Is f Or Not Box.Modal Then Exit Sub
                               Dim TextField = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                               If TextField Is Nothing Then
                                   Box.ActiveControl.Text = FileName
                                   Box.AcceptButton.PerformClick()
                               Else
                                   Shown = TextField.GetValue(Box)
                                   Box.Close()
                               End If
                           End Sub
        t.Start()
        CType(f.Controls.Find(Button, True)(0), Button).PerformClick()
        t.Stop()
        Return Shown
    End Function

    <Fact>
    Public Sub ReceiveDataWritesTheCollectedRecords()
        Dim f As New sfrmBrowse
        f.Show()
        f.TextBox2.Text = Path.Combine(State, "received.txt")
        Assert.Equal("OK. ", Run(f, "bnOK"))
        Assert.Equal(Bytes(), Held("received.txt"))
    End Sub

    <Fact>
    Public Sub DownloadLookupSendsThePickedFileByteForByte()
        Assert.Equal("Transmission Complete. ", Run(New sfrmDownloadLookup, "bnOK", FileName:=TempFile(".txt")))
        Assert.Equal(Bytes(), Held("lookup.txt"))
    End Sub

    ''' <summary>
    ''' Test sends the pitch; the download sends the clock, the delete flag in its bit 7 of byte 3,
    ''' then pitch, backlight (255 for always on), power-off, prompt time high byte first and LED.
    ''' </summary>
    <Fact>
    Public Sub SettingsSendsWhatTheControlsGive()
        Dim f As New sfrmSettings
        f.Show()
        f.TrackBar1.Value = 200
        f.CheckBox1.Checked = True
        f.TrackBar3.Value = 30
        f.CheckBox3.Checked = True
        f.TrackBar5.Value = 7
        Assert.Equal("OK. ", Run(f, "bnOK"))
        Assert.Equal("200", File.ReadAllText(Path.Combine(State, "pitch.txt")))
        Assert.Equal("OK. ", Run(f, "Button3"))
        Dim T() As Byte = Held("settings.bin")
        Assert.Equal(128, T(3) And 128)
        Assert.Equal(New Byte() {200, 255, 30, 1, 44, 7}, T.Skip(7))
    End Sub

    <Fact>
    Public Sub ChangePasswordLeavesTheNewOneOnTheTerminal()
        Dim f As New sfrmPassword
        f.Show()
        f.tbNewPassword.Text = "1234"
        f.tbConfirmPassword.Text = "1234"
        f.ckbPswdM.Checked = False
        Assert.Equal("OK. ", Run(f, "bnOK"))
        Assert.Equal("1234      ", File.ReadAllText(Path.Combine(State, "password")))
        Assert.Equal("", BCP8000.My.MySettings.Default.mPassword)
    End Sub

    <Fact>
    Public Sub UpdateKernelSendsThePickedFileByteForByte()
        Assert.Equal("OK. ", Run(New sfrmUpdate, "bnOK", FileName:=TempFile(".pkb")))
        Assert.Equal(Bytes(), Held("kernel.pkb"))
    End Sub

    <Fact>
    Public Sub KernelVersionShowsWhatTheTerminalHolds()
        Dim f As New sfrmKernelVersion
        File.WriteAllText(Path.Combine(State, "version.txt"), "3.41")
        Assert.Equal("", Run(f, "bnOK"))
        Assert.Equal("3.41", f.tbValue.Text)
    End Sub

    <Fact>
    Public Sub ProductKeyShowsWhatTheTerminalHolds()
        Dim f As New ProductKey
        File.WriteAllText(Path.Combine(State, "productkey.txt"), "7Q2M-81XC-40PL-Z9RT")
        Assert.Equal("", Run(f, "bnOK"))
        Assert.Equal("7Q2M-81XC-40PL-Z9RT", f.tbValue.Text)
    End Sub

    <Fact>
    Public Sub UserIDIsSentToTheTerminal()
        Dim f As New sfrmUserID
        f.Show()
        f.tbUserID.Text = "OPERATOR7"
        Assert.Equal("OK. ", Run(f, "bnOK"))
        Assert.Equal("OPERATOR7", File.ReadAllText(Path.Combine(State, "userid.txt")))
    End Sub

    <Fact>
    Public Sub WrongPasswordSendsNoUserID()
        Dim f As New sfrmUserID
        File.WriteAllText(Path.Combine(State, "userid.txt"), "OPERATOR1")
        f.Show()
        f.tbUserID.Text = "INTRUDER"
        Assert.Equal("Failed! ", Run(f, "bnOK", "WRONG"))
        Assert.Equal("OPERATOR1", File.ReadAllText(Path.Combine(State, "userid.txt")))
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsNoKernelVersion()
        Dim f As New sfrmKernelVersion
        Assert.Equal("Failed! ", Run(f, "bnOK", "WRONG"))
        Assert.Equal("", f.tbValue.Text)
    End Sub

    <Fact>
    Public Sub PortThatWillNotOpenGivesTheLinkMessage()
        Assert.StartsWith("Communications failed to establish.", Run(New ProductKey, "bnOK", Port:=""))
    End Sub

    ''' <summary>
    ''' Download > Program as the user starts it: the template from Default.mag with menu 0's
    ''' caption and form 0's first prompt set, then sfrmDownload through Run with Password.
    ''' </summary>
    Private Sub ClickDownload(ByVal Password As String, Optional ByVal Caption As String = "STOCK TAKING")
        TemplateFileTests.StartAsMain()
        dMenu(0).Caption = Caption
        dForm(0).Prompt(0) = "Item No."
        Run(New sfrmDownload, "bnOK", Password)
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
        Assert.Equal(M, T.Skip(10163).Take(128))
    End Sub

    ''' <summary>
    ''' A caption character above 128 goes out in the culture's code page: one byte in German, and
    ''' "?" in Japanese when Shift-JIS lacks it.
    ''' </summary>
    <Fact>
    Public Sub DownloadProgramSendsCaptionsInTheCulturesCodePage()
        Dim Culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            For Each Sent In {New String() {"de-DE", "ÄNDERN", "C4"}, New String() {"ja-JP", "éTAT", "3F"}}
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Sent(0))
                File.Delete(Path.Combine(State, "template.bin"))
                ClickDownload(Space(10), Sent(1))
                For i = 1 To 50
                    If File.Exists(Path.Combine(State, "template.bin")) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.Equal(CByte("&H" & Sent(2)), Held("template.bin")(1))
                Assert.Equal(Text.Encoding.ASCII.GetBytes(Sent(1).Substring(1)), Held("template.bin").Skip(2).Take(Sent(1).Length - 1))
            Next
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub DownloadProgramWithWrongPasswordSendsNothing()
        ClickDownload("wrong")
        Threading.Thread.Sleep(500)
        Assert.False(File.Exists(Path.Combine(State, "template.bin")))
    End Sub
End Class
