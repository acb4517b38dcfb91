Public Class Raschet009Test

    ''' <summary>Открывает Form9 из дерева (Узел10) и применяет сварной двутавр через frmSechenie; возвращает тексты его сообщений.</summary>
    Private Function SvarnoyDvutavrForm9(ByVal H As Decimal, ByVal B1 As Decimal, ByVal B2 As Decimal, ByVal Tf As Decimal, ByVal Tw As Decimal) As List(Of String)
        OtkrytIzDereva("Узел10")
        Dim Soobsheniya As New List(Of String)
        SDialogami(Sub() Sobytie(Formy.Form9.PictureBox2, "Click"), DialogResult.OK,
                          Sub(S As Form)
                              Dim F As frmSechenie = CType(S, frmSechenie)
                              ' Под Xvfb без оконного менеджера окно не получает Activated; вызываем его,
                              ' как при показе окна пользователю (блокировка кнопок и tf2 = tf1 для расчета 9).
                              Sobytie(F, "Activated")
                              Sobytie(F.Button2, "Click")
                              F.NumericUpDown1.Value = H
                              F.NumericUpDown2.Value = B1
                              F.NumericUpDown3.Value = B2
                              F.NumericUpDown4.Value = Tf
                              F.NumericUpDown6.Value = Tw
                              Sobytie(F.Button_dv1, "Click")
                              ' Сообщение об ошибке открывается внутри этого обработчика; его закрывает вложенный вызов.
                              Soobsheniya.AddRange(SDialogami(Sub() Sobytie(F.Button55, "Click")))
                          End Sub)
        Return Soobsheniya
    End Function

    ''' <summary>
    ''' Несимметричный сварной двутавр h 60, b1 30 (сжатый), b2 20, tf 1.2, tw 0.8 см:
    ''' c = (36·59.4 + 24·0.6 + 46.08·30) / 106.08 = 33.326 см, Ix = 63435.7 см⁴;
    ''' Wx1 = Ix/(60 - 33.326) = 2378.18, Wx2 = Ix/33.326 = 1903.49 см³.
    ''' M 40 т·м, Q 30 т, Ryw = Ryf = 240/98.1 = 2.44648 т/см², E = 206000/98.1, γc 1:
    ''' σ1 = 4000/2378.18 = 1.68196, σ2 = 4000/1903.49 = 2.10140 (оба меньше Ryf);
    ''' hw = hef = 57.6, Aw = 46.08, τ = 30/46.08 = 0.65104, τ/Rsw = 0.65104/(0.58·2.44648) = 0.45882;
    ''' λw = 72·√(2.44648/2099.898) = 2.45756; α (табл. 18) = 0.239141 + 0.91763·(0.202141 - 0.239141) = 0.205189;
    ''' √(Ryw² - 3τ²) = 2.17111; h1 = 28.8 + (24·2.10140 - 36·1.68196)/(1.6·2.17111) = 25.8877;
    ''' знаменатель = 1.68196·36·25.8877 + 2.10140·24·31.7123 + 4·25.8877²·2.44648·0.205189·0.8
    '''   + 57.6·0.4·(57.6 - 51.7754)·2.17111 = 1567.53 + 1599.36 + 1076.57 + 291.33 = 4534.79;
    ''' σ = 4000/4534.79 = 0.88207 -> 88.2 %, условие выполнено.
    ''' </summary>
    <Fact>
    Sub NesimmetrichnyySvarnoyDvutavr_DaetProcentIVyvod_IOtchet()
        SvarnoyDvutavrForm9(60, 30, 20, 1.2D, 0.8D)
        Dim F As Form9 = Formy.Form9
        Assert.StartsWith("Сварной двутавр НЕсимметричный", F.Label10.Text)
        Assert.Equal(33.326D, F.N_C.Value)
        Assert.Equal(63435.7D, F.N_Ix.Value)
        F.N_Mx.Value = 40
        F.N_Qx.Value = 30
        F.N_Ryw.Value = 240
        F.N_Ryf.Value = 240
        F.N_E.Value = 206000
        F.N_γc.Value = 1
        Sobytie(F.Button5, "Click")
        Assert.Equal((88.2).ToString() & " %", F.Label65.Text)
        Assert.Equal(88, F.ProgressBar1.Value)
        Assert.Equal("Сечение стенки удовлетворяет условию устойчивости", F.Label66.Text)
        Assert.Equal(Color.DarkGreen, F.Label66.ForeColor)

        Dim Zapiska As String = Nothing
        Assert.Equal({"009. Проверка устойчивости стенки балки 2-го и 3-го классов"}, Otchet(F.Button2, Zapiska))
        For Each Chast As String In {" = 60 ", " = " & CSng(33.326).ToString() & " ", " = 63435" & (0.7).ToString().Substring(1) & " ",
                                     " = 40 ", " = 30 ", " = 240 ", (88.2).ToString() & " %"}
            Assert.Contains(Chast, Zapiska)
        Next
    End Sub

    ''' <summary>
    ''' Прокатный двутавр 20Б1 (СТО АСЧМ 20-93): h 20, bf 10, tf 0.8, tw 0.55, R 1.1 см - симметричная формула
    ''' σ = Mx / (Ryw·γc·hef²·tw·(r·Af1/Aw + α)), r = Ryf/Ryw не меньше 1.
    ''' hef = 20 - 2·0.8 - 2·1.1 = 16.2, hw = 18.4, Aw = 18.4·0.55 = 10.12, Af1 = 10·0.8 = 8, Af1/Aw = 0.79051, r = 1;
    ''' Ryw = Ryf = 240/98.1 = 2.44648, Rsw = 1.41896; λw = 16.2/0.55·√(240/206000) = 29.4545·0.034133 = 1.00537 (≤ 2.2);
    ''' Q 8 т: τ = 8/10.12 = 0.79051, τ/Rsw = 0.55711; α (столбец 2.2, строки 0.5 и 0.6) = 0.203 + 0.5711·(0.186 - 0.203) = 0.193292;
    ''' знаменатель = 2.44648·16.2²·0.55·(0.79051 + 0.19329) = 2.44648·262.44·0.55·0.98380 = 347.41;
    ''' M 3 т·м: σ = 300/347.41 = 0.86353 -> 86.4 %, условие выполнено.
    ''' Пояса из стали прочнее стенки, Ryf = 345/98.1 = 3.51682: r = 1.4375, прочность пояса входит только через r:
    ''' знаменатель = 2.44648·262.44·0.55·(1.4375·0.79051 + 0.19329) = 469.54, σ = 300/469.54 = 0.63892 -> 63.9 %.
    ''' </summary>
    <Fact>
    Sub ProkatnyyDvutavr_SimmetrichnayaFormula_SovpadaetSRuchnymSchetom()
        OtkrytIzDereva("Узел10")
        Dim F As Form9 = Formy.Form9
        ProkatnyyDvutavr(F.PictureBox2, "Узел0", "Узел10")   ' СТО АСЧМ 20-93, 20Б1
        Assert.Equal("Прокатный двутавр 20Б1", F.Label10.Text)
        Assert.Equal(10D, F.N_C.Value)
        Assert.Equal(1.1D, F.N_R.Value)
        F.N_Mx.Value = 3
        F.N_Qx.Value = 8
        F.N_Ryw.Value = 240
        F.N_Ryf.Value = 240
        F.N_E.Value = 206000
        F.N_γc.Value = 1
        Sobytie(F.Button5, "Click")
        Assert.Equal((86.4).ToString() & " %", F.Label65.Text)
        Assert.Equal(86, F.ProgressBar1.Value)
        Assert.Equal("Сечение стенки удовлетворяет условию устойчивости", F.Label66.Text)

        F.N_Ryf.Value = 345
        Sobytie(F.Button5, "Click")
        Assert.Equal((63.9).ToString() & " %", F.Label65.Text)
    End Sub

    ''' <summary>
    ''' Симметричный сварной двутавр h 100, b 10, tf 1.2, tw 0.64 см: hef = 97.6, Aw = 62.464, Af1/Aw = 0.19211;
    ''' λw = 152.5·√(240/206000) = 5.20525 (столбцы 5 и 5.5 табл. 18); Q 2 т: τ/Rsw = 0.032019/1.41896 = 0.022565.
    ''' α по λw: строка 0 - 0.164790, строка 0.5 - 0.127790; между ними по τ/Rsw α = 0.163120.
    ''' знаменатель = 2.44648·97.6²·0.64·(0.19211 + 0.16312) = 5298.25; M 40 т·м: σ = 4000/5298.25 = 0.75497 -> 75.5 %.
    ''' </summary>
    <Fact>
    Sub TonkayaStenka_MalyyTau_AlfaMezhduStrokami()
        SvarnoyDvutavrForm9(100, 10, 10, 1.2D, 0.64D)
        Dim F As Form9 = Formy.Form9
        F.N_Mx.Value = 40
        F.N_Qx.Value = 2
        F.N_Ryw.Value = 240
        F.N_Ryf.Value = 240
        F.N_E.Value = 206000
        F.N_γc.Value = 1
        Sobytie(F.Button5, "Click")
        Assert.Equal((75.5).ToString() & " %", F.Label65.Text)
    End Sub

    ''' <summary>Расчет 9 не принимает сварной двутавр с более развитым растянутым (нижним) поясом.</summary>
    <Fact>
    Sub RazvityyRastyanutyyPoyas_Otklonyaetsya()
        Dim F As Form9 = Formy.Form9
        SvarnoyDvutavrForm9(60, 30, 20, 1.2D, 0.8D)
        Dim Okna As List(Of String) = SvarnoyDvutavrForm9(60, 20, 30, 1.2D, 0.8D)
        Assert.Contains("Данным типом расчета не допускается задание сечения с наиболее развитым растянутым поясом! Измените соответствующие характеристики.", Okna)
        Assert.StartsWith("Сварной двутавр НЕсимметричный с более развитым сжатым", F.Label10.Text)
        Assert.Equal(33.326D, F.N_C.Value)
    End Sub

End Class
