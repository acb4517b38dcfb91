' Заглушка программы обновления (stand-in): настоящий Updater - другая программа.
' Она только отмечает свой запуск строкой в Updater.log рядом с собой.
Module Updater
    Sub Main()
        ' Программа запускает его по пути с "\" (Application.StartupPath & "\Updater.exe"); под Mono
        ' (MONO_IOMAP=all) BaseDirectory тогда - папка выше, поэтому папка берется из пути с "\" -> "/".
        Dim Papka As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, System.IO.Path.DirectorySeparatorChar))
        System.IO.File.AppendAllText(System.IO.Path.Combine(Papka, "Updater.log"), "Updater started " & DateTime.Now.ToString("s") & Environment.NewLine)
    End Sub
End Module
