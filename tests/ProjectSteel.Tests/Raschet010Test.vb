''' <summary>
''' Расчет 010 (Form10, Module010): ребра жесткости балки.
''' Сечение во всех тестах - сварной двутавр через frmSechenie: h = 100, bf1 = bf2 = 30,
''' tf1 = tf2 = 2, tw = 1 см. Ручной счет:
'''   hef = hw = 100 - 2 - 2 - 2·0 = 96 см; √(Ry/E) = √(245/206000) = 0,034487;
'''   λw = 96/1·0,034487 = 3,311 (≥ 3,2 и > 3,2);
'''   Ix = 2·(30·2³/12 + 30·2·49²) + 1·96³/12 = 361888 см4, c = 50 см, Wx = 361888/50 = 7237,8 см3;
'''   σ = Mx·100/Wx/γc = 100·100/7237,8/1 = 1,3817 т/см2, Ry = 245/98,1 = 2,4975 т/см2;
'''   λuw = 5,5·√(2,4975/1,3817) = 7,39 > λw, продольные ребра не требуются (строки 5-8 "-").
''' </summary>
Public Class Raschet010Test

    ''' <summary>Открывает Form10 из дерева и применяет к нему сварной двутавр через frmSechenie.</summary>
    Private Function Form10SSecheniem() As Form10
        OtkrytIzDereva("Узел27")
        Dim F As Form10 = Formy.Form10
        Assert.True(F.Visible)
        SvarnoyDvutavr(F.PictureBox2, 100, 30, 30, 2, 2, 1)
        Assert.Equal("Сварной двутавр", F.Label10.Text)
        Assert.Equal(361888D, F.N_Ix.Value)
        Assert.Equal(50D, F.N_C.Value)
        F.N_Mx.Value = 100
        F.N_Lef.Value = 6
        F.N_Ry.Value = 245
        F.N_E.Value = 206000
        F.N_γc.Value = 1
        F.N_h1.Value = 20
        F.CHK_PodvijnayaNagruzka.Checked = False
        F.CHK_FLoc.Checked = False
        F.CHK_OpiraniePlit.Checked = False
        F.CHK_Ugolok.Checked = False
        Return F
    End Function

    Private Function Znachenie(ByVal F As Form10, ByVal Stroka As Integer) As String
        Return F.ListView1.Items(Stroka).SubItems(2).Text
    End Function

    <Fact>
    Sub Klass2_Metod2_ShirinaITolschinaReberIOtchet()
        Dim F As Form10 = Form10SSecheniem()
        F.CMB_Class.SelectedItem = "2-й или 3-й"
        F.RadioButton2.Checked = True
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' 2-й класс: ребра нужны всегда; λw ≥ 3,2 -> a = 2·96 = 192 см.
        ' Метод 2: br1 = (960/24 + 40)/10 = 8,0; br2 = (960/30 + 25)/10 = 5,7 см.
        ' tr1 = max(2·8·0,034487 = 0,55; 9·96·1³/8³ = 1,6875) = 1,7 см.
        ' tr2 = max(2·5,7·0,034487 = 0,39; 36·96/(12,4³ - 1) = 1,8136) = 1,8 см.
        Assert.Equal("Ребра жесткости: ТРЕБУЮТСЯ!", F.Label66.Text)
        Assert.Equal(CStr(192.0), Znachenie(F, 0))
        Assert.Equal(CStr(5.7), Znachenie(F, 1))
        Assert.Equal(CStr(8.0), Znachenie(F, 2))
        Assert.Equal(CStr(1.8), Znachenie(F, 3))
        Assert.Equal(CStr(1.7), Znachenie(F, 4))
        For Stroka As Integer = 5 To 9
            Assert.Equal("-", Znachenie(F, Stroka))
        Next

        ' Пояснительная записка: исходные данные (h, Ix, Ry, E) и результат (a, tr1).
        Dim Tekst As String = Nothing
        Assert.Equal({"010. Расчет ребер жесткости балки"}, Otchet(F.Button2, Tekst))
        Assert.Contains("h = 100 ", Tekst)
        Assert.Contains(" = 361888 ", Tekst)
        Assert.Contains(" = 245 ", Tekst)
        Assert.Contains(" = 206000 ", Tekst)
        Assert.Contains(" = 192 ", Tekst)
        Assert.Contains(" = " & CStr(1.6875) & " ", Tekst)
        ' 2-й класс: λb = 600/30·0,034487 = 0,6897, λub = (0,35 + 0,048 + 30/98·(0,76 - 0,3))·√(2,4975/1,3817) = 0,7244.
        ' λb ≤ λub: записка не пишет "λb = 0,6897 > λub" (знак ≤ под Mono искажается при чтении RTF, его не ищем).
        Assert.Contains(" = " & CStr(0.6897) & " ", Tekst)
        Assert.DoesNotContain(" = " & CStr(0.6897) & " > ", Tekst)

        ' Одиночный уголок: Jr = tr2·(2·br2 + tw)³/12 - tr2·tw³/12 = 1,8136·(12,4³ - 1)/12 = 287,99 см4;
        ' t·(s³ + s·t² - t³)/3 при s = 9 достигает его при t = 1,2 см, при s = 5 - не больше 208 при t до 10 см.
        F.CHK_Ugolok.Checked = True
        F.N_S.Value = 9
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))
        Assert.Equal(CStr(1.2), Znachenie(F, 9))
        F.N_S.Value = 5
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))
        Assert.Equal("> 10", Znachenie(F, 9))
    End Sub

    <Fact>
    Sub Klass1_Metod1_NastilDaetShag3hef_ShirinaPoSvesuPoyasa()
        Dim F As Form10 = Form10SSecheniem()
        F.CMB_Class.SelectedItem = "1-й"
        F.RadioButton1.Checked = True
        F.CHK_OpiraniePlit.Checked = True
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' 1-й класс, подвижной нагрузки нет, λw = 3,311 > 3,2 -> ребра нужны; настил -> a = 3·96 = 288 см.
        ' Метод 1: br = max(формула; (30 - 1)/2 = 14,5) = 14,5 см для обоих видов ребер.
        ' tr1 = max(2·14,5·0,034487 = 1,0001; 9·96/14,5³ = 0,28) = 1,0 см;
        ' tr2 = max(1,0001; 36·96/(30³ - 1) = 0,13) = 1,0 см.
        Assert.Equal("Ребра жесткости: ТРЕБУЮТСЯ!", F.Label66.Text)
        Assert.Equal(CStr(288.0), Znachenie(F, 0))
        Assert.Equal(CStr(14.5), Znachenie(F, 1))
        Assert.Equal(CStr(14.5), Znachenie(F, 2))
        Assert.Equal(CStr(1.0), Znachenie(F, 3))
        Assert.Equal(CStr(1.0), Znachenie(F, 4))
    End Sub

    <Fact>
    Sub IzForm8_BezKlassa_OtkazIBezRascheta()
        ' Form10 открывается ссылкой Form8 (Button4 на панели переходов).
        OtkrytIzDereva("Узел9")
        Dim F8 As Form8 = Formy.Form8
        Sobytie(F8.PictureBox23, "Click")
        SDialogami(Sub() Sobytie(F8.Button4, "Click"), DialogResult.Yes)
        Dim F As Form10 = Formy.Form10
        Assert.True(F.Visible)
        Assert.False(F8.Visible)
        Assert.Equal(10, CInt(NomerRascheta))
        F.CMB_Class.SelectedIndex = -1
        F.Label66.Text = ""
        Assert.Equal({"Выберите класс балки!"}, SDialogami(Sub() Sobytie(F.Button5, "Click")).ToArray())
        Assert.Equal("", F.Label66.Text)
        ' Пояснительная записка не открывается.
        Assert.Equal({"Выберите класс балки!"}, SDialogami(Sub() Sobytie(F.Button2, "Click")).ToArray())
    End Sub

End Class
