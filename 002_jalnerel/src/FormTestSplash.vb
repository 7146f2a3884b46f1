''' <summary>
''' Empty form class with no code of its own beyond the declaration.
''' </summary>
Public Class FormTestSplash

End Class
