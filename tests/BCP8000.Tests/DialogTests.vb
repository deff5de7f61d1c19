''' <summary>
''' About, Kernel Version, User ID and Product Key, each driven through its own Load and button
''' handlers against the terminal stand-in, whose state folder is then read or checked.
''' </summary>
Public Class DialogTests
    Implements IClassFixture(Of TerminalLink)

    Private ReadOnly Link As TerminalLink

    Public Sub New(ByVal Link As TerminalLink)
        Me.Link = Link
    End Sub

    ''' <summary>
    ''' Shows the dialog (its Load lists the ports), picks the port (none if it is not listed) at 19200, types the password,
    ''' clicks bnOK and returns the text of the message box the click opens ("" if none). A timer
    ''' closes the box, as a user would.
    ''' </summary>
    Private Function Run(ByVal f As Form, ByVal Port As String, ByVal Password As String) As String
        Dim Shown As String = ""
        Dim t As New Timer With {.Interval = 300}
        f.Show()
        With CType(f.Controls("cbbCOMPorts"), ComboBox)
            .SelectedIndex = .FindStringExact(Port)
        End With
        CType(f.Controls("ComboBox1"), ComboBox).Text = "19200"
        f.Controls("tbPassword").Text = Password
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim Box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               Shown = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)
                               Box.Close()
                           End Sub
        t.Start()
        CType(f.Controls("bnOK"), Button).PerformClick()
        t.Stop()
        f.Close()
        Return Shown
    End Function

    <Fact>
    Public Sub KernelVersionShowsWhatTheTerminalHolds()
        Dim f As New BCP8000.sfrmKernelVersion
        File.WriteAllText(Path.Combine(Link.State, "version.txt"), "3.41")
        Assert.Equal("", Run(f, Link.Port, Space(10)))
        Assert.Equal("3.41", f.tbVersion.Text)
    End Sub

    <Fact>
    Public Sub ProductKeyShowsWhatTheTerminalHolds()
        Dim f As New BCP8000.ProductKey
        File.WriteAllText(Path.Combine(Link.State, "productkey.txt"), "7Q2M-81XC-40PL-Z9RT")
        Assert.Equal("", Run(f, Link.Port, Space(10)))
        Assert.Equal("7Q2M-81XC-40PL-Z9RT", f.tbProductKey.Text)
    End Sub

    <Fact>
    Public Sub UserIDIsSentToTheTerminal()
        Dim f As New BCP8000.sfrmUserID
        f.Show()
        f.tbUserID.Text = "OPERATOR7"
        Assert.Equal("OK. ", Run(f, Link.Port, Space(10)))
        Assert.Equal("OPERATOR7", File.ReadAllText(Path.Combine(Link.State, "userid.txt")))
    End Sub

    <Fact>
    Public Sub WrongPasswordSendsNoUserID()
        Dim f As New BCP8000.sfrmUserID
        File.WriteAllText(Path.Combine(Link.State, "userid.txt"), "OPERATOR1")
        f.Show()
        f.tbUserID.Text = "INTRUDER"
        Assert.Equal("Failed! ", Run(f, Link.Port, "WRONG"))
        Assert.Equal("OPERATOR1", File.ReadAllText(Path.Combine(Link.State, "userid.txt")))
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsNoKernelVersion()
        Dim f As New BCP8000.sfrmKernelVersion
        Assert.Equal("Failed! ", Run(f, Link.Port, "WRONG"))
        Assert.Equal("", f.tbVersion.Text)
    End Sub

    <Fact>
    Public Sub PortThatWillNotOpenGivesTheLinkMessage()
        Assert.StartsWith("Communications failed to establish.", Run(New BCP8000.ProductKey, "", Space(10)))
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        Dim f As New BCP8000.AboutBox
        f.Show()
        Assert.Equal("About BCP8000", f.Text)
        Assert.Equal("Version 1.0.0.0", f.LabelVersion.Text)
        f.OKButton.PerformClick()
        Assert.False(f.Visible)
    End Sub
End Class

''' <summary>
''' Starts the terminal stand-in with stubs/terminal.sh on /dev/ttyUSB3 and a fresh state folder
''' for the dialog tests, and stops it when they are done. Mono must run with LD_PRELOAD set to
''' stubs/ptyshim/ptyshim.so for the dialogs to open the link.
''' </summary>
Public Class TerminalLink
    Implements IDisposable

    Public ReadOnly Port As String = "/dev/ttyUSB3"
    Public ReadOnly State As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        TerminalLinkTests.Script(Port & " " & State)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TerminalLinkTests.Script("stop " & State)
        Directory.Delete(State, True)
    End Sub
End Class
