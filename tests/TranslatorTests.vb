''' <summary>
''' Tests both directions of renvobex_Translator: TranslateLatintoRu turns Cyrillic into Latin (щ
''' becomes "sch", Ё becomes "Yo"), TranslateRutoLatin turns Latin back into Cyrillic, and Nothing
''' gives a fixed message in both directions.
''' </summary>
Public Class TranslatorTests

    <Fact>
    Public Sub TranslateLatintoRu_GivesLatinLetters()
        Dim translator As New renvobex_Translator()
        Assert.Equal("schi", translator.TranslateLatintoRu("щи"))
        Assert.Equal("Zhuk, Yozh", translator.TranslateLatintoRu("Жук, Ёж"))
    End Sub

    <Fact>
    Public Sub TranslateRutoLatin_GivesCyrillicLettersAndTheFirstOfASharedValue()
        Dim translator As New renvobex_Translator()
        Assert.Equal("жук", translator.TranslateRutoLatin("zhuk"))
        ' Capitals are kept word by word, so "Yula" becomes "Юла".
        Assert.Equal("шуба, чай, яблоко, Юла, щи", translator.TranslateRutoLatin("shuba, chaj, yabloko, Yula, schi"))
        Assert.Equal("й", translator.TranslateRutoLatin("j"))
    End Sub

    <Fact>
    Public Sub Translate_NothingGivesNotTranslated()
        Dim translator As New renvobex_Translator()
        Assert.Equal("Not Tranlsated", translator.TranslateLatintoRu(Nothing))
        Assert.Equal("Not Tranlsated", translator.TranslateRutoLatin(Nothing))
    End Sub

End Class
