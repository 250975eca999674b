''' <summary>
''' Declares form Form16; this part adds no members or handlers.
''' </summary>
Public Class Form16

End Class
