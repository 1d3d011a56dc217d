''' <summary>
''' Declares an empty form class with no members or event handlers.
''' </summary>
Public Class frmbrowser

End Class
