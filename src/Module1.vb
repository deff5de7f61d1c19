' Holds the program's shared configuration in module-level globals and moves it between those
' globals and text files of hex tokens. Main creates the menu, form and lookup objects, fills them
' from Default.mag through SetDefaultVal, and only then runs the main form. LoadVal parses a
' chosen file into the same globals and SaveCurrentVal writes them back. The field order in
' SetDefaultVal, LoadVal and SaveCurrentVal must stay in step, because each reader walks the text
' front to back. It cuts three characters for each two-digit hex token, and a string plus one
' separator for each text field; toHex produces the fixed-width tokens the writer relies on.
Imports System.Text

Module Module1
#Region "Global Variable"
    Public MenuID As Integer = 1
    Public mouse_offset As Point
    ''' <summary>
    ''' The loaders and the saver index dMenu and dForm 0 to 9 and dLookup 0 to 2 only.
    ''' </summary>
    Public dMenu(10) As MenuArchive
    Public bMenu(10) As MenuArchive
    Public dForm(10) As FormArchive
    Public bForm(10) As FormArchive
    Public dLookup(3) As LookupArchive
    Public bLookup(3) As LookupArchive
    Public CurrentMenu As Integer = 1
    Public CurrentForm As Integer = 0
    Public CurrentLookup As Integer = 0
    Public CurrentLine As Integer = 1
    Public MyCOMPort As String = ""
    ''' <summary>
    ''' StartFrom, Delimiter1 and Delimiter2 are read as three tokens right after the ten menus and
    ''' written back in the same place, so these initial values last only until a file is parsed.
    ''' </summary>
    Public StartFrom As Byte = &H81
    Public Delimiter1 As Byte = &H2C
    Public Delimiter2 As Byte = &H0
    Public bStartFrom As Byte = &H81
    Public bDelimiter1 As Byte = &H2C
    Public bDelimiter2 As Byte = &H0
    ''' <summary>
    ''' M has 128 entries, one per hex token in the block after the forms. SetDefaultVal and loads
    ''' of apg files overwrite it from the file, other loads copy N into it, and SaveCurrentVal
    ''' writes all of it.
    ''' </summary>
    Public M() As Byte = {&H11, &H0, &HFF, &H3E, &H0, &H8, &H2, &H92, &H4, &H0, &H1, &H0, &HF7, &H3, &H66, &H0, _
                          &H4, &H30, &H0, &H2, &H18, &H0, &H2, &H28, &H0, &H2, &H28, &H0, &H0, &H40, &H0, &H0, _
                          &H0, &HF, &H33, &H44, &H0, &H0, &H5, &H1, &H80, &H0, &H1, &H0, &HFF, &H0, &H3F, &H0, _
                          &H0, &H0, &H1, &H5, &H10, &H25, &H3B, &H2B, &H0, &H21, &HAA, &H0, &H0, &H0, &H0, &H3F, _
                          &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                          &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                          &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                          &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H2, &H0, &H33, &H0, &H63, &H10}
    ''' <summary>
    ''' Within this module N is only read, as the source LoadVal copies into M for files whose names
    ''' do not end in apg.
    ''' </summary>
    Public N() As Byte = {&H11, &H0, &HFF, &H3E, &H0, &H8, &H2, &H92, &H4, &H0, &H1, &H1, &HF7, &H3, &H0, &H18, _
                          &H4, &H30, &H0, &H2, &H18, &H0, &H2, &H28, &H0, &H2, &H28, &H0, &H0, &H0, &H0, &H0, _
                          &H80, &HF, &H33, &H44, &H0, &H0, &H2, &H1, &H80, &H0, &H1, &H0, &HFF, &H0, &H3F, &H0, _
                          &H0, &H0, &H1, &H5, &H10, &H15, &H3B, &H2B, &H0, &H21, &H0, &H0, &H0, &H0, &H0, &H3F, _
                          &H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8, &H9, &HA, &HB, &HC, &HD, &H9, &H0, &H0, _
                          &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                          &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                          &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H2, &H0, &H33, &H0, &H63, &H8}
    Public L(2047) As Byte      '節省 Stack 記憶體
    Public MyAppPath As String
    Public mKeyC As String
    Public lFileName As String
    Public WrFile As String
    Public mFileName As String
    Public mFilePath As String
    Public mFirst As Boolean = True
    Public mFirstForm As Boolean = True
    Public mModified As Boolean = False
    Public MaxVal As Integer = 50
    Public mEdit As Boolean = False
    Public mFix As Boolean = False
    Public bmLookup As Boolean = False
    ''' <summary>
    ''' Separator written after every token by SaveCurrentVal. LoadVal replaces it with the
    ''' separator found in the loaded file, and SetDefaultVal resets it to a comma.
    ''' </summary>
    Public mR As String = ","
    Public mPassword As String = "          "
    Public mPswdM As Boolean = False
    Public mOpen As Boolean = False
    Public cBaudRate As Integer = 19200
    ''' <summary>
    ''' SetDefaultVal zeroes both rows of Ix, Iy and Iz for all eight field columns; nothing else in
    ''' this module touches them.
    ''' </summary>
    Public Ix(1, 7) As Byte
    Public Iy(1, 7) As Byte
    Public Iz(1, 7) As Byte
#End Region
    ''' <summary>
    ''' dMenu and dForm slots 0–9 and dLookup slots 0–2 must exist before SetDefaultVal fills them.
    ''' Slot 10 of each menu and form array is declared but not created here.
    ''' </summary>
    Sub Main()
        Dim i As Integer
        For i = 0 To 9
            dMenu(i) = New MenuArchive
            dForm(i) = New FormArchive
        Next i
        For i = 0 To 2
            dLookup(i) = New LookupArchive
        Next i
        For i = 0 To 2047
            L(i) = 0
        Next i
        ' MyAppPath is still Nothing at this call, so the path SetDefaultVal builds is the bare
        ' name Default.mag, resolved against the current directory.
        If SetDefaultVal() = False Then
            Dim CpName As String, sLang As String
            ' The message language follows the culture's English name; any culture other than the
            ' two named ones gets English.
            CpName = My.Application.Culture.EnglishName
            If CpName = "Chinese (Taiwan)" Then
                sLang = "無法開啟檔案 'Default.mag', 程式停止 !"
            ElseIf CpName = "Chinese (People's Republic of China)" Then
                sLang = "无法开启档案 'Default.mag', 程序停止 !"
            Else
                sLang = "Cannot open file 'Default.mag', Program terminate !"
            End If
            MsgBox(sLang, MsgBoxStyle.Critical)
            End
        End If
        ' MyAppPath is set only after the defaults load, and it ends in a backslash so file names
        ' can be appended directly.
        MyAppPath = My.Computer.FileSystem.CurrentDirectory + "\"
        Application.Run(frmMain)
    End Sub
    ''' <summary>
    ''' Values above &amp;H80 are shifted down by 118 and all others pass through unchanged:
    ''' &amp;H81 (129) gives 11, while &amp;H80 stays 128.
    ''' </summary>
    Function idConvert(ByVal id As Byte) As Integer
        If id > &H80 Then
            Return id - 118
        Else
            Return id
        End If
    End Function
    ''' <summary>
    ''' Parses Default.mag in the same field order LoadVal uses, but it always splits strings on a
    ''' comma and always loads M from the file. Each hex field is the first two characters read
    ''' through Val with an &amp;H prefix, followed by a cut of three characters: the token plus its
    ''' separator.
    ''' </summary>
    Function SetDefaultVal() As Boolean
        Dim i, j As Integer
        Dim FS As String
        If Not My.Computer.FileSystem.FileExists(MyAppPath + "Default.mag") Then Return False
        FS = My.Computer.FileSystem.ReadAllText(MyAppPath + "Default.mag")
        ' Only a Default.mag of exactly 9114 characters is parsed, and any other length returns
        ' False so Main stops, as a missing file does above.
        If Len(FS) = 9114 Then
            ' Each menu is an Esc token, a caption, a Data token and ten item and next-item pairs,
            ' so 12 hex tokens and 11 strings.
            For i = 0 To 9
                ' If FS starts with "1F,Main,", Esc becomes 31 and the cut leaves "Main,". Caption
                ' then becomes "Main", and cutting Len("Main") + 1 = 5 characters brings the Data
                ' token to the front.
                dMenu(i).Esc = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                ' A text field ends at the first comma, so text that contains a comma would shift
                ' every later field out of place.
                dMenu(i).Caption = Left(FS, InStr(FS, ",", vbBinaryCompare) - 1)
                FS = Right(FS, Len(FS) - Len(dMenu(i).Caption) - 1)
                dMenu(i).Data = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                For j = 0 To 9
                    dMenu(i).Item(j) = Left(FS, InStr(FS, ",", vbBinaryCompare) - 1)
                    FS = Right(FS, Len(FS) - Len(dMenu(i).Item(j)) - 1)
                    dMenu(i).NextItem(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                Next j
            Next i
            StartFrom = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            Delimiter1 = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            Delimiter2 = Val("&H" + Left(FS, 2))
            ' The four-character cut removes Delimiter2's two hex digits plus the CR and LF that
            ' SaveCurrentVal writes after it.
            FS = Right(FS, Len(FS) - 4)

            For i = 0 To 9
                ' Each form has six header tokens, then eight field records of 12 hex tokens and 4
                ' strings each.
                dForm(i).DateStamp = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).Esc = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).Lookup = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).NextItem = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).Record = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).TimeStamp = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                For j = 0 To 7
                    dForm(i).DataType(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).InputSource(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).LookupField(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).MaxLength(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).MinLength(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).Prompt(j) = Left(FS, InStr(FS, ",", vbBinaryCompare) - 1)
                    FS = Right(FS, Len(FS) - Len(dForm(i).Prompt(j)) - 1)
                    dForm(i).InitValue(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).InitialValue(j) = Left(FS, InStr(FS, ",", vbBinaryCompare) - 1)
                    FS = Right(FS, Len(FS) - Len(dForm(i).InitialValue(j)) - 1)
                    dForm(i).AddPrefix(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).Prefix(j) = Left(FS, InStr(FS, ",", vbBinaryCompare) - 1)
                    FS = Right(FS, Len(FS) - Len(dForm(i).Prefix(j)) - 1)
                    dForm(i).AddSuffix(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).Suffix(j) = Left(FS, InStr(FS, ",", vbBinaryCompare) - 1)
                    FS = Right(FS, Len(FS) - Len(dForm(i).Suffix(j)) - 1)
                    dForm(i).ReadPartialBarcode(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).BarcodeStartPosition(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).BarcodeMaxLength(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).AutoENTER(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                Next j
            Next i
            ' The 128 M tokens end with a CR LF instead of a separator, so the last
            ' three-character cut leaves only the LF in front.
            For i = 0 To 127
                M(i) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
            Next i
            ' Fewer than two characters left means the text ends after M. FixDataLength and Align
            ' are zeroed, and the lookups and lead codes are not touched.
            If Len(FS) < 2 Then
                For i = 0 To 9
                    For j = 0 To 7
                        dForm(i).FixDataLength(j) = 0
                        dForm(i).Align(j) = 0
                    Next j
                Next i
                Return True
            End If
            ' Drops the lone LF left over from the end of the M block.
            FS = Right(FS, Len(FS) - 1)
            For i = 0 To 9
                For j = 0 To 7
                    dForm(i).FixDataLength(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    dForm(i).Align(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    ' The property triplets in Default.mag are not read. Every field starts with
                    ' row 0 at x=0, y=1, z=0 and rows 1 and 2 all zero.
                    dForm(i).xProperity(0, j) = 0
                    dForm(i).yProperity(0, j) = 1
                    dForm(i).zProperity(0, j) = 0

                    dForm(i).xProperity(1, j) = 0
                    dForm(i).yProperity(1, j) = 0
                    dForm(i).zProperity(1, j) = 0

                    dForm(i).xProperity(2, j) = 0
                    dForm(i).yProperity(2, j) = 0
                    dForm(i).zProperity(2, j) = 0

                    Ix(0, j) = 0
                    Iy(0, j) = 0
                    Iz(0, j) = 0

                    Ix(1, j) = 0
                    Iy(1, j) = 0
                    Iz(1, j) = 0
                Next j
            Next i
            ' Skips the filler token and the CR LF that SaveCurrentVal writes after the Align
            ' block.
            FS = Right(FS, Len(FS) - 4)
            For i = 0 To 2
                dLookup(i).Name = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dLookup(i).MemberLength = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                ' MemberLength is stored high byte first: tokens 01 then 2C give 1 * 256 + 44 =
                ' 300.
                dLookup(i).MemberLength = dLookup(i).MemberLength * 256 + Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dLookup(i).Fields = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dLookup(i).FieldProperty = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dLookup(i).CanBeUploaded = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dLookup(i).NoMatchAction = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dLookup(i).KeyField = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                For j = 0 To 7
                    dLookup(i).FieldOffset(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                    ' FieldOffset is stored low byte first, the reverse of MemberLength: tokens 2C
                    ' then 01 give 44 + 1 * 256 = 300.
                    dLookup(i).FieldOffset(j) = Val("&H" + Left(FS, 2)) * 256 + dLookup(i).FieldOffset(j)
                    FS = Right(FS, Len(FS) - 3)
                    dLookup(i).FieldLength(j) = Val("&H" + Left(FS, 2))
                    FS = Right(FS, Len(FS) - 3)
                Next j
            Next i
            For i = 0 To 9
                For j = 0 To 7
                    ' Lead codes are the last fields read here; any triplets or padding after them
                    ' are ignored.
                    dForm(i).LeadCode(j) = Left(FS, InStr(FS, ",", vbBinaryCompare) - 1)
                    FS = Right(FS, Len(FS) - Len(dForm(i).LeadCode(j)) - 1)
                Next
            Next i
            ' Default.mag always uses commas, so SaveCurrentVal writes commas until another file
            ' is loaded with a different separator.
            mR = ","
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Reads a file in SaveCurrentVal's layout into the same globals and returns True, or False
    ''' when parsing fails. Unlike SetDefaultVal, it has no length check, honours the file's own
    ''' separator, chooses the source of M from the file extension, and reads the property triplets
    ''' when enough text remains.
    ''' </summary>
    Function LoadVal(ByVal mFileName As String) As Boolean
        Dim i, j As Integer
        Dim FS As String
        Dim mS As String
        FS = My.Computer.FileSystem.ReadAllText(mFileName)
        ' The third character is whatever followed the first two-digit token. Files using a
        ' separator other than a comma still parse, and every string is split on that same
        ' character. mR takes it too, so SaveCurrentVal writes the file back with it.
        mS = FS.Substring(2, 1)
        mR = mS
        ' This is set after the read, so a missing file or one shorter than three characters
        ' raises to the caller instead of returning False. A later parse error, such as a missing
        ' separator giving Left a negative length, jumps to ParseError. Globals filled before the
        ' error keep their new values.
        On Error GoTo ParseError
        For i = 0 To 9
            dMenu(i).Esc = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dMenu(i).Caption = Left(FS, InStr(FS, mS, vbBinaryCompare) - 1)
            FS = Right(FS, Len(FS) - Len(dMenu(i).Caption) - 1)
            dMenu(i).Data = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            For j = 0 To 9
                ' Item strings end at the first separator character, so an item containing it
                ' would split and misalign every later field.
                dMenu(i).Item(j) = Left(FS, InStr(FS, mS, vbBinaryCompare) - 1)
                FS = Right(FS, Len(FS) - Len(dMenu(i).Item(j)) - 1)
                dMenu(i).NextItem(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
            Next j
        Next i
        StartFrom = Val("&H" + Left(FS, 2))
        FS = Right(FS, Len(FS) - 3)
        Delimiter1 = Val("&H" + Left(FS, 2))
        FS = Right(FS, Len(FS) - 3)
        Delimiter2 = Val("&H" + Left(FS, 2))
        ' Skips Delimiter2's digits and the CR LF that ends the header block.
        FS = Right(FS, Len(FS) - 4)


        For i = 0 To 9
            dForm(i).DateStamp = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dForm(i).Esc = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dForm(i).Lookup = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dForm(i).NextItem = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dForm(i).Record = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dForm(i).TimeStamp = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            For j = 0 To 7
                dForm(i).DataType(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).InputSource(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).LookupField(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).MaxLength(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).MinLength(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).Prompt(j) = Left(FS, InStr(FS, mS, vbBinaryCompare) - 1)
                FS = Right(FS, Len(FS) - Len(dForm(i).Prompt(j)) - 1)
                dForm(i).InitValue(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).InitialValue(j) = Left(FS, InStr(FS, mS, vbBinaryCompare) - 1)
                FS = Right(FS, Len(FS) - Len(dForm(i).InitialValue(j)) - 1)
                dForm(i).AddPrefix(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).Prefix(j) = Left(FS, InStr(FS, mS, vbBinaryCompare) - 1)
                FS = Right(FS, Len(FS) - Len(dForm(i).Prefix(j)) - 1)
                dForm(i).AddSuffix(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).Suffix(j) = Left(FS, InStr(FS, mS, vbBinaryCompare) - 1)
                FS = Right(FS, Len(FS) - Len(dForm(i).Suffix(j)) - 1)
                dForm(i).ReadPartialBarcode(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).BarcodeStartPosition(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).BarcodeMaxLength(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).AutoENTER(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
            Next j
        Next i

        ' The test ignores case: only names ending in "apg" take M from the file. For any other
        ' file the 128 M tokens are still skipped, but M is reset from N.
        If mFileName.Substring(mFileName.Length - 3, 3).ToUpper = "APG" Then
            For i = 0 To 127
                M(i) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
            Next i
        Else
            For i = 0 To 127
                M(i) = N(i)
                FS = Right(FS, Len(FS) - 3)
            Next i
        End If
        ' A file that ends after M leaves the lookups, lead codes and property triplets as they
        ' were before the call; only FixDataLength and Align are zeroed.
        If Len(FS) < 2 Then
            For i = 0 To 9
                For j = 0 To 7
                    dForm(i).FixDataLength(j) = 0
                    dForm(i).Align(j) = 0
                Next j
            Next i
            Return True
        End If
        ' Drops the LF left after the last M token's three-character cut.
        FS = Right(FS, Len(FS) - 1)
        For i = 0 To 9
            For j = 0 To 7
                dForm(i).FixDataLength(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                dForm(i).Align(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
            Next j
        Next i
        ' Skips the filler token and CR LF written after the Align block.
        FS = Right(FS, Len(FS) - 4)
        For i = 0 To 2
            dLookup(i).Name = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dLookup(i).MemberLength = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            ' High byte first, matching the Int(/256) then Mod 256 order in which SaveCurrentVal
            ' writes it.
            dLookup(i).MemberLength = dLookup(i).MemberLength * 256 + Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dLookup(i).Fields = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dLookup(i).FieldProperty = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dLookup(i).CanBeUploaded = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dLookup(i).NoMatchAction = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            dLookup(i).KeyField = Val("&H" + Left(FS, 2))
            FS = Right(FS, Len(FS) - 3)
            For j = 0 To 7
                dLookup(i).FieldOffset(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
                ' Low byte first, matching the order SaveCurrentVal writes it.
                dLookup(i).FieldOffset(j) = Val("&H" + Left(FS, 2)) * 256 + dLookup(i).FieldOffset(j)
                FS = Right(FS, Len(FS) - 3)
                dLookup(i).FieldLength(j) = Val("&H" + Left(FS, 2))
                FS = Right(FS, Len(FS) - 3)
            Next j
        Next i
        For i = 0 To 9
            For j = 0 To 7
                dForm(i).LeadCode(j) = Left(FS, InStr(FS, mS, vbBinaryCompare) - 1)
                FS = Right(FS, Len(FS) - Len(dForm(i).LeadCode(j)) - 1)
            Next j
        Next i
        ' Each of the 80 fields has one triplet of three tokens, and 80 * 3 * 3 = 720 characters.
        ' More than 719 remaining therefore means the whole set is present; a shorter tail skips
        ' this block and keeps the current triplets.
        If Len(FS) > 719 Then
            For i = 0 To 9
                For j = 0 To 7
                    ' Only one of the three rows is read per field, chosen by the DataType loaded
                    ' earlier in this call, and the other two rows keep their previous values. For
                    ' a DataType of &HD, for example, the tokens go to row 1.
                    If dForm(i).DataType(j) = &HC Then
                        dForm(i).xProperity(0, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                        dForm(i).yProperity(0, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                        dForm(i).zProperity(0, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                    ElseIf dForm(i).DataType(j) = &HD Then
                        dForm(i).xProperity(1, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                        dForm(i).yProperity(1, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                        dForm(i).zProperity(1, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                    Else
                        dForm(i).xProperity(2, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                        dForm(i).yProperity(2, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                        dForm(i).zProperity(2, j) = Val("&H" + Left(FS, 2))
                        FS = Right(FS, Len(FS) - 3)
                    End If
                Next j
            Next i
        End If
        Return True
' Reached only through the On Error jump; the normal path returns True above it.
ParseError: Return False
    End Function
    ''' <summary>
    ''' Writes every global that LoadVal reads, in the same order, as two-digit hex tokens and raw
    ''' strings, each followed by mR. The text then replaces mFileName's content, and the function
    ''' returns False only when the user declines to overwrite.
    ''' </summary>
    Function SaveCurrentVal(ByVal mFileName As String) As Boolean
        Dim i, j As Integer
        Dim FS As New StringBuilder

        ' A name ending in BCP, in any case, is saved under the same base name with an apg
        ' extension, so a later LoadVal of that file takes M from it.
        If mFileName.Substring(mFileName.Length - 3, 3).ToUpper = "BCP" Then
            mFileName = mFileName.Substring(0, mFileName.Length - 3) + "apg"
        End If

        If My.Computer.FileSystem.FileExists(mFileName) Then
            ' No prompt is shown when the target equals WrFile; WrFile is only compared here, not
            ' assigned.
            If WrFile <> mFileName Then
                Dim CpName As String, sLang As String
                CpName = My.Application.Culture.EnglishName
                If CpName = "Chinese (Taiwan)" Then
                    sLang = "檔案 '" + mFileName + "' 已存在，要覆蓋它嗎 ? "
                ElseIf CpName = "Chinese (People's Republic of China)" Then
                    sLang = "档案 '" + mFileName + "' 已存在，要覆盖它吗 ? "
                Else
                    sLang = "File '" + mFileName + "' exist. Do you want to overwrite it ? "
                End If
                If MsgBox(sLang, MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return False
            End If
        End If
        For i = 0 To 9
            FS.Append(toHex(dMenu(i).Esc) + mR)
            FS.Append(dMenu(i).Caption + mR)
            FS.Append(toHex(dMenu(i).Data) + mR)
            For j = 0 To 9
                FS.Append(dMenu(i).Item(j) + mR)
                FS.Append(toHex(dMenu(i).NextItem(j)) + mR)
            Next j
        Next i
        FS.Append(toHex(StartFrom) + mR)
        FS.Append(toHex(Delimiter1) + mR)
        ' A CR LF, not the separator, closes the header block; the readers skip it with their
        ' four-character cut.
        FS.Append(toHex(Delimiter2) + vbCrLf)

        For i = 0 To 9
            FS.Append(toHex(dForm(i).DateStamp) + mR)
            FS.Append(toHex(dForm(i).Esc) + mR)
            FS.Append(toHex(dForm(i).Lookup) + mR)
            FS.Append(toHex(dForm(i).NextItem) + mR)
            FS.Append(toHex(dForm(i).Record) + mR)
            FS.Append(toHex(dForm(i).TimeStamp) + mR)
            For j = 0 To 7
                FS.Append(toHex(dForm(i).DataType(j)) + mR)
                FS.Append(toHex(dForm(i).InputSource(j)) + mR)
                FS.Append(toHex(dForm(i).LookupField(j)) + mR)
                FS.Append(toHex(dForm(i).MaxLength(j)) + mR)
                FS.Append(toHex(dForm(i).MinLength(j)) + mR)
                FS.Append(dForm(i).Prompt(j) + mR)
                FS.Append(toHex(dForm(i).InitValue(j)) + mR)
                FS.Append(dForm(i).InitialValue(j) + mR)
                FS.Append(toHex(dForm(i).AddPrefix(j)) + mR)
                FS.Append(dForm(i).Prefix(j) + mR)
                FS.Append(toHex(dForm(i).AddSuffix(j)) + mR)
                FS.Append(dForm(i).Suffix(j) + mR)
                FS.Append(toHex(dForm(i).ReadPartialBarcode(j)) + mR)
                FS.Append(toHex(dForm(i).BarcodeStartPosition(j)) + mR)
                FS.Append(toHex(dForm(i).BarcodeMaxLength(j)) + mR)
                FS.Append(toHex(dForm(i).AutoENTER(j)) + mR)
            Next j
        Next i
        ' M(0) to M(126) get separators. The loop leaves i at 127, so the next line writes M(127)
        ' followed by a CR LF.
        For i = 0 To 126
            FS.Append(toHex(M(i)) + mR)
        Next i
        FS.Append(toHex(M(i)) + vbCrLf)
        For i = 0 To 9
            For j = 0 To 7
                FS.Append(toHex(dForm(i).FixDataLength(j)) + mR)
                FS.Append(toHex(dForm(i).Align(j)) + mR)
            Next j
        Next i
        ' After the form loop, i is 10, so this writes M(10). The readers skip these two digits
        ' and the CR LF without using them.
        FS.Append(toHex(M(i)) + vbCrLf)
        For i = 0 To 2
            FS.Append(toHex(dLookup(i).Name) + mR)
            ' MemberLength is split high byte then low: 300 gives Int(300 / 256) = 1 and 300 Mod
            ' 256 = 44, written as 01 and 2C.
            FS.Append(toHex(Int(dLookup(i).MemberLength / 256)) + mR)
            FS.Append(toHex(dLookup(i).MemberLength Mod 256) + mR)
            FS.Append(toHex(dLookup(i).Fields) + mR)
            FS.Append(toHex(dLookup(i).FieldProperty) + mR)
            FS.Append(toHex(dLookup(i).CanBeUploaded) + mR)
            FS.Append(toHex(dLookup(i).NoMatchAction) + mR)
            FS.Append(toHex(dLookup(i).KeyField) + mR)
            For j = 0 To 7
                ' FieldOffset goes low byte first, the order LoadVal expects.
                FS.Append(toHex(dLookup(i).FieldOffset(j) Mod 256) + mR)
                FS.Append(toHex(Int(dLookup(i).FieldOffset(j) / 256)) + mR)
                FS.Append(toHex(dLookup(i).FieldLength(j)) + mR)
            Next j
        Next i
        For i = 0 To 9
            For j = 0 To 7
                FS.Append(dForm(i).LeadCode(j) + mR)
            Next j
        Next i
        ' One triplet per field is written, from the row that DataType selects, which is the same
        ' choice LoadVal makes when reading.
        For i = 0 To 9
            For j = 0 To 7
                If dForm(i).DataType(j) = &HC Then
                    FS.Append(toHex(dForm(i).xProperity(0, j)) + mR)
                    FS.Append(toHex(dForm(i).yProperity(0, j)) + mR)
                    FS.Append(toHex(dForm(i).zProperity(0, j)) + mR)
                ElseIf dForm(i).DataType(j) = &HD Then
                    FS.Append(toHex(dForm(i).xProperity(1, j)) + mR)
                    FS.Append(toHex(dForm(i).yProperity(1, j)) + mR)
                    FS.Append(toHex(dForm(i).zProperity(1, j)) + mR)
                Else
                    FS.Append(toHex(dForm(i).xProperity(2, j)) + mR)
                    FS.Append(toHex(dForm(i).yProperity(2, j)) + mR)
                    FS.Append(toHex(dForm(i).zProperity(2, j)) + mR)
                End If
            Next j
        Next i
        ' The file ends with 1099 "00" tokens; LoadVal stops after the triplets and reads none of
        ' them.
        For i = 0 To 1098
            FS.Append("00" + mR)
        Next i
        ' The append flag is False, so the file is replaced rather than extended.
        My.Computer.FileSystem.WriteAllText(mFileName, FS.ToString, False)
        Return True
    End Function
    ''' <summary>
    ''' Hex gives one or two digits for a Byte, so a single digit gets a leading zero: 10 becomes
    ''' "A" and then "0A", while 255 stays "FF". Every numeric token is thus exactly two characters,
    ''' which the readers' three-character cuts depend on. Integer arguments must be between 0 and
    ''' 255 to convert to the Byte parameter.
    ''' </summary>
    Function toHex(ByVal mVal As Byte) As String
        Dim sHex As String
        sHex = Hex(mVal)
        If sHex = "" Then sHex = "00"
        If Len(sHex) = 1 Then sHex = "0" + sHex
        toHex = sHex
    End Function
End Module
