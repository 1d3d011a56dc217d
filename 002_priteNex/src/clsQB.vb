''' <summary>
''' Empty class whose only member is a parameterless constructor that does nothing.
''' </summary>
Public Class clsQB
    Public Sub New()

    End Sub

End Class
