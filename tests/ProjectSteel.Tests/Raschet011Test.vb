''' <summary>
''' Расчет 011 (Form11, Module011): местная устойчивость свеса сжатого пояса, пп. 8.5.18 - 8.5.20
''' СП 16.13330.2017. Сечение - сварной двутавр h = 50, bf1 = bf2 = 24, tf1 = tf2 = 1, tw = 0,6 см,
''' примененный к расчету через frmSechenie.
''' Ручной счет сечения: hef = 50 - 1 - 1 = 48 см, bef = (24 - 0,6)/2 = 11,7 см, c = 25 см,
''' Ix = 2·24·1·(1/12 + 24,5²) + 0,6·48³/12 = 28816 + 5529,6 = 34345,6 см4.
''' λf = 11,7/1·√(280/206000) = 11,7·0,036867 = 0,43134.
''' </summary>
Public Class Raschet011Test

    ''' <summary>Открывает Form11 из дерева и применяет к ней сварной двутавр через frmSechenie.</summary>
    Private Function Form11SSecheniem() As Form11
        OtkrytIzDereva("Узел11")
        Dim F As Form11 = Formy.Form11
        SvarnoyDvutavr(F.PictureBox2, 50, 24, 24, 1, 1, 0.6D)
        Assert.Equal("Сварной двутавр", F.Label10.Text)
        Assert.Equal(34345.6D, F.N_Ix.Value)
        Assert.Equal(25D, F.N_C.Value)
        Assert.Equal(24D, F.N_Bf1.Value)
        F.N_Mx.Value = 7.31D
        F.N_My.Value = 0.74D
        F.NDN_Ryw.Value = 240
        F.NDN_Ryf.Value = 280
        F.N_E.Value = 206000
        F.N_γc.Value = 0.9D
        F.CHK_Ugolok.Checked = False
        Return F
    End Function

    Private Function Ispolzovanie(ByVal F As Form11) As Double
        Return CDbl(F.Label57.Text.Replace(" %", ""))
    End Function

    <Fact>
    Sub Klass1_IKlass23_SOtgibomIBezNego_SovpadayutSRuchnymSchetom()
        Dim F As Form11 = Form11SSecheniem()

        ' Класс 1: Wx = 34345,6/25 = 1373,824 см3, Wy = 1·24²/6 = 96 см3,
        ' σc = (731/1373,824 + 74/96)/0,9 = (0,53209 + 0,77083)/0,9 = 1,44769 т/см2,
        ' λuf = 0,5·√((280/98,1)/1,44769) = 0,5·√(2,85423/1,44769) = 0,70206; 0,43134/0,70206 = 61,44 %.
        F.CMB_Class.SelectedIndex = 0
        Sobytie(F.Button5, "Click")
        Assert.InRange(Ispolzovanie(F), 61.34, 61.54)
        Assert.Equal("Устойчивость сжатого пояса обеспечена", F.Label56.Text)

        ' Класс 2 или 3: λw = 48/0,6·√(240/206000) = 80·0,034133 = 2,7306,
        ' λuf = 0,17 + 0,06·2,7306 = 0,33384; 0,43134/0,33384 = 129,21 % - не обеспечена.
        F.CMB_Class.SelectedIndex = 1
        Sobytie(F.Button5, "Click")
        Assert.InRange(Ispolzovanie(F), 129.11, 129.31)
        Assert.Equal("Устойчивость сжатого пояса НЕ обеспечена", F.Label56.Text)
        Assert.Equal(Color.Red, F.Label56.ForeColor)

        ' То же с отгибом aef = 4, t = 0,5 см: λuf = 1,5·0,33384 = 0,50076, 0,43134/0,50076 = 86,14 %;
        ' ширина отгиба 0,3·11,7/4 = 87,75 %; λf1 = 4/0,5·0,036867 = 0,29494, 0,29494/0,5 = 58,99 %.
        ' Наибольшее - 87,75 %.
        F.CHK_Ugolok.Checked = True
        F.N_Aef.Value = 4
        F.N_t.Value = 0.5D
        Sobytie(F.Button5, "Click")
        Assert.InRange(Ispolzovanie(F), 87.65, 87.85)
        Assert.Equal("Устойчивость сжатого пояса обеспечена", F.Label56.Text)
    End Sub

    ''' <summary>
    ''' Прокатный двутавр 60Б1 (СТО АСЧМ 20-93): h = 59,6, bf = 19,9, tf = 1,5, tw = 1, R = 2,2 см. Радиус закругления
    ''' уменьшает обе ширины: hef = 59,6 - 1,5 - 1,5 - 2·2,2 = 52,2 см, bef = (19,9 - 1)/2 - 2,2 = 7,25 см.
    ''' Ryw = Ryf = 390 МПа: √(390/206000) = 0,043511;
    ''' λw = 52,2/1·0,043511 = 2,27127 (больше 2,2), λuf = 0,17 + 0,06·2,27127 = 0,30628;
    ''' λf = 7,25/1,5·0,043511 = 0,21030; 0,21030/0,30628 = 68,66 % - обеспечена.
    ''' </summary>
    <Fact>
    Sub ProkatnyyDvutavr_Klass23_RadiusVBefIHef()
        OtkrytIzDereva("Узел11")
        Dim F As Form11 = Formy.Form11
        ProkatnyyDvutavr(F.PictureBox2, "Узел0", "Узел28")   ' СТО АСЧМ 20-93, 60Б1
        Assert.Equal("Прокатный двутавр 60Б1", F.Label10.Text)
        Assert.Equal(2.2D, F.N_R.Value)
        Assert.Equal(1.5D, F.N_Tf2.Value)
        F.NDN_Ryw.Value = 390
        F.NDN_Ryf.Value = 390
        F.N_E.Value = 206000
        F.CHK_Ugolok.Checked = False
        F.CMB_Class.SelectedIndex = 1
        Sobytie(F.Button5, "Click")
        Assert.InRange(Ispolzovanie(F), 68.56, 68.76)
        Assert.Equal("Устойчивость сжатого пояса обеспечена", F.Label56.Text)
    End Sub

    <Fact>
    Sub BezKlassa_OtkazyvaetIRaschetIOtchet()
        Dim F As Form11 = Form11SSecheniem()
        F.CMB_Class.SelectedIndex = -1
        Assert.Equal({"Выберите класс балки!"}, SDialogami(Sub() Sobytie(F.Button5, "Click")))
        Assert.Equal({"Выберите класс балки!"}, SDialogami(Sub() Sobytie(F.Button2, "Click")))
    End Sub

    <Fact>
    Sub Otchet_SoderzhitIskhodnyeDannyeIRezultat()
        Dim F As Form11 = Form11SSecheniem()
        F.CMB_Class.SelectedIndex = 0
        Dim Tekst As String = Nothing
        Assert.Equal({"011. Проверка устойчивости сжатого пояса балки"}, Otchet(F.Button2, Tekst))
        Assert.Contains("h = 50 ", Tekst)
        Assert.Contains("bf1 = 24 ", Tekst)
        Assert.Contains("Ix = " & CSng(34345.6).ToString() & " ", Tekst)
        Assert.Contains("Mx = " & CSng(7.31).ToString() & " ", Tekst)
        Assert.Contains("My = " & CSng(0.74).ToString() & " ", Tekst)
        ' Результат отчета - тот же, что на форме (61,4 % по ручному счету выше).
        Assert.InRange(Ispolzovanie(F), 61.34, 61.54)
        Assert.Contains(F.Label57.Text, Tekst)
    End Sub

End Class
