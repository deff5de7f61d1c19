''' <summary>
''' The template editor (frmMenuForm) and the dialogs it opens, driven through their own handlers
''' under Xvfb. Message boxes and the key pad are answered by Click.
''' </summary>
Public Class EditorTests
    ''' <summary>
    ''' The editor shown over the current tables, as New and Open show it.
    ''' </summary>
    Private Shared Function OpenEditor() As frmMenuForm
        ' Both flags are raised on every call, so each test's editor loads in the same state,
        ' whatever an earlier test left behind.
        mFirst = True
        mFirstForm = True
        OpenEditor = New frmMenuForm
        OpenEditor.Show()
    End Function

    ''' <summary>
    ''' The form's control of that name, private ones included.
    ''' </summary>
    Private Shared Function C(ByVal f As Form, ByVal name As String) As Object
        ' The True argument searches nested containers such as tab pages. Index 0 throws when no
        ' control has that name. The Object result lets callers use SelectedIndex or Text through
        ' late binding.
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Clicks the button captioned cap in the next modal dialog, typing code into it first (the
    ''' key pad takes its code from its title).
    ''' </summary>
    Private Shared Sub Click(ByVal cap As String, Optional ByVal code As String = "")
        ' The test's own thread is blocked inside ShowDialog while a dialog is up, so a forms
        ' timer polls every 50 ms from within the dialog's message loop.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   For Each b As Button In f.Controls.OfType(Of Button)()
                                       ' Only modal forms count, and the ampersand is dropped so
                                       ' "&OK" matches "OK". The timer stops before the click, so
                                       ' one Click answers exactly one dialog.
                                       If f.Modal And b.Text.Replace("&", "") = cap Then
                                           t.Stop()
                                           If code <> "" Then f.Text = code
                                           b.PerformClick()
                                           ' If no matching dialog has appeared yet, the timer
                                           ' keeps ticking and answers the next one that does.
                                           Exit Sub
                                       End If
                                   Next
                               Next
                           End Sub
        t.Start()
    End Sub

    Private Shared Function SaveSetting(ByVal f As frmMenuForm) As Boolean
        ' SaveSetting is private, so it is reached by reflection. Its Object result converts to
        ' the Boolean the tests assert on.
        Return GetType(frmMenuForm).GetMethod("SaveSetting", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
    End Function

    Private Shared Function TempApg() As String
        ' A fresh GUID name keeps the files of separate tests and runs apart.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() + ".apg")
    End Function

    <Fact>
    Public Sub OkStoresEveryTab()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        C(f, "DataType1").SelectedIndex = 2
        C(f, "Prompt1").Text = "Qty"
        C(f, "tbcAPTemplate").SelectedIndex = 1
        C(f, "tbCaption").Text = "Main"
        ' Index 11 is expected to be stored as NextItem 129, as checked below.
        C(f, "cbNext1").SelectedIndex = 11
        C(f, "tbcAPTemplate").SelectedIndex = 2
        C(f, "TextBox24").Text = "30"
        ' Toggling rather than setting keeps the later bit check valid whatever the box started
        ' as.
        f.CheckBox21.Checked = Not f.CheckBox21.Checked
        C(f, "cbStartFrom").SelectedIndex = 1
        ' The timer must be armed before the click, because the confirmation is modal and
        ' PerformClick does not return until it is answered.
        Click("OK")
        C(f, "btOK").PerformClick()
        Assert.False(f.Visible)
        Assert.True(mModified)
        Assert.Equal("Qty", dForm(0).Prompt(0))
        Assert.Equal(CByte(2), dForm(0).DataType(0))
        Assert.Equal("Main", dMenu(0).Caption)
        Assert.Equal(CByte(129), dMenu(0).NextItem(0))
        Assert.Equal(30, dLookup(0).MemberLength)
        Assert.Equal(If(f.CheckBox21.Checked, 1, 0), M(2) And 1)
        Assert.Equal(CByte(1), StartFrom)
    End Sub

    <Fact>
    Public Sub MenuEscComesBackThroughTheFile()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        C(f, "tbcAPTemplate").SelectedIndex = 1
        ' Menu 0 gets ESC 10 and menu 1 gets ESC 11. After the save and load each menu must show
        ' its own value.
        C(f, "cbMenuESC").SelectedIndex = 10
        C(f, "cbMenuName").SelectedIndex = 1
        C(f, "cbMenuESC").SelectedIndex = 11
        Assert.True(SaveSetting(f))
        f.Close()
        Dim fn = TempApg()
        Assert.True(SaveCurrentVal(fn))
        Assert.True(LoadVal(fn))
        f = OpenEditor()
        Assert.Equal(10, C(f, "cbMenuESC").SelectedIndex)
        C(f, "cbMenuName").SelectedIndex = 1
        Assert.Equal(11, C(f, "cbMenuESC").SelectedIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub EditorOpenedAgainKeepsTheLoadedMenu()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        C(f, "tbcAPTemplate").SelectedIndex = 1
        dMenu(0).Caption = "Stock"
        mFirst = True
        mFirstForm = True
        ' Load is invoked directly on the open editor, with the flags raised, to act as a second
        ' opening over a dMenu edited in code.
        GetType(frmMenuForm).GetMethod("frmMenuForm_Load", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
        Assert.Equal("Stock", dMenu(0).Caption)
        f.Close()
    End Sub

    <Fact>
    Public Sub FailedDelimiterCheckShowsStartup()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        ' An empty delimiter makes SaveSetting fail; the armed OK dismisses its message.
        f.tbC1.Text = ""
        Click("OK")
        Assert.False(SaveSetting(f))
        Assert.Same(C(f, "tabStartup"), C(f, "tbcAPTemplate").SelectedTab)
        f.Close()
    End Sub

    <Fact>
    Public Sub FailedLengthCheckShowsItsBarcodeTab()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        ' A length of 12 fails the check; the failure must select both the Barcode tab and the
        ' sub-tab holding the field.
        f.TextBox7.Text = "12"
        Click("OK")
        Assert.False(SaveSetting(f))
        Assert.Same(C(f, "tabBarcode"), C(f, "tbcAPTemplate").SelectedTab)
        Assert.True(f.BarcodeConfig.SelectedTab.Contains(f.TextBox7))
        f.Close()
    End Sub

    <Fact>
    Public Sub CodeIdKeyRefusesACodeInUse()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        C(f, "tbcAPTemplate").SelectedIndex = 3
        f.BarcodeConfig.SelectedTab = f.tbCodeID
        f.TextBox10.Text = "5D"
        ' Two timers are armed at once: the key pad takes "5D", and the OK then answers the
        ' refusal, because 5D is already in TextBox10.
        Click("Enter", "5D")
        Click("OK")
        f.Button45.PerformClick()
        Assert.Equal("", f.TextBox9.Text)
        Click("Enter", "5E")
        f.Button45.PerformClick()
        Assert.Equal("5E", f.TextBox9.Text)
        Click("Enter", "5F")
        f.Button1.PerformClick()
        Assert.Equal("5F", f.TextBox26.Text)
        Assert.True(SaveSetting(f))
        Assert.Equal(CByte(&H5E), M(67))
        Assert.Equal(CByte(&H5F), M(53))
        f.Close()
    End Sub

    ''' <summary>
    ''' A saved three-byte data identifier (M(8) bit 0) selects the three-byte button and field.
    ''' </summary>
    <Fact>
    Public Sub LoadedIdentifierSelectsItsButtonAndField()
        TemplateFileTests.StartAsMain()
        ' M is shared by all tests, so a copy is kept and written back at the end.
        Dim Kept = CType(M.Clone(), Byte())
        M(8) = M(8) Or 1
        M(2) = M(2) Or 8
        Dim f = OpenEditor()
        Assert.True(f.RadioButton5.Checked)
        Assert.True(f.TextBox5.Enabled)
        Assert.False(f.TextBox6.Enabled)
        f.Close()
        Kept.CopyTo(M, 0)
    End Sub

    ''' <summary>
    ''' Under a double-byte code page Asc gives a negative code for such a character.
    ''' </summary>
    <Fact>
    Public Sub DoubleBytePrefixAndSuffixShowAsText()
        TemplateFileTests.StartAsMain()
        CurrentForm = 0
        CurrentLine = 0
        dForm(0).AddPrefix(0) = 1
        dForm(0).Prefix(0) = "中"
        dForm(0).AddSuffix(0) = 1
        dForm(0).Suffix(0) = "文"
        Dim Culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is restored in Finally so later tests are not left under zh-TW.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("zh-TW")
        Try
            Dim d As New sfrmPropertiesA
            d.Show()
            Assert.Equal("中", C(d, "tbPrefix").Text)
            Assert.Equal("文", C(d, "tbSurfix").Text)
            d.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    <Fact>
    Public Sub CancelNoDiscardsEdits()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        C(f, "Prompt1").Text = "Qty"
        C(f, "tbcAPTemplate").SelectedIndex = 1
        C(f, "tbCaption").Text = "Main"
        C(f, "tbcAPTemplate").SelectedIndex = 0
        ' Leaving the Menu tab has already written the caption into dMenu, so Cancel must undo a
        ' stored edit, not just a typed one.
        Assert.Equal("Main", dMenu(0).Caption)
        ' Forcing the flag makes Cancel ask; answering No must reset the caption and the prompt to
        ' empty.
        mModified = True
        Click("No")
        C(f, "btCancel").PerformClick()
        Assert.Equal("", dMenu(0).Caption)
        Assert.Equal("", dForm(0).Prompt(0))
    End Sub

    <Fact>
    Public Sub CancelYesKeepsWhatWasSaved()
        TemplateFileTests.StartAsMain()
        Dim f = OpenEditor()
        ' The starting bit is recorded, so after Yes the stored bit must be its opposite.
        Dim bit = M(2) And 1
        C(f, "tbcAPTemplate").SelectedIndex = 1
        C(f, "tbCaption").Text = "Main"
        f.CheckBox21.Checked = Not f.CheckBox21.Checked
        mModified = True
        Click("Yes")
        C(f, "btCancel").PerformClick()
        Assert.False(f.Visible)
        Assert.Equal("Main", dMenu(0).Caption)
        Assert.Equal(1 - bit, M(2) And 1)
    End Sub

    <Fact>
    Public Sub LookupDialogLeavesStringsEmpty()
        TemplateFileTests.StartAsMain()
        CurrentForm = 0
        CurrentLine = 0
        Dim d As New sfrmLookup
        d.Show()
        ' OK with nothing typed must leave both strings empty.
        d.OK_Button.PerformClick()
        Assert.Equal("", dForm(0).LeadCode(0))
        Assert.Equal("", dForm(0).InitialValue(0))
    End Sub

    <Fact>
    Public Sub VerticalTabSeparatorKeptAfterLoad()
        TemplateFileTests.StartAsMain()
        dForm(0).Prompt(0) = "a,b"
        ' The file is saved with a vertical tab as separator. mR is reset to a comma before
        ' loading, so the check proves the separator comes from the file. The second round trip
        ' shows that a prompt containing a comma survives.
        mR = Chr(11)
        Dim fn = TempApg()
        Assert.True(SaveCurrentVal(fn))
        mR = ","
        Assert.True(LoadVal(fn))
        Assert.Equal(Chr(11), mR)
        Dim fn2 = TempApg()
        Assert.True(SaveCurrentVal(fn2))
        Assert.True(LoadVal(fn2))
        Assert.Equal("a,b", dForm(0).Prompt(0))
        ' mR is shared, so the default comma is put back for later tests.
        mR = ","
    End Sub
End Class
