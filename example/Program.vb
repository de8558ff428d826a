''' <summary>
''' Sums the sizes of all files under the directory given as the first argument, or under the
''' current directory. Ctrl+C stops the scan early. It then loads a one-element language document
''' and prints the product line, the byte total, the language list and the chosen language name.
''' </summary>
Module Program
    Sub Main(args As String())
        startPath = If(args.Length > 0, args(0), Directory.GetCurrentDirectory())
        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                               ' Cancelling the default termination keeps the
                                               ' process running, so the loop ends at its next
                                               ' check and the report still prints a partial total.
                                               e.Cancel = True
                                               canceled = True
                                           End Sub
        For Each file In New DirectoryInfo(startPath).EnumerateFiles("*", New EnumerationOptions With {.RecurseSubdirectories = True})
            If canceled Then Exit For
            resSize += file.Length
        Next
        theme("Background") = Color.White
        xdL.LoadXml($"<language name=""{EN}"" />")
        xeL = xdL.DocumentElement
        Console.WriteLine($"{EFN} {MAIN_VER}.{BUILD_VER}, © {copyright}")
        Console.WriteLine($"{startPath}: {resSize} bytes")
        Console.WriteLine(String.Join(", ", EN, DE, FR, IT, PL, PT_BR, SL, FI, TR, RU, AR, SC, TC, KO))
        Console.WriteLine($"Language: {xeL.GetAttribute("name")}")
    End Sub
End Module
