Imports System.Reflection

Module Program
    Sub Main()
        ' Binding by display name throws if no matching assembly can be found.
        Dim a = Assembly.Load("Pelvalio.Win.UltraWinGrid.v6.3")
        Console.WriteLine(a.FullName)
        ' A missing attribute yields Nothing, making the property read throw.
        Console.WriteLine(a.GetCustomAttribute(Of AssemblyTitleAttribute).Title)
        Console.WriteLine(a.GetCustomAttribute(Of AssemblyDescriptionAttribute).Description)
        Console.WriteLine(a.GetCustomAttribute(Of AssemblyConfigurationAttribute).Configuration)
    End Sub
End Module
