' Every test here works on the program's shared globals (Module1), so none may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The start (Default.mag through SetDefaultVal) and the template files written by SaveCurrentVal
''' and read back by LoadVal.
''' </summary>
Public Class TemplateFileTests
    ''' <summary>
    ''' Creates the slots as Main does and loads the Default.mag shipped next to the program.
    ''' </summary>
    Public Shared Sub StartAsMain()
        ' Ten menu and form slots and three lookup slots, matching the highest indexes used in the
        ' tests (9 and 2).
        For i = 0 To 9
            dMenu(i) = New MenuArchive
            dForm(i) = New FormArchive
        Next
        For i = 0 To 2
            dLookup(i) = New LookupArchive
        Next
        MyAppPath = My.Computer.FileSystem.CurrentDirectory + "\"
        Assert.True(SetDefaultVal())
    End Sub

    <Fact>
    Public Sub StartReadsShippedDefault()
        ' Cleared first so the later check of M(0) proves the value came from Default.mag and not
        ' from an earlier test.
        M(0) = 0
        StartAsMain()
        Assert.Equal(CByte(&H81), StartFrom)
        Assert.Equal(CByte(&H2C), Delimiter1)
        Assert.Equal(CByte(&H11), M(0))
        Assert.Equal("", dMenu(9).Item(9))
        Assert.Equal("", dForm(9).LeadCode(7))
        Assert.Equal(CByte(1), dForm(9).yProperity(0, 7))
        Assert.Equal(0, dLookup(2).MemberLength)
    End Sub

    <Fact>
    Public Sub DefaultOfAnotherLengthStopsTheStart()
        ' In a new empty folder SetDefaultVal fails for lack of Default.mag, then again once the
        ' shipped text carries one extra "00," entry.
        Dim dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(dir)
        MyAppPath = dir + Path.DirectorySeparatorChar
        Assert.False(SetDefaultVal())
        File.WriteAllText(Path.Combine(dir, "Default.mag"), File.ReadAllText("Default.mag") + "00,")
        Assert.False(SetDefaultVal())
    End Sub

    <Fact>
    Public Sub SavedTemplateLoadsBack()
        StartAsMain()
        dMenu(3).Caption = "Stock"
        dMenu(3).NextItem(2) = &H81
        dForm(2).Prompt(1) = "Qty"
        dForm(2).DataType(1) = &HC
        dForm(2).xProperity(0, 1) = 5
        dForm(2).LeadCode(0) = "A1"
        dForm(2).Align(7) = 1
        ' 300 does not fit in a byte, so the round trip must keep these values wider than one
        ' byte.
        dLookup(1).MemberLength = 300
        dLookup(1).FieldOffset(3) = 300
        M(5) = &H7
        ' The .apg extension is the case in which LoadVal restores M from the file.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() + ".apg")
        Assert.True(SaveCurrentVal(file))
        ' Resetting to the defaults, and clearing M(5) apart from that, means each assertion after
        ' LoadVal can only pass through the load.
        StartAsMain()
        M(5) = 0
        Assert.True(LoadVal(file))
        Assert.Equal("Stock", dMenu(3).Caption)
        Assert.Equal(CByte(&H81), dMenu(3).NextItem(2))
        Assert.Equal("Qty", dForm(2).Prompt(1))
        Assert.Equal(CByte(5), dForm(2).xProperity(0, 1))
        Assert.Equal("A1", dForm(2).LeadCode(0))
        Assert.Equal(CByte(1), dForm(2).Align(7))
        Assert.Equal(300, dLookup(1).MemberLength)
        Assert.Equal(300, dLookup(1).FieldOffset(3))
        Assert.Equal(CByte(&H7), M(5))
    End Sub

    <Fact>
    Public Sub OtherThanApgTakesSettingsFromN()
        StartAsMain()
        ' With a .dat extension the saved 7 does not come back; M(5) ends equal to N(5).
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() + ".dat")
        M(5) = &H7
        Assert.True(SaveCurrentVal(file))
        Assert.True(LoadVal(file))
        Assert.Equal(N(5), M(5))
    End Sub
End Class
