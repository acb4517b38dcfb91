Imports System.Reflection

' Тестовый "пользователь" (для SpravkaTest): запускает ProjectSteel.exe из своей папки так, как его
' запускает mono ProjectSteel.exe (точка входа сборки в своем домене, где она - входная сборка),
' нажимает в главном окне пункт меню Args(0) и отвечает на каждое окно сообщения кнопкой Args(1)
' (Yes, No, OK ...), печатая его текст. Нужен для путей программы, которые кончаются оператором End:
' он завершает весь процесс, поэтому их нельзя пройти внутри процесса тестов.
Module Polzovatel
    <STAThread>
    Sub Main(ByVal Args() As String)
        Dim Domen As AppDomain = AppDomain.CreateDomain("ProjectSteel", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Domen.SetData("Punkt", Args(0))
        Domen.SetData("Otvet", Args(1))
        Domen.DoCallBack(AddressOf Nachat)
        Domen.ExecuteAssembly(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ProjectSteel.exe"))
        Console.WriteLine("Программа закрылась сама")
    End Sub

    Private Taymer As Timer
    Private Nazhat As Boolean
    Private ReadOnly Byli As New HashSet(Of Form)
    Private ReadOnly Nachalo As DateTime = DateTime.Now

    ' Выполняется в домене программы, в том же потоке, где затем идет ее цикл сообщений.
    Private Sub Nachat()
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        Taymer = New Timer With {.Interval = 100}
        AddHandler Taymer.Tick, AddressOf Tik
        Taymer.Start()
    End Sub

    Private Sub Tik(ByVal sender As Object, ByVal e As EventArgs)
        If (DateTime.Now - Nachalo).TotalSeconds > 60 Then
            Console.WriteLine("Время вышло")
            Environment.Exit(3)
        End If
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Byli.Contains(F) OrElse Not F.Visible Then Continue For
            If F.GetType().Name = "MDIParent1" Then
                If Nazhat Then Continue For
                Nazhat = True
                Dim Punkt As ToolStripItem = NaytiPunkt(F.Controls.OfType(Of MenuStrip)().First().Items, CStr(AppDomain.CurrentDomain.GetData("Punkt")))
                Console.WriteLine("Пункт меню: " & Punkt.Text)
                Punkt.PerformClick()
                Continue For
            End If
            Byli.Add(F)
            Dim Pole As FieldInfo = F.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Console.WriteLine("Окно: " & If(Pole IsNot Nothing, CStr(Pole.GetValue(F)), F.Text))
            F.DialogResult = CType([Enum].Parse(GetType(DialogResult), CStr(AppDomain.CurrentDomain.GetData("Otvet"))), DialogResult)
            F.Close()
        Next
    End Sub

    ' Пункт меню по имени, на любом уровне меню.
    Private Function NaytiPunkt(ByVal Punkty As ToolStripItemCollection, ByVal Imya As String) As ToolStripItem
        For Each P As ToolStripItem In Punkty
            If P.Name = Imya Then Return P
            If TypeOf P Is ToolStripMenuItem Then
                Dim Nayden As ToolStripItem = NaytiPunkt(CType(P, ToolStripMenuItem).DropDownItems, Imya)
                If Nayden IsNot Nothing Then Return Nayden
            End If
        Next
        Return Nothing
    End Function
End Module
