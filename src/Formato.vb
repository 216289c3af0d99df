''' <summary>
''' Turns raw text into a list of normalized word tokens: clean lowercases the text, turns line
''' breaks and tabs into spaces and splits on single spaces. Each token then has its acute vowels
''' unaccented and its punctuation removed, and empty tokens are discarded. The other helpers are
''' private string transforms that each return a new string.
''' </summary>
Public Class Formato


    'Metodo para limpiar los archivos
    Public Function clean(ByVal text As String) As ArrayList
        Dim wArray As New ArrayList
        ' Lowercasing must come first because deleteAccent only maps lowercase accented vowels, so
        ' "É" becomes "é" and then "e".
        text = text.ToLower
        text = deleteSpaces(text)
        ' Splitting on one space yields empty tokens for runs of spaces; for "hola,\r\n ¿qué tal?"
        ' the pieces are "hola,", "", "", "¿qué", "tal?" and the result is hola, que, tal.
        wArray = deleteStopwords(text.Split(" "))

        Return wArray
    End Function

    'Metodo para eliminar stop words
    Private Function deleteStopwords(ByVal wordsArray() As String) As ArrayList
        Dim wordsArray2 As New ArrayList
        Dim size As Integer = wordsArray.Length
        Dim word As String

        For i As Integer = 0 To size - 1

            word = wordsArray(i)
            word = deleteAccent(word)

            word = deleteSings(word)

            ' Drops tokens that were empty or made only of removed symbols, such as "--" or "¿?".
            If word.Length > 0 Then
                wordsArray2.Add(word)
            End If

        Next

        Return wordsArray2
    End Function

    Private Function searchStopwords(ByVal stopwords As ArrayList, ByVal word As String) As Boolean
        Dim size As Integer = stopwords.Count
        ' Linear scan that returns True at the first entry that compares equal under
        ' String.Compare, which is case-sensitive.
        For i As Integer = 0 To size - 1
            If String.Compare(word, stopwords(i)) = 0 Then
                Return True
            End If
        Next
        Return False

    End Function

    Private Function deleteSpaces(ByVal text As String) As String
        text = text.Replace(vbCr, " ")
        text = text.Replace(vbLf, " ")
        text = text.Replace(vbTab, " ")
        Return text
    End Function

    Private Function deleteAccent(ByVal text As String) As String

        text = text.Replace("á", "a")
        text = text.Replace("é", "e")
        text = text.Replace("í", "i")
        text = text.Replace("ó", "o")
        text = text.Replace("ú", "u")

        Return text
    End Function

    Private Function deleteNumbers(ByVal linea As String) As String
        Dim valor As String
        valor = linea.Replace("1", "")
        valor = valor.Replace("2", "")
        valor = valor.Replace("3", "")
        valor = valor.Replace("4", "")
        valor = valor.Replace("5", "")
        valor = valor.Replace("6", "")
        valor = valor.Replace("7", "")
        valor = valor.Replace("8", "")
        valor = valor.Replace("9", "")
        valor = valor.Replace("0", "")
        Return valor
    End Function

    Private Function deleteSings(ByVal linea As String) As String

        ' Symbols are removed anywhere in the token, not just at its ends, so "e-mail" becomes
        ' "email"; replacing with Nothing deletes each occurrence.
        Dim valor As String
        'Cadena de simbolos que se van a extraer
        valor = linea.Replace(".", Nothing)
        valor = valor.Replace(",", Nothing)
        valor = valor.Replace(":", Nothing)
        valor = valor.Replace(";", Nothing)
        valor = valor.Replace("(", Nothing)
        valor = valor.Replace(")", Nothing)
        valor = valor.Replace("[", Nothing)
        valor = valor.Replace("]", Nothing)
        valor = valor.Replace("¿", Nothing)
        valor = valor.Replace("?", Nothing)
        valor = valor.Replace("!", Nothing)
        valor = valor.Replace("¡", Nothing)
        valor = valor.Replace("+", Nothing)
        valor = valor.Replace("-", Nothing)
        valor = valor.Replace("*", Nothing)
        valor = valor.Replace("/", Nothing)
        valor = valor.Replace("%", Nothing)
        valor = valor.Replace("<", Nothing)
        valor = valor.Replace(">", Nothing)
        valor = valor.Replace("–", Nothing)
        valor = valor.Replace("'", Nothing)
        valor = valor.Replace("""", Nothing)

        Return valor
    End Function
End Class
