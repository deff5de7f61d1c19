''' <summary>
''' The About box, through its own Load and OK handlers. The dialogs that use the link are tested
''' in TerminalLinkTests.
''' </summary>
Public Class DialogTests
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
