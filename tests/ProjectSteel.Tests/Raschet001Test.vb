Public Class Raschet001Test

    ''' <summary>
    ''' Расчет 001 из дерева: сварной двутавр через frmSechenie, две схемы через Button5, записка.
    ''' </summary>
    <Fact>
    Sub SvarnoyDvutavr_DveSkhemy_IZapiska()
        OtkrytIzDereva("Узел5")
        Dim F As Form1 = Formy.Form1
        Assert.True(F.Visible)
        Assert.Equal(1, NomerRascheta)

        ' Сварной двутавр: h = 32,8; b1 = 20; b2 = 10; tf1 = 1,2; tf2 = 1,6; tw = 1 см.
        SvarnoyDvutavr(F.PictureBox4, 32.8D, 20D, 10D, 1.2D, 1.6D, 1D)
        ' h0 = 32,8 - (1,2 + 1,6)/2 = 31,4
        ' Iω = h0²·tf1·tf2·b1³·b2³/12/(tf1·b1³ + tf2·b2³) = 985,96·1,2·1,6·8000·1000/12/11200 = 112681,14 см⁶
        ' It = (1,2³·20 + 1,6³·10 + 1³·(32,8 - 2,8))/3 = (34,56 + 40,96 + 30)/3 = 35,1733 → 35,173 см⁴
        ' (OKRUGLENIE оставляет 3 знака для значений от 10 до 100)
        Assert.Equal("Расчетное сечение: сварной двутавр", F.Label10.Text)
        Assert.InRange(F.NumericUpDown3.Value, 112681.1D, 112681.2D)
        Assert.Equal(35.173D, F.NumericUpDown4.Value)

        ' k = √(0,79/2,06·35,173/112681,14) = 0,0109411 1/см
        ' Схема 6, P = 12 т, e0 = 4,5 см, L = 20 м: kL = 0,0109411·2000 = 21,88 > 20, α = 0,35;
        ' Bω = 0,01·P·e0/100·L²·α = 0,01·12·0,045·400·0,35 = 0,756 т·м²
        F.NumericUpDown1.Value = 6 : F.NumericUpDown2.Value = 12D : F.NumericUpDown5.Value = 4.5D : F.NumericUpDown6.Value = 20D
        Sobytie(F.Button5, "Click")
        Assert.Equal(0.756, CDbl(F.Label16.Text), 4)

        ' Схема 10, L = 1,5 м: kL = 0,0109411·150 = 1,6412 ≤ 2,
        ' α = -0,15·kL² - 0,15·kL + 12,4 = -0,40401 - 0,24617 + 12,4 = 11,74982;
        ' Bω = 0,01·P·e0/100·L·α = 0,01·12·0,045·1,5·11,74982 = 0,0951735 → 0,0952 т·м²
        F.NumericUpDown1.Value = 10 : F.NumericUpDown6.Value = 1.5D
        Sobytie(F.Button5, "Click")
        Assert.Equal(0.0952, CDbl(F.Label16.Text), 4)

        Dim Zapiska As String = Nothing
        Assert.Equal({"001. Определение бимомента в балке"}, Otchet(F.Button2, Zapiska))
        Assert.Contains(" = " & F.NumericUpDown3.Value.ToString, Zapiska)
        Assert.Contains("t = " & F.NumericUpDown4.Value.ToString, Zapiska)
        Assert.Contains("e0 = " & (4.5D).ToString, Zapiska)
        Assert.Contains("L = " & (1.5D).ToString, Zapiska)
        Assert.Contains(" = " & (0.0952).ToString, Zapiska)
    End Sub

End Class
