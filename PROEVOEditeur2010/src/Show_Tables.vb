''' <summary>
''' Declares the Show_Tables class, which has no members or code of its own.
''' </summary>
Public Class Show_Tables

End Class
