' Stand-in for the terminal's device-controller library (not available here). SKELETON: to be
' completed with the real serial-port transfers.
Public Class ControlBCP8000
    Public PortName As String = ""
    Public BaudRate As Integer = 19200

    Public Function ReceiveData(ByVal Password As String, ByRef Data() As Byte) As Boolean
        Return False
    End Function
    Public Function DownloadLookup(ByVal Password As String, ByVal FileName As String) As Boolean
        Return False
    End Function
    Public Function ChangePassword(ByVal Password As String, ByVal NewPassword As String) As Boolean
        Return False
    End Function
    Public Function Settings(ByVal Password As String, ByVal Data As String) As Boolean
        Return False
    End Function
    Public Function TestBuzzer(ByVal Password As String, ByVal Pitch As Integer) As Boolean
        Return False
    End Function
    Public Function UpdateKernal(ByVal Password As String, ByVal FileName As String) As Boolean
        Return False
    End Function
    Public Function ReadKernelVersion(ByVal Password As String, ByRef Version As String) As Boolean
        Return False
    End Function
    Public Function WriteUserID(ByVal Password As String, ByVal UserID As String) As Boolean
        Return False
    End Function
    Public Function ReadProductKey(ByVal Password As String, ByRef Key As String) As Boolean
        Return False
    End Function
End Class
