' Copies the template editor's controls into the dForm entry picked by CurrentForm, and puts
' working settings back from saved copies. SaveCurrentForm reads the combo indexes, prompt text
' and min/max length boxes for the eight field rows into dForm(CurrentForm). The tab handler calls
' it when the user leaves tab 0, and calls the menu and lookup savers when leaving tabs 1 and 2.
' RestoreVal overwrites dMenu, dForm, M, StartFrom and both delimiters with their b-prefixed and N
' copies. The MaxLength handler caps each length box at 50 while typing, so SaveCurrentForm always
' sees a value that fits in a byte.
Partial Public Class frmMenuForm
#Region "   Forms Template Procedures   "

    Private Sub SaveCurrentForm()
        ' Indexes 0 to 10 are stored unchanged, and higher ones are shifted up by 118: index 10
        ' stores 10, index 11 stores 129. IIf returns Object, so the result is converted only when
        ' it is assigned.
        dForm(CurrentForm).Esc = IIf(cbESC.SelectedIndex > 10, 118 + cbESC.SelectedIndex, cbESC.SelectedIndex)
        dForm(CurrentForm).NextItem = IIf(cbNext.SelectedIndex > 10, 118 + cbNext.SelectedIndex, cbNext.SelectedIndex)
        ' A combo box with no selection gives SelectedIndex -1, which does not fit these Byte
        ' fields and throws OverflowException.
        dForm(CurrentForm).DateStamp = cbDateStamp.SelectedIndex
        dForm(CurrentForm).TimeStamp = cbTimeStamp.SelectedIndex
        dForm(CurrentForm).Record = cbRecord.SelectedIndex
        dForm(CurrentForm).Lookup = cbLookup.SelectedIndex
        ' Each of the eight rows stores the raw combo index, so the list order of these combos
        ' must match the codes that dForm consumers expect.
        dForm(CurrentForm).DataType(0) = DataType1.SelectedIndex
        dForm(CurrentForm).DataType(1) = DataType2.SelectedIndex
        dForm(CurrentForm).DataType(2) = DataType3.SelectedIndex
        dForm(CurrentForm).DataType(3) = DataType4.SelectedIndex
        dForm(CurrentForm).DataType(4) = DataType5.SelectedIndex
        dForm(CurrentForm).DataType(5) = DataType6.SelectedIndex
        dForm(CurrentForm).DataType(6) = DataType7.SelectedIndex
        dForm(CurrentForm).DataType(7) = DataType8.SelectedIndex
        ' Prompt text is stored exactly as typed, with no trimming or length check.
        dForm(CurrentForm).Prompt(0) = Prompt1.Text
        dForm(CurrentForm).Prompt(1) = Prompt2.Text
        dForm(CurrentForm).Prompt(2) = Prompt3.Text
        dForm(CurrentForm).Prompt(3) = Prompt4.Text
        dForm(CurrentForm).Prompt(4) = Prompt5.Text
        dForm(CurrentForm).Prompt(5) = Prompt6.Text
        dForm(CurrentForm).Prompt(6) = Prompt7.Text
        dForm(CurrentForm).Prompt(7) = Prompt8.Text
        dForm(CurrentForm).InputSource(0) = DataSource1.SelectedIndex
        dForm(CurrentForm).InputSource(1) = DataSource2.SelectedIndex
        dForm(CurrentForm).InputSource(2) = DataSource3.SelectedIndex
        dForm(CurrentForm).InputSource(3) = DataSource4.SelectedIndex
        dForm(CurrentForm).InputSource(4) = DataSource5.SelectedIndex
        dForm(CurrentForm).InputSource(5) = DataSource6.SelectedIndex
        dForm(CurrentForm).InputSource(6) = DataSource7.SelectedIndex
        dForm(CurrentForm).InputSource(7) = DataSource8.SelectedIndex
        ' An empty box stores 0. Otherwise Val reads the leading number and ignores the rest, so
        ' "12ab" stores 12, and "ab" gives 0. CByte rounds fractions to the nearest even integer,
        ' so "2.5" stores 2.
        dForm(CurrentForm).MaxLength(0) = IIf(MaxLength1.Text = "", 0, CByte(Val(MaxLength1.Text)))
        dForm(CurrentForm).MaxLength(1) = IIf(MaxLength2.Text = "", 0, CByte(Val(MaxLength2.Text)))
        dForm(CurrentForm).MaxLength(2) = IIf(MaxLength3.Text = "", 0, CByte(Val(MaxLength3.Text)))
        dForm(CurrentForm).MaxLength(3) = IIf(MaxLength4.Text = "", 0, CByte(Val(MaxLength4.Text)))
        dForm(CurrentForm).MaxLength(4) = IIf(MaxLength5.Text = "", 0, CByte(Val(MaxLength5.Text)))
        dForm(CurrentForm).MaxLength(5) = IIf(MaxLength6.Text = "", 0, CByte(Val(MaxLength6.Text)))
        dForm(CurrentForm).MaxLength(6) = IIf(MaxLength7.Text = "", 0, CByte(Val(MaxLength7.Text)))
        dForm(CurrentForm).MaxLength(7) = IIf(MaxLength8.Text = "", 0, CByte(Val(MaxLength8.Text)))
        ' MinLength has no 50 cap like MaxLength. A value above 255 makes CByte throw
        ' OverflowException, and nothing checks that it stays at or below MaxLength.
        dForm(CurrentForm).MinLength(0) = IIf(MinLength1.Text = "", 0, CByte(Val(MinLength1.Text)))
        dForm(CurrentForm).MinLength(1) = IIf(MinLength2.Text = "", 0, CByte(Val(MinLength2.Text)))
        dForm(CurrentForm).MinLength(2) = IIf(MinLength3.Text = "", 0, CByte(Val(MinLength3.Text)))
        dForm(CurrentForm).MinLength(3) = IIf(MinLength4.Text = "", 0, CByte(Val(MinLength4.Text)))
        dForm(CurrentForm).MinLength(4) = IIf(MinLength5.Text = "", 0, CByte(Val(MinLength5.Text)))
        dForm(CurrentForm).MinLength(5) = IIf(MinLength6.Text = "", 0, CByte(Val(MinLength6.Text)))
        dForm(CurrentForm).MinLength(6) = IIf(MinLength7.Text = "", 0, CByte(Val(MinLength7.Text)))
        dForm(CurrentForm).MinLength(7) = IIf(MinLength8.Text = "", 0, CByte(Val(MinLength8.Text)))
        dForm(CurrentForm).LookupField(0) = cbLookup1.SelectedIndex
        dForm(CurrentForm).LookupField(1) = cbLookup2.SelectedIndex
        dForm(CurrentForm).LookupField(2) = cbLookup3.SelectedIndex
        dForm(CurrentForm).LookupField(3) = cbLookup4.SelectedIndex
        dForm(CurrentForm).LookupField(4) = cbLookup5.SelectedIndex
        dForm(CurrentForm).LookupField(5) = cbLookup6.SelectedIndex
        dForm(CurrentForm).LookupField(6) = cbLookup7.SelectedIndex
        dForm(CurrentForm).LookupField(7) = cbLookup8.SelectedIndex
    End Sub

    Private Sub tbcAPTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbcAPTemplate.SelectedIndexChanged
        ' MyTab still holds the tab being left, so that tab's controls are saved before MyTab
        ' moves to the new selection. Swapping these steps would save the wrong page. Only tabs 0,
        ' 1 and 2 are saved here. While mFirst is set, as when Load selects tab 0 in an editor
        ' opened again, the controls still hold the last session and nothing is saved.
        If Not mFirst Then
            If MyTab = 0 Then SaveCurrentForm()
            If MyTab = 1 Then SaveCurrentMenu()
            If MyTab = 2 Then SaveCurrentLookup()
        End If
        MyTab = tbcAPTemplate.SelectedIndex
    End Sub

    Private Sub RestoreVal()
        Dim i As Integer
        ' Indexes 0 to 9 cover the ten menu and form slots that the backups hold. A backup array
        ' with fewer entries would throw IndexOutOfRangeException here.
        For i = 0 To 9
            dMenu(i) = bMenu(i)
            dForm(i) = bForm(i)
        Next

        StartFrom = bStartFrom
        Delimiter1 = bDelimiter1
        Delimiter2 = bDelimiter2
        ' Copies all 128 entries of N into M, one element at a time.
        For i = 0 To 127
            M(i) = N(i)
        Next

    End Sub

    ''' <summary>
    ''' One handler serves all eight boxes and checks every box on each change, not just the sender.
    ''' Writing "50" raises TextChanged again, but that pass finds nothing above 50 and stops.
    ''' Example: typing "75" gives Val 75, which is more than 50, so the box becomes "50".
    ''' </summary>
    Private Sub MaxLength1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaxLength1.TextChanged, MaxLength2.TextChanged, MaxLength3.TextChanged, MaxLength4.TextChanged, MaxLength5.TextChanged, MaxLength6.TextChanged, MaxLength7.TextChanged, MaxLength8.TextChanged
        If Val(MaxLength1.Text) > 50 Then MaxLength1.Text = "50"
        If Val(MaxLength2.Text) > 50 Then MaxLength2.Text = "50"
        If Val(MaxLength3.Text) > 50 Then MaxLength3.Text = "50"
        If Val(MaxLength4.Text) > 50 Then MaxLength4.Text = "50"
        If Val(MaxLength5.Text) > 50 Then MaxLength5.Text = "50"
        If Val(MaxLength6.Text) > 50 Then MaxLength6.Text = "50"
        If Val(MaxLength7.Text) > 50 Then MaxLength7.Text = "50"
        If Val(MaxLength8.Text) > 50 Then MaxLength8.Text = "50"
    End Sub

#End Region

End Class
