Imports System.Globalization

Module Program

    Sub Main(args As String())
        ' The first argument picks the culture, and every later argument is a resource name.
        Global.My.Resources.Culture = New CultureInfo(args(0))
        For Each name In args.Skip(1)
            Dim value = Global.My.Resources.ResourceManager.GetString(name, Global.My.Resources.Culture)
            ' A name with no string in the set yields Nothing, which is printed as the
            ' placeholder.
            Console.WriteLine(name & ": " & If(value, "(none in the set)"))
        Next
    End Sub

End Module
