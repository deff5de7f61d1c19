''' <summary>
''' One device menu: its caption, Esc target, option flags (Data) and ten items, each with the
''' menu or form it leads to.
''' </summary>
Public Class MenuArchive
    Public Esc As Byte
    Public Caption As String = ""
    Public Data As Byte
    Public Item(9) As String
    Public NextItem(9) As Byte

    ''' <summary>
    ''' A copy that shares no array with this menu, so it can serve as the editor's backup.
    ''' </summary>
    Public Function Clone() As MenuArchive
        Clone = MemberwiseClone()
        Clone.Item = Item.Clone()
        Clone.NextItem = NextItem.Clone()
    End Function
End Class
