Public Class sfrmUserID
    Inherits System.Windows.Forms.Form
End Class
