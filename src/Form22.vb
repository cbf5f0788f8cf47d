''' <summary>
''' An empty form class that adds no behaviour of its own.
''' </summary>
Public Class Form22

End Class
