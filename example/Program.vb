' The start of the resource library: prints every embedded image with its size.
' Usage: dotnet run --project example [culture], e.g. fr-FR.
Module Program
    Sub Main(args As String())
        If args.Length > 0 Then My.Resources.Culture = New Globalization.CultureInfo(args(0))
        Dim culture = If(My.Resources.Culture, Globalization.CultureInfo.CurrentUICulture)
        Console.WriteLine("Resources: " & My.Resources.ResourceManager.BaseName & " (" & culture.Name & ")")
        For Each entry As DictionaryEntry In My.Resources.ResourceManager.GetResourceSet(culture, True, True)
            Dim image As Drawing.Bitmap = entry.Value
            Console.WriteLine("{0}: {1}x{2}", entry.Key, image.Width, image.Height)
        Next
        Dim bg1 = My.Resources.bg1
        Console.WriteLine("bg1 property: {0}x{1}", bg1.Width, bg1.Height)
        Dim dashboard = My.Resources.Dashboard_Alt_512x512
        Console.WriteLine("Dashboard_Alt_512x512 property: {0}x{1}", dashboard.Width, dashboard.Height)
    End Sub
End Module
