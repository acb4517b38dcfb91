''' <summary>
''' Расчет 007 (Form7, Module007): общая устойчивость балки 2-го и 3-го классов.
''' Сварные случаи: симметричный двутавр через frmSechenie: h = 50, bf = 20, tf = 1,2, tw = 0,8 см.
''' Ручной счет:
'''   Ix = 2·20·1,2·(1,2²/12 + 24,4²) + 0,8·47,6³/12 = 28583,04 + 7190,01 = 35773,05 см4;
'''   Wx = 35773,05/25 = 1430,9 см3;
'''   Mx = 30 т·м, Qx = 30 т, Ry = 245/98,1 = 2,49745 т/см2, Rs = 0,58·Ry = 1,44852, E = 206000/98,1 = 2099,9;
'''   γc = γf = δ2 = 1; Af = 24, Aw = 47,6·0,8 = 38,08 см2, Af/Aw = 0,63025;
'''   cx = 1,12 + (0,63025 - 0,5)·(1,07 - 1,12)/0,5 = 1,10697 (< 1,15γf);
'''   β = 1 - 0,2/0,88025·(30/38,08/1,44852)^4 = 1 - 0,22721·0,08750 = 0,98012;
'''   c1x: (4) 3000/1430,9/2,49745 = 0,83949, (5) β·cx = 1,08497 -> c1x = 1,08497;
'''   δ = 1 - 0,6·0,08497/0,10697 = 0,52343;
'''   bf/tf = 16,667, h' = 48,8, bf/h' = 0,40984 (h'/bf = 2,44 в пределах 1..6);
'''   λub = (0,35 + 0,0032·16,667 + 0,40984·(0,76 - 0,02·16,667))·√(2,49745/(3000/1430,9)) = 0,57820·1,09142 = 0,63106;
'''   λb = Lef·100/20·√(2,49745/2099,9) = Lef·5·0,034487.
''' </summary>
Public Class Raschet007Test

    ''' <summary>Открывает Form7 из дерева (Узел15) и применяет к нему сварной двутавр через frmSechenie.</summary>
    Private Function Form7SSecheniem(ByVal Lef As Decimal) As Form7
        OtkrytIzDereva("Узел15")
        Dim F As Form7 = Formy.Form7
        Assert.True(F.Visible)
        SvarnoyDvutavr(F.PictureBox2, 50, 20, 20, 1.2D, 1.2D, 0.8D)
        Assert.Equal("Расчетное сечение: сварной двутавр симметричный", F.Label10.Text)
        Assert.Equal(1430.9D, F.N_Wx.Value)
        Assert.Equal(48.8D, F.N_h.Value - F.N_Tf.Value)
        F.CheckBox1.Checked = False
        F.CheckBox2.Checked = False
        F.N_Mx.Value = 30
        F.N_Qx.Value = 30
        F.N_Ry.Value = 245
        F.N_E.Value = 206000
        F.N_Yc.Value = 1
        F.N_Yf.Value = 1
        F.N_δ2.Value = 1
        F.N_Lef.Value = Lef
        Return F
    End Function

    ''' <summary>
    ''' Прокатный двутавр 20Б1 (СТО АСЧМ 20-93) из дерева frmSechenie: h = 20, bf = 10, tf = 0,8, tw = 0,55 см,
    ''' Wx = 184,43 см3 (ручной счет Ix = 1844,26 в SechenieTest). Qx = 0 - формула чистого изгиба.
    ''' </summary>
    <Fact>
    Sub ProkatnyyDvutavr_ChistyyIzgib_SovpadaetSRuchnymSchetom()
        OtkrytIzDereva("Узел15")
        Dim F As Form7 = Formy.Form7
        Assert.True(F.Visible)
        ProkatnyyDvutavr(F.PictureBox2, "Узел0", "Узел10")   ' СТО АСЧМ 20-93, 20Б1
        Assert.Equal("Расчетное сечение: прокатный двутавр 20Б1", F.Label10.Text)
        Assert.Equal(184.43D, F.N_Wx.Value)
        Assert.Equal(0.55D, F.N_Tw.Value)
        Assert.False(F.CheckBox1.Enabled)
        F.CheckBox2.Checked = False
        F.N_Mx.Value = 3
        F.N_Qx.Value = 0
        F.N_Ry.Value = 245
        F.N_E.Value = 206000
        F.N_Yc.Value = 1
        F.N_Yf.Value = 1
        F.N_δ2.Value = 1
        F.N_Lef.Value = 0.9D
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' Прокатный двутавр - таблица типа 1: Af = 8, Aw = 18,4·0,55 = 10,12, Af/Aw = 0,79051,
        ' cx = 1,12 - 0,29051·0,1 = 1,09095; Qx = 0: β = 1, c1x = min(β·cx, cx) = cx, δ = 1 - 0,6 = 0,4.
        ' bf/tf = 12,5 -> 15, h' = 19,2, bf/h' = 0,52083 (h'/bf = 1,92);
        ' λub = (0,41 + 0,0032·15 + 0,52083·(0,73 - 0,016·15))·√(2,49745/(300/184,43))
        '     = 0,71321·1,23909 = 0,88373;
        ' λb = 0,9·100/10·0,034487 = 0,31038; λb/(δ·λub) = 0,31038/(0,4·0,88373) = 87,80 %.
        Assert.Equal(CStr(87.8) & " %", F.Label57.Text)
        Assert.Equal(88, F.ProgressBar1.Value)
        Assert.Equal("Сечение удовлетворяет условию устойчивости", F.Label56.Text)
        Assert.Equal("", F.Label52.Text)
    End Sub

    ''' <summary>
    ''' Прокатный швеллер 30Л (ГОСТ 8240-97) из дерева frmSechenie: h = 30, bf = 6,5, tf = 0,78, tw = 0,48 см.
    ''' Тип 3 - таблица cx по Aw/(2Af): Af = 5,07, Aw = 28,44·0,48 = 13,6512, Aw/(2Af) = 1,34627 (между 1 и 2),
    ''' Mx = 5 т·м, Qx = 15 т, Ry = 245 МПа, γc = γf = δ2 = 1, Lef = 1,5 м.
    ''' </summary>
    <Fact>
    Sub ProkatnyyShveller_CxPoOtnosheniyuStenkiKPolkam()
        OtkrytIzDereva("Узел15")
        Dim F As Form7 = Formy.Form7
        SDialogami(Sub() Sobytie(F.PictureBox2, "Click"), DialogResult.Cancel,
                   Sub(Okno)
                       Dim S As frmSechenie = TryCast(Okno, frmSechenie)
                       If S Is Nothing Then Return
                       Sobytie(S.Button3, "Click")
                       S.TreeView2.SelectedNode = S.TreeView2.Nodes.Find("Узел68", True)(0)
                       S.TreeView2.SelectedNode = S.TreeView2.Nodes.Find("Узел77", True)(0)
                       Sobytie(S.Button55, "Click")
                   End Sub)
        Assert.Equal("Расчетное сечение: прокатный швеллер 30Л", F.Label10.Text)
        F.CheckBox1.Checked = False
        F.CheckBox2.Checked = False
        F.N_Mx.Value = 5
        F.N_Qx.Value = 15
        F.N_Ry.Value = 245
        F.N_E.Value = 206000
        F.N_Yc.Value = 1
        F.N_Yf.Value = 1
        F.N_δ2.Value = 1
        F.N_Lef.Value = 1.5D
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' Wx = 212,43 (frmSechenie); Qx/Aw/Rs = 15/13,6512/1,44852 = 0,75857, Af/Aw = 0,37139:
        ' β = 1 - 0,2/0,62139·0,75857^4 = 0,89343; cx = 1,12 + 0,34627·(1,19 - 1,12) = 1,14424 (< 1,15γf);
        ' c1x: (4) 500/212,43/2,49745 = 0,94244, (5) β·cx = 1,02230; δ = 1 - 0,6·0,02230/0,14424 = 0,90724;
        ' λub = (0,35 + 0,0032·15 + 6,5/29,22·(0,76 - 0,3))·√(2,49745/(500/212,43)) = 0,51538;
        ' λb = 1,5·100/6,5·0,034487 = 0,79585; λb/(δ·λub) = 170,2 %.
        Assert.Equal(CStr(170.2) & " %", F.Label57.Text)
        Dim Tekst As String = Nothing
        Otchet(F.Button2, Tekst)
        Assert.Contains("x = " & CStr(1.1442), Tekst)
    End Sub

    <Fact>
    Sub SvarnoyDvutavr_UstoychivostObespechena_IOtchet()
        Dim F As Form7 = Form7SSecheniem(1.5D)
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' λb = 1,5·5·0,034487 = 0,25865; λb/(δ·λub) = 0,25865/(0,52343·0,63106) = 78,30 %.
        Assert.Equal(CStr(78.3) & " %", F.Label57.Text)
        Assert.Equal(78, F.ProgressBar1.Value)
        Assert.Equal("Сечение удовлетворяет условию устойчивости", F.Label56.Text)
        Assert.Equal(Color.DarkGreen, F.Label56.ForeColor)
        Assert.Equal("", F.Label52.Text)

        ' Пояснительная записка: исходные данные (Wx, h, Ry, E, Lef) и результат.
        Dim Tekst As String = Nothing
        Assert.Equal({"007. Проверка общей устойчивости балки 2-го и 3-го классов"}, Otchet(F.Button2, Tekst))
        Assert.Contains(" = " & CStr(1430.9) & " ", Tekst)
        Assert.Contains("h = 50 ", Tekst)
        Assert.Contains(" = 245 ", Tekst)
        Assert.Contains(" = 206000 ", Tekst)
        Assert.Contains(" = " & CStr(1.5) & " ", Tekst)
        Assert.Contains(" = " & CStr(0.2586), Tekst)
        Assert.Contains(CStr(78.3) & " %", Tekst)
        ' N = (24 + 0,25·47,6·0,8)·2,49745 = 83,7146 т; 3·Qfic·φ = 3·7,15e-6·(2330 - 840,816)·83,7146 = 2,6741 т;
        ' qfic = 2,6741/1,5 = 1,7827 т/м.
        Assert.Contains(" = " & CStr(1.7827) & " ", Tekst)
    End Sub

    <Fact>
    Sub SvarnoyDvutavr_UstoychivostNeObespechena_KrasnyyVyvod()
        Dim F As Form7 = Form7SSecheniem(3D)
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' λb = 3·5·0,034487 = 0,51730; 0,51730/(0,52343·0,63106) = 156,61 % > 100.
        Assert.Equal(CStr(156.6) & " %", F.Label57.Text)
        Assert.Equal(Color.Red, F.Label57.ForeColor)
        Assert.Equal("Сечение НЕ удовлетворяет условию устойчивости", F.Label56.Text)
        Assert.Equal(Color.Red, F.Label56.ForeColor)
        Assert.Equal(157, F.ProgressBar1.Maximum)
    End Sub

End Class
