''' <summary>
''' Shortens the meaning and example texts that search, Add and the edit save store and show, and
''' the word that search looks up.
''' </summary>
Module Kisalt

    ''' <summary>
    ''' Returns the text on one line: each line break becomes a space and each run of spaces one
    ''' space, so a second pass changes nothing.
    ''' </summary>
    Public Function CeviriYap(ByVal metin As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(metin, "[ \r\n]+", " ")
    End Function

End Module
