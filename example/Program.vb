''' <summary>
''' Prints the resource base name, the culture from the first argument, and its entry count.
''' </summary>
Module Program
    Sub Main(args As String())
        My.Resources.Culture = If(args.Length > 0, New CultureInfo(args(0)), CultureInfo.InvariantCulture)
        Dim entries = My.Resources.ResourceManager.GetResourceSet(My.Resources.Culture, True, True)
        ' ResourceSet is a non-generic enumerable, so Cast is needed before Count.
        Console.WriteLine($"{My.Resources.ResourceManager.BaseName} '{My.Resources.Culture.Name}': {entries.Cast(Of Object)().Count()} entries")
    End Sub
End Module
