''' <summary>
''' About window, shown non-modally from About → Guitar Teacher.
''' </summary>
Public Class Aboutform
End Class
