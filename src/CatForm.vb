''' <summary>
''' Plain data holder pairing a name with an integer level.
''' </summary>
Public Class CatForm
    Public Property Name As String
    Public Property Level As Integer
End Class
