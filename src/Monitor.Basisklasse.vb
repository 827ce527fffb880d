Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

End Class
