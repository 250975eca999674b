''' <summary>
''' A field of the rows that Textanzeige and Drucken save, fields joined by "\", one row a line:
''' "%", "\" and line breaks inside a field are written as %25, %5C, %0D and %0A, so that the
''' columns and lines stay apart, and turned back when the file is read.
''' </summary>
Friend Module Datenfeld

    Function Maskieren(ByVal feld As String) As String
        Return feld.Replace("%", "%25").Replace("\", "%5C").Replace(vbCr, "%0D").Replace(vbLf, "%0A")
    End Function

    Function Entmaskieren(ByVal feld As String) As String
        Return feld.Replace("%0A", vbLf).Replace("%0D", vbCr).Replace("%5C", "\").Replace("%25", "%")
    End Function

End Module
