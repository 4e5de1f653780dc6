''' <summary>
''' Sets the resource culture from the first argument, or invariant culture when none is given, then
''' prints the base name and how many resources that culture's set holds, falling back to parent
''' cultures.
''' </summary>
Module Program
    Sub Main(args As String())
        Global.My.Resources.Culture = If(args.Length > 0, New CultureInfo(args(0)), CultureInfo.InvariantCulture)
        Dim rm = Global.My.Resources.ResourceManager
        Console.WriteLine(rm.BaseName & ": " & rm.GetResourceSet(Global.My.Resources.Culture, True, True).Cast(Of Object).Count() & " resources")
    End Sub
End Module
