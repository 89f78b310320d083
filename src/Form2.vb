''' <summary>
''' Hover popup that Form1 shows, moves and fills with character codes.
''' </summary>
Public Class Form2

End Class
