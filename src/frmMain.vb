''' <summary>
''' Drives the main window: a status line refreshed by a timer, six numbered labels with one
''' highlighted, arrow keys and label clicks that move the highlight, and a power key that opens a
''' popup menu of file, transfer and setting commands. MenuID holds the selection, and every change
''' to it is painted through ShowMenuItem. Program files pass between WrFile, the two file dialogs
''' and mModified: Open and New set or clear them, SaveSettings either writes straight to a known
''' path or asks for one, and Exit or New offer to save while mModified is True. Load runs first: it
''' localizes the texts, copies stored settings into fields, fills the archive arrays, calls
''' SetDefaultVal and, unless mEsc is set, cuts the window to a shaped outline.
''' </summary>
Public Class frmMain

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here instead of with a Handles clause; having both would run
        ' btPower_MouseDown twice per press and show the menu twice.
        AddHandler btPower.MouseDown, AddressOf btPower_MouseDown
    End Sub

    ''' <summary>
    ''' Builds the status line on each tick. The month text is taken as three letters starting at
    ''' (Month - 1) * 3, so month 4 starts at index 9 and gives "Apr"; TimeOfDay formats as
    ''' hours:minutes:seconds with a fraction, and its first five characters keep hours and minutes,
    ''' so 14:07:33.25 shows as 14:07.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Mo As String, Hs As String, ds As String
        Mo = "JanFebMarAprMayJunJulAugSepOctNovDec"
        Hs = System.DateTime.Now.TimeOfDay.ToString()
        ds = System.DateTime.Now.Day.ToString()
        Label8.Text = " " & Mo.Substring((System.DateTime.Now.Month - 1) * 3, 3) & "   " & ds & ", " & " " & Hs.Substring(0, 5) & "   " & "00000"
    End Sub
    ''' <summary>
    ''' Highlights the label whose number matches ID with lime text on dark green and gives the
    ''' other five the reverse; an ID outside 1 to 6 matches no case and leaves every color as it
    ''' was. Callers set MenuID first and pass it in, so this method only paints and keeps no
    ''' selection of its own.
    ''' </summary>
    Private Sub ShowMenuItem(ByVal ID As Integer)
        Select Case ID
            Case Is = 1
                Label1.ForeColor = Color.Lime
                Label1.BackColor = Color.DarkGreen
                Label2.ForeColor = Color.DarkGreen
                Label2.BackColor = Color.Lime
                Label3.ForeColor = Color.DarkGreen
                Label3.BackColor = Color.Lime
                Label4.ForeColor = Color.DarkGreen
                Label4.BackColor = Color.Lime
                Label5.ForeColor = Color.DarkGreen
                Label5.BackColor = Color.Lime
                Label6.ForeColor = Color.DarkGreen
                Label6.BackColor = Color.Lime
            Case Is = 2
                Label1.ForeColor = Color.DarkGreen
                Label1.BackColor = Color.Lime
                Label2.ForeColor = Color.Lime
                Label2.BackColor = Color.DarkGreen
                Label1.ForeColor = Color.DarkGreen
                Label1.BackColor = Color.Lime
                Label3.ForeColor = Color.DarkGreen
                Label3.BackColor = Color.Lime
                Label4.ForeColor = Color.DarkGreen
                Label4.BackColor = Color.Lime
                Label5.ForeColor = Color.DarkGreen
                Label5.BackColor = Color.Lime
                Label6.ForeColor = Color.DarkGreen
                Label6.BackColor = Color.Lime
            Case Is = 3
                Label1.ForeColor = Color.DarkGreen
                Label1.BackColor = Color.Lime
                Label3.ForeColor = Color.Lime
                Label3.BackColor = Color.DarkGreen
                Label2.ForeColor = Color.DarkGreen
                Label2.BackColor = Color.Lime
                Label4.ForeColor = Color.DarkGreen
                Label4.BackColor = Color.Lime
                Label5.ForeColor = Color.DarkGreen
                Label5.BackColor = Color.Lime
                Label6.ForeColor = Color.DarkGreen
                Label6.BackColor = Color.Lime
            Case Is = 4
                Label1.ForeColor = Color.DarkGreen
                Label1.BackColor = Color.Lime
                Label2.ForeColor = Color.DarkGreen
                Label2.BackColor = Color.Lime
                Label4.ForeColor = Color.Lime
                Label4.BackColor = Color.DarkGreen
                Label3.ForeColor = Color.DarkGreen
                Label3.BackColor = Color.Lime
                Label5.ForeColor = Color.DarkGreen
                Label5.BackColor = Color.Lime
                Label6.ForeColor = Color.DarkGreen
                Label6.BackColor = Color.Lime
            Case Is = 5
                Label1.ForeColor = Color.DarkGreen
                Label1.BackColor = Color.Lime
                Label2.ForeColor = Color.DarkGreen
                Label2.BackColor = Color.Lime
                Label3.ForeColor = Color.DarkGreen
                Label3.BackColor = Color.Lime
                Label5.ForeColor = Color.Lime
                Label5.BackColor = Color.DarkGreen
                Label4.ForeColor = Color.DarkGreen
                Label4.BackColor = Color.Lime
                Label6.ForeColor = Color.DarkGreen
                Label6.BackColor = Color.Lime
            Case Is = 6
                Label2.ForeColor = Color.DarkGreen
                Label2.BackColor = Color.Lime
                Label3.ForeColor = Color.DarkGreen
                Label3.BackColor = Color.Lime
                Label4.ForeColor = Color.DarkGreen
                Label4.BackColor = Color.Lime
                Label6.ForeColor = Color.Lime
                Label6.BackColor = Color.DarkGreen
                Label1.ForeColor = Color.DarkGreen
                Label1.BackColor = Color.Lime
                Label5.ForeColor = Color.DarkGreen
                Label5.BackColor = Color.Lime
        End Select
        ' DoEvents lets the queued repaints of the recolored labels run before the handler
        ' returns, so the new highlight shows at once.
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Any mouse button moves the selection down, wrapping from 6 back to 1; only the left button
    ''' also shifts the key one pixel right and down so it looks pressed, and MouseUp shifts it
    ''' back. With MenuID at 6 a press gives 1 and highlights Label1.
    ''' </summary>
    Private Sub btDownArrow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btDownArrow.MouseDown
        If e.Button = MouseButtons.Left Then
            btDownArrow.Left = btDownArrow.Left + 1
            btDownArrow.Top = btDownArrow.Top + 1
        End If
        If MenuID = 6 Then
            MenuID = 1
        Else
            MenuID = MenuID + 1
        End If
        ShowMenuItem(MenuID)
    End Sub
    ''' <summary>
    ''' Undoes the one-pixel shift from MouseDown; it checks the same button, so a right press and
    ''' release leave the key where it was.
    ''' </summary>
    Private Sub btDownArrow_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btDownArrow.MouseUp
        If e.Button = MouseButtons.Left Then
            btDownArrow.Left = btDownArrow.Left - 1
            btDownArrow.Top = btDownArrow.Top - 1
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the down arrow: the selection moves up and wraps from 1 to 6, so with MenuID at 1
    ''' a press highlights Label6.
    ''' </summary>
    Private Sub btUpArrow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btUpArrow.MouseDown
        If e.Button = MouseButtons.Left Then
            btUpArrow.Left = btUpArrow.Left + 1
            btUpArrow.Top = btUpArrow.Top + 1
        End If
        If MenuID = 1 Then
            MenuID = 6
        Else
            MenuID = MenuID - 1
        End If
        ShowMenuItem(MenuID)
    End Sub
    Private Sub btUpArrow_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btUpArrow.MouseUp
        If e.Button = MouseButtons.Left Then
            btUpArrow.Left = btUpArrow.Left - 1
            btUpArrow.Top = btUpArrow.Top - 1
        End If
    End Sub

    ''' <summary>
    ''' The power key looks pressed like the other keys and opens the program's menu at the key.
    ''' </summary>
    Private Sub btPower_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            btPower.Left = btPower.Left + 1
            btPower.Top = btPower.Top + 1
        End If
        ' e.Location is relative to btPower, and showing the menu against the key places it at the
        ' exact point clicked inside it; the menu opens for any mouse button, while only the left
        ' one shifts the key.
        PopupMenuStrip.Show(btPower, e.Location)
    End Sub
    Private Sub btPower_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btPower.MouseUp
        If e.Button = MouseButtons.Left Then
            btPower.Left = btPower.Left - 1
            btPower.Top = btPower.Top - 1
        End If
    End Sub
    ''' <summary>
    ''' Writes the port, baud rate, file name and password choice to user settings before anything
    ''' else, so they persist even if the save question is answered No. The password is stored only
    ''' while mPswdM is True; otherwise an empty string replaces it.
    ''' </summary>
    Private Sub exitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitToolStripMenuItem.Click

        '＊＊＊ Save Settings
        '=======================================================
        My.Settings.mPassword = IIf(mPswdM, mPassword, "")
        My.Settings.mPswdM = mPswdM
        My.Settings.mBaudRate = cBaudRate
        My.Settings.mComPort = MyCOMPort
        My.Settings.lFileName = lFileName
        My.Settings.Save()
        '*************************************************
        'Saving Menus data
        If mModified = True Then
            Dim myCulture As String
            myCulture = My.Application.Culture.EnglishName
            If myCulture = "Chinese (Taiwan)" Then
                If MsgBox("儲存目前的應用程式？(Y/N) ", MsgBoxStyle.YesNo, "Application Generation") = MsgBoxResult.Yes Then
                    SaveSettings(WrFile)
                End If
            ElseIf myCulture = "Chinese (People's Republic of China)" Then
                If MsgBox("储存目前的应用程序？(Y/N) ", MsgBoxStyle.YesNo, "Application Generation") = MsgBoxResult.Yes Then
                    SaveSettings(WrFile)
                End If
            Else
                If MsgBox("Save Current Program ?(Y/N) ", MsgBoxStyle.YesNo, "Application Generation") = MsgBoxResult.Yes Then
                    SaveSettings(WrFile)
                End If
            End If
        End If
        End
    End Sub
    ''' <summary>
    ''' F12 and F11 store mEsc as True or False, save settings and close the window. Load reads mEsc
    ''' at the next start: False cuts the window to the shaped outline, True keeps the plain
    ''' rectangle. This path does not pass through the Exit item, so the port, baud rate, file name
    ''' and password are not written and no save question is asked.
    ''' </summary>
    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F12 Then
            My.Settings.mEsc = True
            My.Settings.Save()
            Me.Close()
        ElseIf e.KeyCode = Keys.F11 Then
            My.Settings.mEsc = False
            My.Settings.Save()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Only the exact English culture names "Chinese (Taiwan)" and "Chinese (People's Republic of
    ''' China)" select Chinese texts; any other culture gets English. After that the order matters:
    ''' settings are reloaded and copied into fields, the arrays are filled, and only then is
    ''' SetDefaultVal called.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '=======================================================
        Dim myCulture As String
        Dim myMenuShape As New System.Drawing.Drawing2D.GraphicsPath
        Dim i As Integer

        myCulture = My.Application.Culture.EnglishName
        If myCulture = "Chinese (Taiwan)" Then
            newToolStripMenuItem.Text = "開新檔案 (S-&N)"
            openToolStripMenuItem.Text = "開啟舊檔 (S-&O)"
            saveToolStripMenuItem.Text = "儲存檔案 (S-&S)"
            saveAsToolStripMenuItem.Text = "另存新檔 (S-&A)"
            editToolStripMenuItem.Text = "編輯檔案 (S-&E)"
            downloadProgramToolStripMenuItem.Text = "傳送 (S-&D)"
            ProgramToolStripMenuItem.Text = "程式 (S-&P)"
            ToolStripMenuItem2.Text = "索引檔案 (S-&L)"
            SToolStripMenuItem.Text = "設定 (S-&S)"
            ChangePasswordToolStripMenuItem.Text = "修改密碼 (S-&C)"
            UpdateKernelToolStripMenuItem.Text = "系統更新 (S-&U)"
            FirmwareVersionToolStripMenuItem.Text = "系統版本 (S-&K)"
            UerToolStripMenuItem.Text = "用戶帳號 (S-&I)"
            receiveDataToolStripMenuItem.Text = "接收資料 (S-&R)"
            aboutToolStripMenuItem.Text = "關於 (S-&A)"
            exitToolStripMenuItem.Text = "結束離開 (S-&X)"
            ToolStripMenuItem4.Text = "產品金鑰"
            Label1.Text = "1.收集資料"
            Label2.Text = "2.上傳資料"
            Label3.Text = "3.瀏覽資料"
            Label4.Text = "4.刪除資料"
            Label5.Text = "5.系統工具"
            Label6.Text = "6.下載"

        ElseIf myCulture = "Chinese (People's Republic of China)" Then
            newToolStripMenuItem.Text = "开新档案(S-&N)"
            openToolStripMenuItem.Text = "开启旧档(S-&O)"
            saveToolStripMenuItem.Text = "储存档案(S-&S)"
            saveAsToolStripMenuItem.Text = "另存新檔(S-&A)"
            editToolStripMenuItem.Text = "编辑档案(S-&E)"
            downloadProgramToolStripMenuItem.Text = "传送(S-&D)"
            ProgramToolStripMenuItem.Text = "程序(S-&P)"
            ToolStripMenuItem2.Text = "索引档案(S-&L)"
            SToolStripMenuItem.Text = "设定(S-&S)"
            ChangePasswordToolStripMenuItem.Text = "修改密码(S-&C)"
            UpdateKernelToolStripMenuItem.Text = "系统更新(S-&U)"
            FirmwareVersionToolStripMenuItem.Text = "系统版本(S-&K)"
            UerToolStripMenuItem.Text = "用户账号(S-&I)"
            receiveDataToolStripMenuItem.Text = "接收数据(S-&R)"
            aboutToolStripMenuItem.Text = "关于(S-&A)"
            exitToolStripMenuItem.Text = "结束离开(S-&X)"
            ToolStripMenuItem4.Text = "产品密钥"
            Label1.Text = "1.收集资料"
            Label2.Text = "2.上传资料"
            Label3.Text = "3.浏览数据"
            Label4.Text = "4.删除数据"
            Label5.Text = "5.系统工具"
            Label6.Text = "6.下载"
        Else
            newToolStripMenuItem.Text = "&New"
            openToolStripMenuItem.Text = "&Open"
            saveToolStripMenuItem.Text = "&Save"
            saveAsToolStripMenuItem.Text = "Save &As"
            editToolStripMenuItem.Text = "&Edit"
            downloadProgramToolStripMenuItem.Text = "&Download"
            ProgramToolStripMenuItem.Text = "&Program"
            ToolStripMenuItem2.Text = "&Lookup file"
            SToolStripMenuItem.Text = "&Settings"
            ChangePasswordToolStripMenuItem.Text = "&Change Password"
            UpdateKernelToolStripMenuItem.Text = "&Update Kernel"
            FirmwareVersionToolStripMenuItem.Text = "&Kernel Version"
            UerToolStripMenuItem.Text = "User &ID"
            receiveDataToolStripMenuItem.Text = "&Receive Data"
            aboutToolStripMenuItem.Text = "&About"
            exitToolStripMenuItem.Text = "E&xit"
            ToolStripMenuItem4.Text = "Product Key"
            Label1.Text = "1.Collect"
            Label2.Text = "2.Upload"
            Label3.Text = "3.Browse"
            Label4.Text = "4.Delete"
            Label5.Text = "5.Utilities"
            Label6.Text = "6.Download"
        End If
        '*************************************************
        '＊＊＊＊Load Settings 
        My.Settings.Reload()
        mPassword = My.Settings.mPassword
        mPswdM = My.Settings.mPswdM
        cBaudRate = My.Settings.mBaudRate
        MyCOMPort = My.Settings.mComPort
        lFileName = My.Settings.lFileName
        mR = My.Settings.mReservedWord
        '=======================================================
        '*************************************************
        For i = 0 To 9
            dMenu(i) = New MenuArchive
            dForm(i) = New FormArchive
        Next
        For i = 0 To 2
            dLookup(i) = New LookupArchive
        Next
        '=======================================================
        If SetDefaultVal() = False Then
            myCulture = My.Application.Culture.EnglishName
            If myCulture = "Chinese (Taiwan)" Then
                MsgBox("無法開啟檔案 'Default.mag', 程式停止 !", MsgBoxStyle.Critical)
            ElseIf myCulture = "Chinese (People's Republic of China)" Then
                MsgBox("无法开启档案'Default.mag', 程序停止!", MsgBoxStyle.Critical)
            Else
                MsgBox("Cannot open file 'Default.mag', Program terminate !", MsgBoxStyle.Critical)
            End If
            End
        End If
        '=======================================================
        MyAppPath = My.Computer.FileSystem.CurrentDirectory & "\"
        ' Sizes the window to its background image, which must be set; the outline points below,
        ' reaching x 227 and y 507, are in the same window pixels.
        Me.Size = Me.BackgroundImage.Size()


        ' When mEsc is False the window is clipped to a closed outline of 22 straight segments
        ' that starts at (115, 1) near the top middle, runs left and down the left side to the
        ' bottom point (114, 507), then climbs the right side back to the start; pixels outside it
        ' are neither drawn nor clickable.
        If My.Settings.mEsc = False Then
            myMenuShape.AddLine(115, 1, 67, 2)                '-- up line
            myMenuShape.AddLine(67, 2, 20, 8)                 '-- up left line
            myMenuShape.AddLine(20, 8, 10, 14)                '-- up left line
            myMenuShape.AddLine(10, 14, 3, 107)               '-- left line
            myMenuShape.AddLine(3, 107, 0, 204)               '-- left line
            myMenuShape.AddLine(0, 204, 1, 236)               '-- left line
            myMenuShape.AddLine(1, 236, 5, 285)               '-- down left line
            myMenuShape.AddLine(5, 285, 24, 493)             '-- down left line
            myMenuShape.AddLine(24, 493, 30, 499)            '-- down left line
            myMenuShape.AddLine(30, 499, 52, 503)            '-- down line
            myMenuShape.AddLine(52, 503, 114, 507)             '-- down line
            myMenuShape.AddLine(114, 507, 177, 503)            '-- down line
            myMenuShape.AddLine(177, 503, 197, 499)            '-- down right line
            myMenuShape.AddLine(197, 499, 202, 493)            '-- down right line
            myMenuShape.AddLine(202, 493, 223, 285)            '-- down right line
            myMenuShape.AddLine(223, 285, 226, 236)            '-- right line
            myMenuShape.AddLine(226, 236, 227, 204)            '-- right line
            myMenuShape.AddLine(227, 204, 224, 107)            '-- right line
            myMenuShape.AddLine(224, 107, 218, 14)            '-- up right line
            myMenuShape.AddLine(218, 14, 209, 8)            '-- up right line
            myMenuShape.AddLine(209, 8, 157, 2)            '-- up right line
            myMenuShape.AddLine(157, 2, 115, 1)            '-- up line
            myMenuShape.CloseFigure()
            Me.Region = New Region(myMenuShape)
        End If
        ' Paints the starting highlight from whatever MenuID holds; if that is not 1 to 6, no
        ' label is highlighted until one is clicked.
        ShowMenuItem(MenuID)
    End Sub
    ''' <summary>
    ''' Clicking a label selects it directly, with no wrapping needed; the other five label handlers
    ''' do the same with their own numbers.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        MenuID = 1
        ShowMenuItem(MenuID)
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        MenuID = 2
        ShowMenuItem(MenuID)
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        MenuID = 3
        ShowMenuItem(MenuID)
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        MenuID = 4
        ShowMenuItem(MenuID)
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        MenuID = 5
        ShowMenuItem(MenuID)
    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        MenuID = 6
        ShowMenuItem(MenuID)
    End Sub
    ''' <summary>
    ''' Enter uses the same one-pixel pressed look as the arrows; pressing it changes neither MenuID
    ''' nor the highlight.
    ''' </summary>
    Private Sub btEnter_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btEnter.MouseDown
        If e.Button = MouseButtons.Left Then
            btEnter.Left = btEnter.Left + 1
            btEnter.Top = btEnter.Top + 1
        End If
    End Sub
    Private Sub btEnter_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btEnter.MouseUp
        If e.Button = MouseButtons.Left Then
            btEnter.Left = btEnter.Left - 1
            btEnter.Top = btEnter.Top - 1
        End If
        Select Case MenuID
            Case Is = 1
            Case Is = 2
            Case Is = 3
            Case Is = 4
            Case Is = 5
            Case Is = 6
        End Select
    End Sub
    ''' <summary>
    ''' mFirst and mFirstForm are set before anything else, so they stay True even if the save
    ''' question is answered No or the save fails. The password is put into My.Settings without
    ''' calling Save, so it is written only when a later Save runs, such as the one in the Exit
    ''' item.
    ''' </summary>
    Private Sub newToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newToolStripMenuItem.Click
        Dim myCulture As String
        '*** reset new application file coding
        mFirst = True
        mFirstForm = True
        '*** Save current application file
        If mModified = True Then
            myCulture = My.Application.Culture.EnglishName
            If myCulture = "Chinese (Taiwan)" Then
                If MsgBox("儲存目前的程式 ?(Y/N) ", MsgBoxStyle.YesNo, "Aplication Generation") = MsgBoxResult.Yes Then
                    My.Settings.mPassword = IIf(mPswdM, mPassword, "")
                    My.Settings.mPswdM = mPswdM
                    SaveSettings(WrFile)
                End If
            ElseIf myCulture = "Chinese (People's Republic of China)" Then
                If MsgBox("储存目前的程序?(Y/N) ", MsgBoxStyle.YesNo, "Aplication Generation") = MsgBoxResult.Yes Then
                    My.Settings.mPassword = IIf(mPswdM, mPassword, "")
                    My.Settings.mPswdM = mPswdM
                    SaveSettings(WrFile)
                End If
            Else
                If MsgBox("Save Current Program ?(Y/N) ", MsgBoxStyle.YesNo, "Aplication Generation") = MsgBoxResult.Yes Then
                    My.Settings.mPassword = IIf(mPswdM, mPassword, "")
                    My.Settings.mPswdM = mPswdM
                    SaveSettings(WrFile)
                End If
            End If
        End If
        '*** Set default file setting & Edit menu form
        If SetDefaultVal() = False Then
            myCulture = My.Application.Culture.EnglishName
            If myCulture = "Chinese (Taiwan)" Then
                MsgBox("無法開啟檔案 'Default.mag', 程式停止 !", MsgBoxStyle.Critical)
            ElseIf myCulture = "Chinese (People's Republic of China)" Then
                MsgBox("无法开启档案'Default.mag', 程序停止!", MsgBoxStyle.Critical)
            Else
                MsgBox("Cannot open file 'Default.mag', Program terminate !", MsgBoxStyle.Critical)
            End If
            End
        Else
            OpenFileDialog1.FileName = ""
            SaveFileDialog1.FileName = ""
            mModified = False
            frmMenuForm.ShowDialog()
            WrFile = ""
        End If
    End Sub
    Private Sub aboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub
    ''' <summary>
    ''' Press point in client pixels, kept from MouseDown for MouseMove so the window can be dragged
    ''' by any spot not covered by a control.
    ''' </summary>
    Dim StartX As Single, StartY As Single
    ''' <summary>
    ''' Moving with the left button held shifts the window by the pointer's distance from the press
    ''' point: pressed at (40, 10) and now at (45, 12), the window moves 5 right and 2 down, which
    ''' puts the pointer back at (40, 10) in client terms.
    ''' </summary>
    Private Sub frmMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' if mouse down, form follows mouse
            Left = Left + e.X - StartX
            Top = Top + e.Y - StartY
        End If
    End Sub
    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        StartX = e.X
        StartY = e.Y
    End Sub

    ''' <summary>
    ''' An empty argument always takes the dialog branch of SaveSettings, so Save As asks for a name
    ''' even when WrFile is set.
    ''' </summary>
    Private Sub saveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveAsToolStripMenuItem.Click
        SaveSettings("")
    End Sub
    Private Sub openToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openToolStripMenuItem.Click
        ' Both formats are offered, and clearing FileName first keeps the previous choice from
        ' showing as the default.
        OpenFileDialog1.Filter = "BCP8000 (*.apg)|*.apg|BCP7000 (*.bcp)|*.bcp"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim myCulture As String
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If
            ' After a successful load the opened path becomes WrFile, so a later Save writes an .apg
            ' back to it without asking. A .bcp is saved as .apg.
            If LoadVal(OpenFileDialog1.FileName) = True Then
                mOpen = True
                mFirst = True
                mFirstForm = True
                SaveFileDialog1.FileName = OpenFileDialog1.FileName
                WrFile = SaveFileDialog1.FileName
                frmMenuForm.ShowDialog()
            Else
                ' When LoadVal returns False, WrFile, the flags and mModified keep their values
                ' and only a culture-specific error is shown.
                myCulture = My.Application.Culture.EnglishName
                If myCulture = "Chinese (Taiwan)" Then
                    MsgBox("無法開啟檔案！ ", MsgBoxStyle.Critical, "Open")
                ElseIf myCulture = "Chinese (People's Republic of China)" Then
                    MsgBox("无法开启档案！", MsgBoxStyle.Critical, "Open")
                Else
                    MsgBox("Can't open file ! ", MsgBoxStyle.Critical, "Open")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the current program through SaveCurrentVal. If either WrFile or mMyFile is empty, it
    ''' asks for a name with the save dialog; otherwise it writes to mMyFile directly. In both
    ''' branches a name ending in BCP, in any letter case, has those letters replaced, so job.bcp
    ''' becomes job.apg. Success shows O.K., sets WrFile and clears mModified; a False result shows
    ''' a culture-specific message and leaves both unchanged.
    ''' </summary>
    Private Sub SaveSettings(ByVal mMyFile As String)
        Dim myCulture As String
        '*************************************************
        If WrFile = "" Or mMyFile = "" Then
            ' The dialog's previous name, such as the path set by Open, is offered again after its
            ' extension fix; an empty name is skipped because taking its last three characters
            ' would throw.
            If SaveFileDialog1.FileName <> "" Then
                '*** Check file extension
                If SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.Length - 3, 3).ToUpper = "BCP" Then
                    SaveFileDialog1.FileName = SaveFileDialog1.FileName.Substring(0, SaveFileDialog1.FileName.Length - 3) & "apg"
                End If
            End If
            SaveFileDialog1.Filter = "(*.apg)|*.apg"
            ' Cancel or an empty name returns without saving, so mModified stays True and Exit or
            ' New will ask again.
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If SaveFileDialog1.FileName = "" Then
                    Exit Sub
                End If
                If SaveCurrentVal(SaveFileDialog1.FileName) = True Then
                    MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                    WrFile = SaveFileDialog1.FileName
                    mModified = False
                Else
                    myCulture = My.Application.Culture.EnglishName
                    If myCulture = "Chinese (Taiwan)" Then
                        MsgBox("資料未存檔！ ", MsgBoxStyle.Critical, "Save")
                    ElseIf myCulture = "Chinese (People's Republic of China)" Then
                        MsgBox("资料未存盘！", MsgBoxStyle.Critical, "Save")
                    Else
                        MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
                    End If
                End If
            End If
        Else
            '*** Check file extension
            If mMyFile.Substring(mMyFile.Length - 3, 3).ToUpper = "BCP" Then
                mMyFile = mMyFile.Substring(0, mMyFile.Length - 3) & "apg"
            End If
            If SaveCurrentVal(mMyFile) = True Then
                MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                WrFile = SaveFileDialog1.FileName
                mModified = False
            Else
                myCulture = My.Application.Culture.EnglishName
                If myCulture = "Chinese (Taiwan)" Then
                    MsgBox("資料未存檔！ ", MsgBoxStyle.Critical, "Save")
                ElseIf myCulture = "Chinese (People's Republic of China)" Then
                    MsgBox("资料未存盘！", MsgBoxStyle.Critical, "Save")
                Else
                    MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Editing is allowed only while mModified is True; mEdit is set before the modal menu form
    ''' opens, and otherwise the user is told to open a template first.
    ''' </summary>
    Private Sub editToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editToolStripMenuItem.Click
        Dim myCulture As String
        If mModified = True Then
            mEdit = True
            frmMenuForm.ShowDialog()
        Else
            myCulture = My.Application.Culture.EnglishName
            If myCulture = "Chinese (Taiwan)" Then
                MsgBox("請先開啟一個應用程式檔案.", MsgBoxStyle.OkOnly)
            ElseIf myCulture = "Chinese (People's Republic of China)" Then
                MsgBox("请先开启一个应用程序文件.", MsgBoxStyle.OkOnly)
            Else
                MsgBox("Please open an application template.", MsgBoxStyle.OkOnly)
            End If
        End If

    End Sub
    Private Sub receiveDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles receiveDataToolStripMenuItem.Click
        sfrmBrowse.ShowDialog()
    End Sub

    Private Sub UpdateKernelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateKernelToolStripMenuItem.Click
        sfrmUpdate.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same mModified gate as Edit, opening the download dialog instead.
    ''' </summary>
    Private Sub ProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramToolStripMenuItem.Click
        Dim myCulture As String
        If mModified = True Then
            sfrmDownload.ShowDialog()
        Else
            myCulture = My.Application.Culture.EnglishName
            If myCulture = "Chinese (Taiwan)" Then
                MsgBox("請先開啟一個應用程式檔案.", MsgBoxStyle.OkOnly)
            ElseIf myCulture = "Chinese (People's Republic of China)" Then
                MsgBox("请先开启一个应用程序文件.", MsgBoxStyle.OkOnly)
            Else
                MsgBox("Please open an application template.", MsgBoxStyle.OkOnly)
            End If
        End If

    End Sub

    Private Sub FirmwareVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmwareVersionToolStripMenuItem.Click
        sfrmKernelVersion.ShowDialog()
    End Sub
    ''' <summary>
    ''' Passes WrFile, so a known path is written without a dialog and an empty one falls back to
    ''' asking for a name.
    ''' </summary>
    Private Sub saveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveToolStripMenuItem.Click
        SaveSettings(WrFile)

    End Sub
    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        sfrmPassword.ShowDialog()
    End Sub
    Private Sub SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SToolStripMenuItem.Click
        sfrmSettings.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        sfrmDownloadLookup.ShowDialog()

    End Sub

    Private Sub UerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UerToolStripMenuItem.Click
        sfrmUserID.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ProductKey.ShowDialog()
    End Sub
End Class
