''' <summary>
''' Usage: MelriZa.Example.exe OUTPUT_FOLDER WORD
''' Writes a few skin pieces as PNG files into the folder, prints the word's transliteration both
''' ways and plays the "click" sound.
''' </summary>
Module Program

    ''' <summary>
    ''' Returns the process exit code: 2 when the argument count is not exactly two, 0 after every
    ''' step has run.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: MelriZa.Example.exe OUTPUT_FOLDER WORD")
            Return 2
        End If
        Dim folder As String = args(0)
        ' CreateDirectory also creates missing parent folders and does nothing if the folder
        ' already exists.
        IO.Directory.CreateDirectory(folder)

        Dim gold As New renvobex_SkinProvider(renvobex_Skin_Subscription.Gold)
        ' A Point makes a custom skin whose pieces come from the tile at column 2, row 1 of the
        ' skin sheet.
        Dim custom As New renvobex_SkinProvider(New Point(2, 1))
        Save(gold.GetSkinCorner(renvobex_CornerOrientation.TopLeft), folder, "corner_gold.png")
        Save(custom.GetSkinCorner(renvobex_CornerOrientation.BottomRight), folder, "corner_custom.png")
        ' Turns the hue of the main background by 120 degrees before saving it.
        Save(gold.GetColorizedImage(gold.GetBackGround(renvobex_BackGround.main), 120), folder, "background_tinted.png")
        ' False asks for the disabled cover, which comes back grey.
        Save(gold.GetGameCover("renvobex_skin_cover_BFH", False), folder, "cover_disabled.png")

        Dim translator As New renvobex_Translator()
        ' Both directions run on the same word, so one of the two lines shows a real
        ' transliteration.
        Console.WriteLine("TranslateLatintoRu: " & translator.TranslateLatintoRu(args(1)))
        Console.WriteLine("TranslateRutoLatin: " & translator.TranslateRutoLatin(args(1)))
        ' PlayResource returns a Boolean, and that value is what gets printed.
        Console.WriteLine("click played: " & AudioProvider.Sound.PlayResource("click"))
        Return 0
    End Function

    ''' <summary>
    ''' Always writes PNG data, whatever extension the name has, then prints the full path and the
    ''' pixel size.
    ''' </summary>
    Private Sub Save(image As Image, folder As String, name As String)
        image.Save(IO.Path.Combine(folder, name), Imaging.ImageFormat.Png)
        Console.WriteLine("wrote " & IO.Path.Combine(folder, name) & " (" & image.Width & "x" & image.Height & ")")
    End Sub

End Module
