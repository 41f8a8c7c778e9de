''' <summary>
''' For each culture name given as an argument, sets the shared resource culture, loads that
''' culture's resource set with parent fallback, and prints its base name, culture name and entry
''' count.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim manager = Global.My.Resources.ResourceManager
        For Each name In args
            Global.My.Resources.Culture = New Globalization.CultureInfo(name)
            Dim found = manager.GetResourceSet(Global.My.Resources.Culture, True, True)
            Console.WriteLine($"{manager.BaseName} {Global.My.Resources.Culture.Name} {found.Cast(Of Object).Count()}")
        Next
    End Sub
End Module
