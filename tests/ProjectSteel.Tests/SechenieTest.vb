Public Class SechenieTest

    Private Function Stroka(ByVal S As frmSechenie, ByVal I As Integer) As String
        Return S.ListView1.Items(I).SubItems(2).Text
    End Function

    <Fact>
    Sub ProkatnyyDvutavr_ZapolnyaetTablicu_IPrimenyaetsyaKForm6()
        OtkrytIzDereva("Узел7")
        Dim h, b, tf, Ix, Wx, h26020, tf26020, PosleGruppy As String
        Dim Knopka, KnopkaPosleGruppy As Boolean
        SDialogami(Sub() Sobytie(Formy.Form6.PictureBox2, "Click"), DialogResult.Cancel,
                   Sub(F)
                       Dim S As frmSechenie = DirectCast(F, frmSechenie)
                       Sobytie(S.Button1, "Click")
                       ' ГОСТ 26020-83: строки таблицы идут не по порядку дерева.
                       S.TreeView1.SelectedNode = S.TreeView1.Nodes.Find("Узел0_10", True)(0)
                       h26020 = Stroka(S, 24) : tf26020 = Stroka(S, 27)
                       S.TreeView1.SelectedNode = S.TreeView1.Nodes.Find("Узел0", True)(0)
                       PosleGruppy = Stroka(S, 24) : KnopkaPosleGruppy = S.Button55.Enabled
                       ' 20Б1 по СТО АСЧМ 20-93
                       S.TreeView1.SelectedNode = S.TreeView1.Nodes.Find("Узел10", True)(0)
                       h = Stroka(S, 24) : b = Stroka(S, 25) : tf = Stroka(S, 27)
                       Ix = Stroka(S, 4) : Wx = Stroka(S, 6)
                       Knopka = S.Button55.Enabled
                       Sobytie(S.Button55, "Click")
                   End Sub)
        ' 20Б1 ГОСТ 26020-83: h = 20 см, t = 0.85 см.
        Assert.Equal(20.0, CDbl(h26020), 3) : Assert.Equal(0.85, CDbl(tf26020), 3)
        Assert.True(PosleGruppy = Nothing) : Assert.False(KnopkaPosleGruppy)
        ' 20Б1 СТО: h = 20, b = 10, t = 0.8, s = 0.55, R = 1.1 см.
        Assert.Equal(20.0, CDbl(h), 3) : Assert.Equal(10.0, CDbl(b), 3) : Assert.Equal(0.8, CDbl(tf), 3)
        ' Ix = 2(b t³/12 + b t (h/2 - t/2)²) + (h - 2t)³ s/12 + 4(R⁴/12 + R²(h/2 - t - R/2)²)
        '      - 4(0.055 R⁴ + πR²/4 (h/2 - t - R + 4R/(3π))²)
        '    = 2(0.4267 + 737.28) + 285.519 + 4 · 90.657 - 4 · 69.826 = 1844.26 см⁴ (сортамент 1844)
        ' Wx = 2 Ix / h = 184.43 см³
        Assert.InRange(CDbl(Ix), 1844.2, 1844.35)
        Assert.InRange(CDbl(Wx), 184.42, 184.44)
        Assert.True(Knopka)
        ' "Применить к расчету" переносит сечение в Form6.
        Assert.Equal(20D, Formy.Form6.N_h.Value) : Assert.Equal(10D, Formy.Form6.N_Bf.Value)
        Assert.Equal(0.8D, Formy.Form6.N_Tf.Value) : Assert.Equal(0.55D, Formy.Form6.N_Tw.Value)
        Assert.InRange(Formy.Form6.N_Ix.Value, 1844.2D, 1844.35D)
        Assert.EndsWith("20Б1", Formy.Form6.Label10.Text)
    End Sub

    <Fact>
    Sub DvutavrSUklonomPolok_PloshchadSoVsemiSkrugleniyami()
        Dim Ploshchad As String = Nothing
        SDialogami(Sub() OtkrytIzDereva("Узел14"), DialogResult.Cancel,
                   Sub(F)
                       Dim S As frmSechenie = DirectCast(F, frmSechenie)
                       Sobytie(S.Button1, "Click")
                       S.TreeView1.SelectedNode = S.TreeView1.Nodes.Find("Узел121", True)(0)
                       Ploshchad = Stroka(S, 2)
                   End Sub)
        ' Двутавр 20 ГОСТ 8239-89: h 20, b 10, t 0.84, s 0.52, R 0.95, r 0.4, уклон 0.09 (см).
        ' b h - (h - 2t)(b - s) = 200 - 18.32 · 9.48 = 26.3264; на четверти полки (b - s)/4 = 2.37:
        ' у стенки Lr = 2.37 - 0.95 = 1.42, Hr = 0.1278: Lr Hr/2 + R Hr + R²(1 - π/4) = 0.405826;
        ' у края Lr1 = 2.37 - 0.4 = 1.97, Hr1 = 0.1773: Lr1 Hr1/2 + r Hr1 + r²(1 - π/4) = 0.279897;
        ' каждая стоит 4 раза (по две у каждой полки): F = 26.3264 + 4 · 0.125929 = 26.83 см² (сортамент 26.8).
        Assert.Equal(26.83, CDbl(Ploshchad), 2)
    End Sub

    <Fact>
    Sub ShvellerSUklonomPolok_JySTreugolnikomUStenki()
        Dim Jy As String = Nothing
        SDialogami(Sub() OtkrytIzDereva("Узел14"), DialogResult.Cancel,
                   Sub(F)
                       Dim S As frmSechenie = DirectCast(F, frmSechenie)
                       Sobytie(S.Button3, "Click")
                       S.TreeView2.SelectedNode = S.TreeView2.Nodes.Find("Узел37", True)(0)
                       Jy = Stroka(S, 5)
                   End Sub)
        ' Швеллер 30У ГОСТ 8240-97: h 30, b 10, t 1.1, s 0.65, R 1.2, r 0.5, уклон 0.1 (см); z0 = 2.5143.
        ' Треугольник у стенки: Lr = (10 - 0.65)/2 - 1.2 = 3.475, Hr = 0.3475, его центр в s + R + Lr/3 = 3.0083;
        ' без слагаемого Lr·Hr/2·(z0 - 3.0083)² (2 · 0.604 · 0.244 = 0.295) Jy = 326.42, с ним 326.72 (сортамент 327).
        Assert.Equal(326.72, CDbl(Jy), 2)
    End Sub

    <Fact>
    Sub ParametricheskieSecheniya_SvarnoyDvutavr_BezRascheta()
        OtkrytIzDereva("Узел7")
        Dim hForm6 As Decimal = Formy.Form6.N_h.Value
        Dim Ix As String = Nothing
        SDialogami(Sub() OtkrytIzDereva("Узел14"), DialogResult.Cancel,
                   Sub(F)
                       Dim S As frmSechenie = DirectCast(F, frmSechenie)
                       Sobytie(S.Button2, "Click")
                       S.NumericUpDown1.Value = 40 : S.NumericUpDown2.Value = 20 : S.NumericUpDown3.Value = 20
                       S.NumericUpDown4.Value = 1.2D : S.NumericUpDown5.Value = 1.2D : S.NumericUpDown6.Value = 0.8D
                       Sobytie(S.Button_dv1, "Click")
                       Ix = Stroka(S, 4)
                       Sobytie(S.Button55, "Click")
                   End Sub)
        ' Сварной двутавр h = 40, b1 = b2 = 20, tf1 = tf2 = 1.2, tw = 0.8 см:
        ' Ix = b h³/12 - (b - tw)(h - 2tf)³/12 = 20 · 40³/12 - 19.2 · 37.6³/12
        '    = 106666.67 - 85051.80 = 21614.87 см⁴
        Assert.InRange(CDbl(Ix), 21614.8, 21614.95)
        ' "Применить к расчету" здесь ничего не копирует.
        Assert.Equal(hForm6, Formy.Form6.N_h.Value)
        ' Потом выбор сечения в расчете работает, как прежде.
        SvarnoyDvutavr(Formy.Form6.PictureBox2, 40, 20, 20, 1.2D, 1.2D, 0.8D)
        Assert.Equal(40D, Formy.Form6.N_h.Value)
    End Sub

End Class
