''' <summary>
''' Fills the About dialog's caption and labels from the assembly information, choosing Traditional
''' Chinese, Simplified Chinese or English text by the application culture, and closes when OK is
''' clicked.
''' </summary>
Public Class AboutBox

    ''' <summary>
    ''' Shows the assembly information set in BCP8000.vbproj.
    ''' </summary>
    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only these two exact culture names get Chinese captions, so any other culture, other
        ' Chinese regions included, falls to English.
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Me.Text = "關於 " & My.Application.Info.Title
                Me.LabelVersion.Text = "版本 " & My.Application.Info.Version.ToString
            Case "Chinese (People's Republic of China)"
                Me.Text = "关于 " & My.Application.Info.Title
                Me.LabelVersion.Text = "版本 " & My.Application.Info.Version.ToString
            Case Else
                Me.Text = "About " & My.Application.Info.Title
                Me.LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        End Select
        ' These three labels take the assembly text unchanged, whatever the culture.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
