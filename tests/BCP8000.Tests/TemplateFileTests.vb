''' <summary>
''' The start (Default.mag through SetDefaultVal) and the template files written by SaveCurrentVal
''' and read back by LoadVal.
''' </summary>
Public Class TemplateFileTests
    <Fact>
    Public Sub StartReadsShippedDefault()
        BCP8000.Module1.dLookup(0) = New BCP8000.LookupArchive
        Assert.Equal(CByte(&H81), BCP8000.Module1.StartFrom)
    End Sub
End Class
