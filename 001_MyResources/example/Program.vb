' Prints each label of one My.Resources class: <class name> [culture]
Module Program

    Sub Main(args As String())
        If args.Length = 0 Then
            Console.WriteLine("Usage: <class name> [culture]")
            Return
        End If
        ' Finds the class by full name in the assembly holding ChampsExport; an unknown name
        ' yields Nothing.
        Dim labelClass = GetType(My.Resources.ChampsExport).Assembly.GetType("My.Resources." & args(0))
        If labelClass Is Nothing Then
            Console.WriteLine("Unknown class: " & args(0))
            Return
        End If
        ' Pins this class's shared Culture so the lookups below use it; an invalid culture name
        ' throws.
        If args.Length > 1 Then labelClass.GetProperty("Culture", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, New CultureInfo(args(1)))
        For Each label In labelClass.GetProperties(BindingFlags.NonPublic Or BindingFlags.Static)
            ' The String check skips the Culture and ResourceManager properties.
            If label.PropertyType Is GetType(String) Then Console.WriteLine(label.Name & " = " & CStr(label.GetValue(Nothing)))
        Next
    End Sub

End Module
