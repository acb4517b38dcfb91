Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Помощник тестов: вызывает события элементов так, как их вызывает пользователь, и закрывает
''' модальные окна (MsgBox, ShowDialog), которые открывает код программы.
''' </summary>
Module Pomoshnik

    ''' <summary>Экземпляры форм по умолчанию программы (то же, что Form6 внутри нее).</summary>
    ReadOnly Property Formy As ProjectSteel.My.MyProject.MyForms
        Get
            Return ProjectSteel.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Вызывает защищенный метод OnИмя элемента (Click, DoubleClick, ...).</summary>
    Sub Sobytie(ByVal Element As Object, ByVal Imya As String, Optional ByVal Args As EventArgs = Nothing)
        Dim M As MethodInfo = Element.GetType().GetMethod("On" & Imya, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        M.Invoke(Element, New Object() {If(Args, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Выполняет действие, закрывая каждое открытое им модальное окно с ответом Otvet
    ''' (немодальные формы, например открытые переходом между расчетами, остаются).
    ''' Возвращает тексты окон: для MsgBox - текст сообщения, для формы - ее заголовок.
    ''' Obrabotka, если задана, получает окно до закрытия; в Zagolovki, если задан, - заголовки всех окон.
    ''' </summary>
    Function SDialogami(ByVal Deystvie As Action, Optional ByVal Otvet As DialogResult = DialogResult.OK, Optional ByVal Obrabotka As Action(Of Form) = Nothing,
                        Optional ByVal Zagolovki As List(Of String) = Nothing) As List(Of String)
        Dim Teksty As New List(Of String)
        Dim Byli As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim T As New Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Byli.Contains(F) OrElse Not F.Visible OrElse Not F.Modal Then Continue For
                                   Byli.Add(F)
                                   Dim Pole As FieldInfo = F.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                   Teksty.Add(If(Pole IsNot Nothing, CStr(Pole.GetValue(F)), F.Text))
                                   If Zagolovki IsNot Nothing Then Zagolovki.Add(F.Text)
                                   If Obrabotka IsNot Nothing AndAlso Pole Is Nothing Then Obrabotka(F)
                                   F.DialogResult = Otvet
                                   F.Close()
                               Next
                           End Sub
        T.Start()
        Try
            Deystvie()
        Finally
            T.Stop()
            T.Dispose()
        End Try
        Return Teksty
    End Function

    ''' <summary>
    ''' Открывает расчет (окно) из дерева главного окна, как пользователь: показывает MDIParent1,
    ''' выбирает узел по имени Uzel (например, "Узел7" - расчет 006) и дважды щелкает по дереву.
    ''' </summary>
    Sub OtkrytIzDereva(ByVal Uzel As String)
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        Application.DoEvents()
        Glavnoe.TreeView1.SelectedNode = Glavnoe.TreeView1.Nodes.Find(Uzel, True)(0)
        Sobytie(Glavnoe.TreeView1, "DoubleClick")
    End Sub

    ''' <summary>
    ''' Применяет к расчету сварной двутавр: щелчок по картинке сечения формы (Kartinka) открывает
    ''' frmSechenie; в нем "Двутавр сварной" (Button2), флажок "Несимметричный" снят,
    ''' размеры в см: высота H, ширины поясов B1 (верхнего) и B2 (нижнего), их толщины Tf1 и Tf2,
    ''' толщина стенки Tw; затем "Заполнить таблицу" (Button_dv1) и "Применить к расчету" (Button55).
    ''' </summary>
    Sub SvarnoyDvutavr(ByVal Kartinka As PictureBox, ByVal H As Decimal, ByVal B1 As Decimal, ByVal B2 As Decimal,
                       ByVal Tf1 As Decimal, ByVal Tf2 As Decimal, ByVal Tw As Decimal)
        SDialogami(Sub() Sobytie(Kartinka, "Click"), DialogResult.Cancel,
                   Sub(Okno)
                       Dim S As frmSechenie = TryCast(Okno, frmSechenie)
                       If S Is Nothing Then Return
                       Assert.True(S.Button2.Enabled)
                       Sobytie(S.Button2, "Click")
                       S.CheckBox1.Checked = False
                       S.NumericUpDown1.Value = H
                       S.NumericUpDown2.Value = B1
                       S.NumericUpDown3.Value = B2
                       S.NumericUpDown4.Value = Tf1
                       S.NumericUpDown5.Value = Tf2
                       S.NumericUpDown6.Value = Tw
                       Sobytie(S.Button_dv1, "Click")
                       Assert.True(S.Button55.Enabled)
                       Sobytie(S.Button55, "Click")
                   End Sub)
    End Sub

    ''' <summary>
    ''' Применяет к расчету прокатный двутавр: щелчок по картинке сечения формы (Kartinka) открывает
    ''' frmSechenie; в нем "Двутавр прокатный" (Button1), в дереве сортамента - узел Katalog
    ''' (сортамент), затем узел Razmer (профиль), и "Применить к расчету" (Button55). Сначала
    ''' сортамент, чтобы выбор размера вызвал AfterSelect, даже если этот профиль уже был выбран.
    ''' </summary>
    Sub ProkatnyyDvutavr(ByVal Kartinka As PictureBox, ByVal Katalog As String, ByVal Razmer As String)
        SDialogami(Sub() Sobytie(Kartinka, "Click"), DialogResult.Cancel,
                   Sub(Okno)
                       Dim S As frmSechenie = TryCast(Okno, frmSechenie)
                       If S Is Nothing Then Return
                       Sobytie(S.Button1, "Click")
                       S.TreeView1.SelectedNode = S.TreeView1.Nodes.Find(Katalog, True)(0)
                       S.TreeView1.SelectedNode = S.TreeView1.Nodes.Find(Razmer, True)(0)
                       Sobytie(S.Button55, "Click")
                   End Sub)
    End Sub

    ''' <summary>
    ''' Щелчок по кнопке "Пояснительная записка": возвращает заголовки открытых ею окон, а в Tekst -
    ''' текст отчета frmReport.RtfRep.
    ''' </summary>
    Function Otchet(ByVal Knopka As Button, ByRef Tekst As String) As String()
        Dim T As String = Nothing
        Dim Okna As List(Of String) = SDialogami(Sub() Sobytie(Knopka, "Click"), DialogResult.OK,
                                                 Sub(Okno) If Okno Is Formy.frmReport Then T = Formy.frmReport.RtfRep.Text)
        Tekst = T
        Return Okna.ToArray()
    End Function

End Module
