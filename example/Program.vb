''' <summary>
''' Sets the resource culture to French, then prints it, the manager's base name and whether two
''' reads return one instance.
''' </summary>
Module Program
    Sub Main()
        My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Dim first = My.Resources.ResourceManager
        Dim second = My.Resources.ResourceManager
        Console.WriteLine("Culture: " & My.Resources.Culture.Name)
        Console.WriteLine("BaseName: """ & first.BaseName & """")
        Console.WriteLine("Same manager: " & Object.ReferenceEquals(first, second))
    End Sub
End Module
