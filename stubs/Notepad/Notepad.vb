''' <summary>
''' Stand-in for the host's notepad.exe, which is not on this system: Receive Data's "View data ?"
''' starts notepad.exe with the received file as its argument. This shows that file in a read-only
''' multiline text box. The notepad.exe script beside it runs it; put stubs/Notepad on the PATH.
''' </summary>
Module Notepad
    Sub Main(ByVal args() As String)
        ' The caller passes the path unquoted, so a path with spaces arrives split; join it back.
        Dim FileName As String = String.Join(" ", args)
        Dim F As New Form, T As New TextBox
        T.Multiline = True
        T.ReadOnly = True
        T.ScrollBars = ScrollBars.Both
        T.Dock = DockStyle.Fill
        T.Text = IO.File.ReadAllText(FileName)
        F.Text = IO.Path.GetFileName(FileName) & " - Notepad"
        F.Controls.Add(T)
        Application.Run(F)
    End Sub
End Module
