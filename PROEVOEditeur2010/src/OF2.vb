Partial Public Class OF2
    Inherits System.Windows.Forms.Form

End Class
