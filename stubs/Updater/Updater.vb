' Заглушка программы обновления (stand-in): настоящий Updater - другая программа.
' Она только отмечает свой запуск строкой в Updater.log рядом с собой.
Module Updater
    Sub Main()
        Dim Papka As String = System.AppDomain.CurrentDomain.BaseDirectory
        System.IO.File.AppendAllText(System.IO.Path.Combine(Papka, "Updater.log"), "Updater started " & DateTime.Now.ToString("s") & Environment.NewLine)
    End Sub
End Module
