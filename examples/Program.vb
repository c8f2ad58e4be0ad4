Imports System.Drawing
Imports System.Reflection

Module Program

    Sub Main()
        ' Reflection over the static non-public properties of the generated resources class lists
        ' every embedded bitmap without naming each one.
        For Each resource In GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            If resource.PropertyType Is GetType(Bitmap) Then
                ' The property is Shared, so GetValue takes Nothing as its target.
                Dim bitmap = CType(resource.GetValue(Nothing), Bitmap)
                Console.WriteLine("{0}: {1}x{2}", resource.Name, bitmap.Width, bitmap.Height)
            End If
        Next
        ' Persists the current settings values before reporting success.
        My.Settings.Save()
        Console.WriteLine("My.Settings saved.")
    End Sub
End Module
