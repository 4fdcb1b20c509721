''' <summary>
''' Form with no code of its own; FM26 shows and hides it.
''' </summary>
Public Class Form1

End Class
