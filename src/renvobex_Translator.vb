''' <summary>
''' Cyrillic letters are the dictionary keys and Latin strings are the values.
''' </summary>
Public Class renvobex_Translator

    Dim wordsRU As Dictionary(Of String, String)

    Public Sub New()
        wordsRU = New Dictionary(Of String, String)
        InitializeTranslatorRU()
    End Sub


    ''' <summary>
    ''' Add throws on a repeated key, so each Cyrillic letter may appear only once, while Latin
    ''' values may repeat.
    ''' </summary>
    Private Sub InitializeTranslatorRU()

        wordsRU.Add("а", "a")
        wordsRU.Add("б", "b")
        wordsRU.Add("в", "v")
        wordsRU.Add("г", "g")
        wordsRU.Add("д", "d")
        wordsRU.Add("е", "e")
        wordsRU.Add("ё", "yo")
        wordsRU.Add("ж", "zh")
        wordsRU.Add("з", "z")
        wordsRU.Add("и", "i")
        wordsRU.Add("й", "j")
        wordsRU.Add("к", "k")
        wordsRU.Add("л", "l")
        wordsRU.Add("м", "m")
        wordsRU.Add("н", "n")
        wordsRU.Add("о", "o")
        wordsRU.Add("п", "p")
        wordsRU.Add("р", "r")
        wordsRU.Add("с", "s")
        wordsRU.Add("т", "t")
        wordsRU.Add("у", "u")
        wordsRU.Add("ф", "f")
        wordsRU.Add("х", "h")
        wordsRU.Add("ц", "c")
        wordsRU.Add("ч", "ch")
        wordsRU.Add("ш", "sh")
        wordsRU.Add("щ", "sch")
        wordsRU.Add("ъ", "j")
        wordsRU.Add("ы", "i")
        wordsRU.Add("ь", "j")
        wordsRU.Add("э", "e")
        wordsRU.Add("ю", "yu")
        wordsRU.Add("я", "ya")


        wordsRU.Add("А", "A")
        wordsRU.Add("Б", "B")
        wordsRU.Add("В", "V")
        wordsRU.Add("Г", "G")
        wordsRU.Add("Д", "D")
        wordsRU.Add("Е", "E")
        wordsRU.Add("Ё", "Yo")
        wordsRU.Add("Ж", "Zh")
        wordsRU.Add("З", "Z")
        wordsRU.Add("И", "I")
        wordsRU.Add("Й", "J")
        wordsRU.Add("К", "K")
        wordsRU.Add("Л", "L")
        wordsRU.Add("М", "M")
        wordsRU.Add("Н", "N")
        wordsRU.Add("О", "O")
        wordsRU.Add("П", "P")
        wordsRU.Add("Р", "R")
        wordsRU.Add("С", "S")
        wordsRU.Add("Т", "T")
        wordsRU.Add("У", "U")
        wordsRU.Add("Ф", "F")
        wordsRU.Add("Х", "H")
        wordsRU.Add("Ц", "C")
        wordsRU.Add("Ч", "Ch")
        wordsRU.Add("Ш", "Sh")
        wordsRU.Add("Щ", "Sch")
        wordsRU.Add("Ъ", "J")
        wordsRU.Add("Ы", "I")
        wordsRU.Add("Ь", "J")
        wordsRU.Add("Э", "E")
        wordsRU.Add("Ю", "Yu")
        wordsRU.Add("Я", "Ya")

    End Sub

    ''' <summary>
    ''' Replaces Latin values with their Cyrillic keys, one entry at a time over the running result,
    ''' longest values first so that sch, sh, ch, zh, yo, yu and ya are not split into single
    ''' letters. Contains tests the unchanged input, while Replace acts on the result. Where several
    ''' letters share a value (j, i, e), the first entry enumerated takes every match.
    ''' </summary>
    Public Function TranslateRutoLatin(ByVal original As String) As String

        Try

            Dim name = original
            For Each item In wordsRU.OrderByDescending(Function(entry) entry.Value.Length)
                If original.Contains(item.Value) Then name = name.Replace(item.Value, item.Key)
            Next

            Return name
        Catch ex As Exception
            Return "Not Tranlsated"
        End Try

    End Function
    ''' <summary>
    ''' Replaces each Cyrillic key with its Latin value. Keys are Cyrillic, so inserted Latin text
    ''' is never matched again; "щи" becomes "schi".
    ''' </summary>
    Public Function TranslateLatintoRu(ByVal original As String) As String

        Try

            Dim name = original
            For Each item In wordsRU
                If original.Contains(item.Key) Then name = name.Replace(item.Key, item.Value)
            Next

            Return name
        Catch ex As Exception
            Return "Not Tranlsated"
        End Try

    End Function


End Class
