''' <summary>
''' One device form: its record options and eight input fields 0-7. The property arrays hold one
''' row per property dialog: 0 for data type &amp;HC, 1 for &amp;HD and 2 for the others.
''' </summary>
Public Class FormArchive
    Public DateStamp, Esc, Lookup, NextItem, Record, TimeStamp As Byte
    Public DataType(7), InputSource(7), LookupField(7), MaxLength(7), MinLength(7) As Byte
    Public InitValue(7), AddPrefix(7), AddSuffix(7), PrefixLength(7), SuffixLength(7) As Byte
    Public ReadPartialBarcode(7), BarcodeStartPosition(7), BarcodeMaxLength(7), AutoENTER(7) As Byte
    Public FixDataLength(7), Align(7) As Byte
    Public Prompt(7), InitialValue(7), Prefix(7), Suffix(7), LeadCode(7) As String
    Public xProperity(2, 7), yProperity(2, 7), zProperity(2, 7) As Byte

    ''' <summary>
    ''' A copy that shares no array with this form, so it can serve as the editor's backup.
    ''' </summary>
    Public Function Clone() As FormArchive
        Clone = MemberwiseClone()
        For Each f As Reflection.FieldInfo In GetType(FormArchive).GetFields()
            If f.FieldType.IsArray Then f.SetValue(Clone, CType(f.GetValue(Me), Array).Clone())
        Next
    End Function
End Class
