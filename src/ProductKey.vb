''' <summary>
''' Download > Product Key: the Kernel Version dialog, reading and showing the terminal's product
''' key instead.
''' </summary>
Public Class ProductKey
    Inherits sfrmKernelVersion

    ''' <summary>
    ''' Runs after sfrmKernelVersion's Load, so these captions replace the kernel version ones.
    ''' </summary>
    Private Sub ProductKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Product Key"
        Select Case My.Application.Culture.EnglishName
            Case "Chinese (Taiwan)"
                Me.Label3.Text = "產品金鑰:"
            Case "Chinese (People's Republic of China)"
                Me.Label3.Text = "产品密钥:"
            Case Else
                Me.Label3.Text = "Product Key :"
        End Select
    End Sub

    Protected Overrides Function Read(ByVal Password As String, ByRef Value As String) As Boolean
        Return ctrlBCP.ReadProductKey(Password, Value)
    End Function
End Class
