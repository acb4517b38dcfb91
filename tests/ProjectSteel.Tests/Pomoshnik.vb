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
    ''' Obrabotka, если задана, получает окно до закрытия.
    ''' </summary>
    Function SDialogami(ByVal Deystvie As Action, Optional ByVal Otvet As DialogResult = DialogResult.OK, Optional ByVal Obrabotka As Action(Of Form) = Nothing) As List(Of String)
        Dim Teksty As New List(Of String)
        Dim Byli As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim T As New Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Byli.Contains(F) OrElse Not F.Visible OrElse Not F.Modal Then Continue For
                                   Byli.Add(F)
                                   Dim Pole As FieldInfo = F.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                   Teksty.Add(If(Pole IsNot Nothing, CStr(Pole.GetValue(F)), F.Text))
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

End Module
