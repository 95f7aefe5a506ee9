Public Class Editeur

End Class
