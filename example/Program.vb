''' <summary>
''' Sets the resource culture from the first argument, else invariant, then prints it and the
''' resource manager's base name.
''' </summary>
Module Program
    Sub Main(args As String())
        ResourceStrings.Culture = If(args.Length > 0, New CultureInfo(args(0)), CultureInfo.InvariantCulture)
        Console.WriteLine("Culture: " & ResourceStrings.Culture.Name & " (" & ResourceStrings.Culture.EnglishName & ")")
        Console.WriteLine("Resource base name: " & ResourceStrings.ResourceManager.BaseName)
    End Sub
End Module
