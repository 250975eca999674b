''' <summary>
''' Declares form Form11; this part adds no members or handlers.
''' </summary>
Public Class Form11

End Class
