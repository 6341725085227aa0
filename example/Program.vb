''' <summary>
''' For each culture name given, sets the shared resource culture, loads its resource set with
''' fallback to parents, and prints the entry count.
''' </summary>
Module Program
    Sub Main(cultureNames As String())
        For Each name In cultureNames
            Global.My.Resources.Culture = New Globalization.CultureInfo(name)
            Dim manager = Global.My.Resources.ResourceManager
            Dim count = manager.GetResourceSet(Global.My.Resources.Culture, True, True).Cast(Of Object).Count()
            Console.WriteLine($"{name}: {manager.BaseName}, {count} resources")
        Next
    End Sub
End Module
