Public Class ProductKey
    Inherits System.Windows.Forms.Form
End Class
