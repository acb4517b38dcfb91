Public Class SechenieTest

    ''' <summary>Открывает расчет из дерева главного окна, как пользователь.</summary>
    Private Sub OtkrytRaschet(ByVal Uzel As String)
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        Glavnoe.TreeView1.SelectedNode = Glavnoe.TreeView1.Nodes.Find(Uzel, True)(0)
        Sobytie(Glavnoe.TreeView1, "DoubleClick")
    End Sub

    Private Function Stroka(ByVal S As frmSechenie, ByVal I As Integer) As String
        Return S.ListView1.Items(I).SubItems(2).Text
    End Function

    <Fact>
    Sub ProkatnyyDvutavr_ZapolnyaetTablicu_IPrimenyaetsyaKForm6()
        OtkrytRaschet("Узел7")
        Dim h, b, tf, tw, Ix, Wx, Ix26020, h26020, tf26020, PosleGruppy As String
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
                       h = Stroka(S, 24) : b = Stroka(S, 25) : tf = Stroka(S, 27) : tw = Stroka(S, 29)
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

End Class
