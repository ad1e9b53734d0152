''' <summary>
''' Prints every text of the three calls for the language number given as the argument.
''' </summary>
Module Program

    Sub Main(args As String())
        Dim language = CByte(args(0))
        Dim texts As New Langu()
        WriteTexts("LanFormS", texts.LanFormS(language))
        WriteTexts("LanConfS", texts.LanConfS(language))
        WriteTexts("LanInforS", texts.LanInforS(language))
    End Sub

    Sub WriteTexts(name As String, values As String())
        Console.WriteLine(name)
        For index = 0 To values.Length - 1
            Console.WriteLine(index & " " & values(index))
        Next
    End Sub

End Module
