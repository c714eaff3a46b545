' Does a caller's part: reads the images through Resources2, then takes the settings and saves them.
Module Program
    Sub Main()
        ' Each key repeats its property name so the printed lines can be matched to resources; a
        ' repeated key would make this initializer throw ArgumentException.
        Dim images As New Dictionary(Of String, Bitmap) From {
            {"Aceptar2", Resources2.Aceptar2},
            {"aceptar60x60", Resources2.aceptar60x60},
            {"Actions_arrow_left_double_icon", Resources2.Actions_arrow_left_double_icon},
            {"Actions_arrow_right_double_icon", Resources2.Actions_arrow_right_double_icon},
            {"anadir45x45", Resources2.anadir45x45},
            {"Cancel50", Resources2.Cancel50},
            {"eliminar", Resources2.eliminar},
            {"mesa12__", Resources2.mesa12__},
            {"mesa4", Resources2.mesa4},
            {"mesa6_1", Resources2.mesa6_1},
            {"mesaRedonda1", Resources2.mesaRedonda1},
            {"modificar", Resources2.modificar},
            {"salir", Resources2.salir}}
        For Each image In images
            ' An image property that returned Nothing would throw NullReferenceException here.
            Console.WriteLine("{0}: {1}x{2}", image.Key, image.Value.Width, image.Value.Height)
        Next
        ' Saving comes after every image is read and printed, so a failure while loading images
        ' leaves settings unsaved.
        Settings.Save()
        Console.WriteLine("Settings saved.")
    End Sub
End Module
