Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Reflection

' Меню "Справка" MDIParent1: проверка обновления и письмо автору. Вместо внешних частей - заглушки из stubs/:
' веб-сервер Sayt.exe (программа идет к нему как к прокси), CDO.dll (CDO.Message кладет письмо в папку
' CDO_PAPKA), Updater (Resource1.Updater). Номер версии программы 1.0.0 код сравнивает как число
' CInt("1" & "0" & "0" & "0") = 1000: 999 <= 1000 - версия последняя, 1001 > 1000 - есть новая.
Public Class SpravkaTest

    ' Папка тестов: ProjectSteel.exe, CDO.dll, Sayt.exe, Polzovatel.exe.
    Private Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory

    ' Запускает заглушку веб-сервера, отдающую Nomer, на свободном порту.
    Private Shared Function Sayt(ByVal Nomer As String, ByRef Port As Integer) As Process
        Dim Svobodny As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Svobodny.Start()
        Port = CType(Svobodny.LocalEndpoint, IPEndPoint).Port
        Svobodny.Stop()
        Dim Server As Process = Process.Start(New ProcessStartInfo(Path.Combine(Bin, "Sayt.exe"), Nomer & " " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Server.StandardOutput.ReadLine()   ' "Sayt: 127.0.0.1:..." - слушает
        Return Server
    End Function

    <Fact>
    Sub Obnovlenie_NomerNizhe_VersiyaPoslednyaya()
        Dim Port As Integer
        Dim Server As Process = Sayt("999", Port)
        Dim Proksi As IWebProxy = WebRequest.DefaultWebProxy
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        ' Закачку CVersion.inf ведет закрытый WebClient wc; его событие после обработчика программы - знак конца.
        Dim wc As WebClient = CType(GetType(MDIParent1).GetProperty("wc", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Glavnoe), WebClient)
        Dim Gotovo As Boolean = False
        Dim Konec As AsyncCompletedEventHandler = Sub(s, e) Gotovo = True
        AddHandler wc.DownloadFileCompleted, Konec
        ' Как в цикле сообщений программы: событие закачки приходит в этот же поток (иначе xunit отдал бы его другому).
        Dim Kontekst As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Try
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Port)   ' то, что http_proxy дает процессу программы
            Dim Okna As List(Of String) = SDialogami(Sub()
                                                         Sobytie(Glavnoe.ПроверитьОбновлениеToolStripMenuItem, "Click")
                                                         Dim Srok As DateTime = DateTime.Now.AddSeconds(30)
                                                         While Not Gotovo AndAlso DateTime.Now < Srok
                                                             Application.DoEvents()
                                                             Threading.Thread.Sleep(20)
                                                         End While
                                                     End Sub)
            Assert.Equal({"Вы используете последнюю версию программы [1.0.0.0]"}, Okna)
        Finally
            RemoveHandler wc.DownloadFileCompleted, Konec
            Threading.SynchronizationContext.SetSynchronizationContext(Kontekst)
            WebRequest.DefaultWebProxy = Proksi
            Server.Kill()
        End Try
    End Sub

    ' Ответ "Да" кончается оператором End (Environment.Exit), который закрыл бы и процесс тестов. Поэтому здесь
    ' программа идет в своем процессе: копия папки тестов во временной папке, Polzovatel.exe запускает в ней
    ' ProjectSteel.exe (как mono ProjectSteel.exe), жмет "Автоматическое обновление ..." и отвечает "Да".
    <Fact>
    Sub Obnovlenie_NomerVyshe_OtvetDa_KopiyaVBackupIZapuskUpdater()
        Dim Papka As String = Path.Combine(Path.GetTempPath(), "ProjectSteel-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Papka)
        For Each F As String In Directory.GetFiles(Bin)
            File.Copy(F, Path.Combine(Papka, Path.GetFileName(F)))
        Next
        Dim Port As Integer
        Dim Server As Process = Sayt("1001", Port)
        Try
            Dim Start As New ProcessStartInfo(Path.Combine(Papka, "Polzovatel.exe"), "ПроверитьОбновлениеToolStripMenuItem Yes") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8, .WorkingDirectory = Papka}
            Start.EnvironmentVariables("http_proxy") = "http://127.0.0.1:" & Port
            Start.EnvironmentVariables("CDO_PAPKA") = Path.Combine(Papka, "Pochta")
            Using Programma As Process = Process.Start(Start)   ' MONO_IOMAP и DISPLAY - от процесса тестов
                Dim Vyvod As String = Programma.StandardOutput.ReadToEnd()
                Programma.WaitForExit()
                Assert.Contains("Окно: Имеется новая версия программы. Обновить?", Vyvod)
                Assert.Equal(0, Programma.ExitCode)   ' End, а не "Время вышло" (3)
            End Using
            Assert.True(File.Exists(Path.Combine(Papka, "Backup", "ProjectSteel.exe")))
            Dim Srok As DateTime = DateTime.Now.AddSeconds(30)
            While Not File.Exists(Path.Combine(Papka, "Updater.log")) AndAlso DateTime.Now < Srok
                Threading.Thread.Sleep(100)
            End While
            Assert.True(File.Exists(Path.Combine(Papka, "Updater.log")))
        Finally
            Server.Kill()
            Directory.Delete(Papka, True)
        End Try
    End Sub

    <Fact>
    Sub PismoAvtoru_PrikhoditVPapkuZaglushki()
        Dim Pochta As String = Path.Combine(Path.GetTempPath(), "ProjectSteel-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("CDO_PAPKA", Pochta)
        Try
            Dim Glavnoe As MDIParent1 = Formy.MDIParent1
            Glavnoe.Show()
            Dim Soobshcheniya As List(Of String) = Nothing
            SDialogami(Sub() Sobytie(Glavnoe.НаписатьПисьмоАвторуToolStripMenuItem, "Click"), DialogResult.Cancel,
                       Sub(F)
                           Dim Pismo As frmMail = CType(F, frmMail)
                           Pismo.TextBox1.Text = "polzovatel@mail.example"
                           Pismo.TextBox2.Text = "Вопрос по расчету 006"
                           Pismo.TextBox3.Text = "Проверьте, пожалуйста, расчет балки Б1."
                           Soobshcheniya = SDialogami(Sub() Sobytie(Pismo.Button1, "Click"))
                       End Sub)
            Assert.Equal({"Письмо отправлено автору."}, Soobshcheniya)
            Dim Tekst As String = File.ReadAllText(Directory.GetFiles(Pochta).Single(), Text.Encoding.GetEncoding(1251))
            Assert.Contains("To: author@mail.example", Tekst)
            Assert.Contains("Subject: Вопрос по расчету 006", Tekst)
            Assert.Contains("polzovatel@mail.example", Tekst)
            Assert.Contains("Проверьте, пожалуйста, расчет балки Б1.", Tekst)
            ' Пароль почты, с которым идет письмо, - в ProjectSteel.exe.config, а в самой программе его нет.
            Dim Nastroyki As New Xml.XmlDocument()
            Nastroyki.Load(Path.Combine(Bin, "ProjectSteel.exe.config"))
            Dim Parol As String = Nastroyki.SelectSingleNode("//setting[@name='Pochta_Parol']/value").InnerText
            Assert.NotEmpty(Parol)
            Assert.DoesNotContain(BitConverter.ToString(Text.Encoding.Unicode.GetBytes(Parol)),
                                  BitConverter.ToString(File.ReadAllBytes(Path.Combine(Bin, "ProjectSteel.exe"))))
        Finally
            Environment.SetEnvironmentVariable("CDO_PAPKA", Nothing)
            Formy.frmMail = Nothing   ' закрыть насовсем: иначе Mono при выгрузке тестов падает в его финализаторе (Owner)
            If Directory.Exists(Pochta) Then Directory.Delete(Pochta, True)
        End Try
    End Sub

End Class
