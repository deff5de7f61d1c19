''' <summary>
''' One lookup file layout: record length, field count and the offset and length of fields 0-7.
''' </summary>
Public Class LookupArchive
    Public Name As Byte
    Public MemberLength As Integer
    Public Fields, FieldProperty, CanBeUploaded, NoMatchAction, KeyField As Byte
    Public FieldOffset(7) As Integer
    Public FieldLength(7) As Byte
End Class
