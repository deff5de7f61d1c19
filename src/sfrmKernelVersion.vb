Public Class sfrmKernelVersion
    Inherits System.Windows.Forms.Form
End Class
