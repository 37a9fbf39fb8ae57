''' <summary>
''' Index and TALLEZO each keep one Resizer and call nothing on it, so it holds no members.
''' </summary>
Public Class Resizer
End Class
