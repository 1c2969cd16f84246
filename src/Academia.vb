''' <summary>
''' Gym window with no code of its own, opened from the city's fourth button.
''' </summary>
Public Class Academia
End Class
