''' <summary>
''' Declares a class with no members, so it holds no state and no behavior.
''' </summary>
Public Class FaceRelinkBAL

End Class
