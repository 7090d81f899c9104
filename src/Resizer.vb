''' <summary>
''' Held by frmGame in its field rs; the form asks nothing of it.
''' </summary>
Public Class Resizer
End Class
