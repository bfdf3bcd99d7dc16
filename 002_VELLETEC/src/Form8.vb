''' <summary>
''' The layout template that Form1.maximizeWindow measures: the height of the form less that of
''' its map panel. It is never shown.
''' </summary>
Public Class Form8

End Class
