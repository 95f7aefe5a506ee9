Partial Public Class FIFAtoPES
    Inherits System.Windows.Forms.Form

End Class
