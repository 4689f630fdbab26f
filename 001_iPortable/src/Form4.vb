''' <summary>
''' Empty form class that has no code beyond its declaration.
''' </summary>
Public Class Form4

End Class
