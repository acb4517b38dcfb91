''' <summary>
''' Расчет 008: устойчивость стенки балки 1-го класса (Form8, Module008), через окна программы.
''' Сечение во всех случаях - сварной симметричный двутавр из frmSechenie:
''' h = 100, b1 = b2 = 30, tf = 2, tw = 0,8 см; Ix = 0,8·96³/12 + 2·30·2·49² + 2·30·2³/12 = 347142,4 см⁴,
''' c = 50 см, R = 0. Ry = 240 МПа, E = 206000 МПа.
''' hef = 100 - 2·2 = 96 см, hw = 96 см, y = 100 - 50 - 2 = 48 см,
''' √(Ry/E) = √(240/206000) = 0,0341328, λw = 96/0,8·0,0341328 = 4,09594.
''' </summary>
Public Class Raschet008Test

    Private Shared ReadOnly K As Double = Math.Sqrt(240 / 206000.0)
    Private Shared ReadOnly Ry As Double = 240 / 98.1
    Private Shared ReadOnly Rs As Double = 0.58 * Ry
    Private Shared ReadOnly λw As Double = 96 / 0.8 * K

    ''' <summary>τcr по формуле (85) для отсека a × h.</summary>
    Private Shared Function Tau_kr(ByVal A As Double, ByVal H As Double) As Double
        Dim μ As Double = Math.Max(A, H) / Math.Min(A, H)
        Dim λef As Double = Math.Min(A, H) / 0.8 * K
        Return 10.3 * (1 + 0.76 / μ ^ 2) * Rs / λef ^ 2
    End Function

    Private Shared Function Chislo(ByVal L As Label) As Double
        Return CDbl(L.Text.Replace(" %", ""))
    End Function

    ''' <summary>
    ''' Открывает Form8 из дерева, применяет сварной двутавр через frmSechenie и задает общие
    ''' исходные данные; схема ребер выбирается кнопкой "..." и списком схем.
    ''' </summary>
    Private Shared Sub Podgotovka(ByVal Shema As Integer, ByVal Mx As Decimal, ByVal Qx As Decimal, ByVal A As Decimal)
        OtkrytIzDereva("Узел9")
        Dim F8 As Form8 = Formy.Form8
        Assert.True(F8.Visible)

        SvarnoyDvutavr(F8.PictureBox2, 100, 30, 30, 2, 2, 0.8D)
        Assert.Equal(100D, F8.N_h.Value)
        Assert.Equal(50D, F8.N_C.Value)
        Assert.Equal(347142.4, CDbl(F8.N_Ix.Value), 0.1)

        F8.CHK_Frikcion.Checked = False
        F8.CHK_Kranovaya.Checked = False
        F8.CHK_F.Checked = False
        F8.CHK_Privarka.Checked = False
        F8.CHK_Opiranie_plit.Checked = False
        F8.CHK_Prilojenie_k_rastyanutomu.Checked = False
        F8.CMB_Schvy_poyasa.SelectedIndex = 0
        F8.N_Ry.Value = 240
        F8.N_E.Value = 206000
        F8.N_γc.Value = 1
        F8.N_Mx.Value = Mx
        F8.N_Qx.Value = Qx
        F8.N_a.Value = A

        Sobytie(F8.Button1, "Click")
        Assert.True(F8.ListView1.Visible)
        F8.ListView1.Items(Shema - 1).Selected = True
        Sobytie(F8.ListView1, "Click")
        Assert.False(F8.ListView1.Visible)
        Assert.Equal(CDec(Shema), F8.NumericUpDown1.Value)
        Assert.Equal(Shema >= 2, F8.N_h1.Enabled)
    End Sub

    <Fact>
    Sub PoperechnyeRebra_LambdaIOtsek_IOtchet()
        Podgotovka(1, 100, 40, 150)
        Dim F8 As Form8 = Formy.Form8
        Sobytie(F8.Button5, "Click")

        ' λw,lim = 3,5 (нет местного напряжения, двусторонние швы): 4,09594/3,5 = 117,0 %;
        ' λw ≤ 6: 4,09594/6 = 68,3 %.
        ' σ = 100·100·48/347142,4 = 1,38272; τ = 40/(0,8·96) = 0,52083 т/см².
        ' δ = 0,8·(30/96)·(2/0,8)³ = 3,90625; ccr = 33,3 + (3,90625 - 2)/2·1,3 = 34,5391;
        ' σcr = 34,5391·2,44648/4,09594² = 5,03670; τcr (a = 150, hef = 96) = 1,14236;
        ' √((1,38272/5,03670)² + (0,52083/1,14236)²) = 0,5322 → 53,2 %.
        Dim σ As Double = 100 * 100 * 48 / 347142.4
        Dim τ As Double = 40 / (0.8 * 96)
        Dim σcr As Double = (33.3 + (3.90625 - 2) / 2 * 1.3) * Ry / λw ^ 2
        Dim Usl As Double = Math.Sqrt((σ / σcr) ^ 2 + (τ / Tau_kr(150, 96)) ^ 2)
        Assert.Equal(λw / 3.5 * 100, Chislo(F8.Label65), 0.06)
        Assert.Equal(λw / 6 * 100, Chislo(F8.Label64), 0.06)
        Assert.Equal(Usl * 100, Chislo(F8.Label75), 0.06)
        Assert.Equal(53.2, Chislo(F8.Label75), 0.001)
        Assert.Equal("Сечение стенки удовлетворяет условию устойчивости", F8.Label66.Text)
        Assert.Equal(Color.DarkGreen, F8.Label66.ForeColor)
        Assert.Equal(117, F8.ProgressBar1.Value)

        ' Пояснительная записка: исходные данные и результат.
        Dim Tekst As String = Nothing
        Assert.Contains("008. Проверка устойчивости стенки балки 1-го класса", Otchet(F8.Button2, Tekst))
        Assert.Contains("= 100 ", Tekst)
        Assert.Contains("= 347142", Tekst)
        Assert.Contains("= 150 ", Tekst)
        Assert.Contains(F8.Label75.Text.Replace(" %", "") & " %", Tekst)
        Assert.Contains(Math.Round(0.5322, 4).ToString(), Tekst)
    End Sub

    <Fact>
    Sub KranovayaBalka_MestnoeNapryajenie()
        Podgotovka(1, 100, 40, 100)
        Dim F8 As Form8 = Formy.Form8
        F8.CHK_Kranovaya.Checked = True
        Assert.True(F8.GroupBox4.Enabled)
        Assert.True(F8.CHK_F.Checked)
        Assert.True(F8.GroupBox5.Enabled)
        F8.CMB_Rejim.SelectedIndex = 1  ' 7К, γf1 = 1,6
        F8.NDN_Ixp.Value = 1000
        F8.NDN_F.Value = 20
        F8.N_γd.Value = 1
        F8.N_γf.Value = 1.1D
        Sobytie(F8.Button5, "Click")

        ' lef = 3,25·∛((1000 + 30·2³/12)/0,8) = 3,25·∛1275 = 35,2414 см;
        ' σloc = 1·1,1·1,6·20/(0,8·35,2414) = 1,24853 т/см²; λw,lim = 2,5: 4,09594/2,5 = 163,8 %.
        ' β = 2 (рельс не приварен): δ = 2·(30/96)·15,625 = 9,765625; ccr = 35,0766.
        ' a/hef = 100/96 = 1,04167 > 0,8; σloc/σ = 0,903 > предела табл. 16 (0,158), поэтому
        ' σcr = c2·Ry/λw², c2 = 39,2 + 0,20833·6 = 40,45; σcr = 5,89867;
        ' c1 (табл. 14, δ = 9,77, a/hef = 1,04167) = 24,0330; λa = 100/0,8·0,0341328 = 4,26660;
        ' σloc,cr = 24,0330·2,44648/4,26660² = 3,22987; τcr (100 × 96) = 1,48134;
        ' √((1,38272/5,89867 + 1,24853/3,22987)² + (0,52083/1,48134)²) = 0,7136 → 71,4 %.
        Dim Lef As Double = 3.25 * ((1000 + 30 * 2 ^ 3 / 12) / 0.8) ^ (1 / 3)
        Dim σloc As Double = 1 * 1.1 * 1.6 * 20 / (0.8 * Lef)
        Dim σ As Double = 100 * 100 * 48 / 347142.4
        Dim τ As Double = 40 / (0.8 * 96)
        Dim Otn As Double = 100 / 96
        Dim c2 As Double = 39.2 + (Otn - 1) / 0.2 * (45.2 - 39.2)
        Dim c1_6 As Double = 22.1 + (Otn - 1) / 0.2 * (29.1 - 22.1)
        Dim c1_10 As Double = 22.5 + (Otn - 1) / 0.2 * (30.0 - 22.5)
        Dim c1 As Double = c1_6 + (9.765625 - 6) / 4 * (c1_10 - c1_6)
        Dim λa As Double = 100 / 0.8 * K
        Dim Usl As Double = Math.Sqrt((σ / (c2 * Ry / λw ^ 2) + σloc / (c1 * Ry / λa ^ 2)) ^ 2 + (τ / Tau_kr(100, 96)) ^ 2)
        Assert.Equal(λw / 2.5 * 100, Chislo(F8.Label65), 0.06)
        Assert.Equal(Usl * 100, Chislo(F8.Label75), 0.06)
        Assert.Equal(71.4, Chislo(F8.Label75), 0.001)
        Assert.Equal("Сечение стенки удовлетворяет условию устойчивости", F8.Label66.Text)
    End Sub

    <Fact>
    Sub ProdolnoeRebro_DvePlastinki()
        Podgotovka(2, 150, 30, 200)
        Dim F8 As Form8 = Formy.Form8
        F8.N_h1.Value = 20
        Sobytie(F8.Button5, "Click")

        ' σ = 150·100·48/347142,4 = 2,07408; τ = 30/76,8 = 0,39063 т/см².
        ' Пластинка 1 (h1 = 20): λ1 = 20/0,8·0,0341328 = 0,85332;
        ' σcr1 = 4,76·2,44648/((1 - 20/96)·0,85332²) = 20,2015; τcr1 (200 × 20) = 20,2242;
        ' 2,07408/20,2015 + (0,39063/20,2242)² = 0,1030.
        ' Пластинка 2 (h2 = 76): σ2 = 2,07408·(1 - 40/96) = 1,20988;
        ' σcr2 = 5,43·2,44648/((0,5 - 20/96)²·4,09594²) = 9,30812; τcr2 (200 × 76) = 1,54255;
        ' √((1,20988/9,30812)² + (0,39063/1,54255)²) = 0,2846 → 28,5 %.
        Dim σ As Double = 150 * 100 * 48 / 347142.4
        Dim τ As Double = 30 / (0.8 * 96)
        Dim λ1 As Double = 20 / 0.8 * K
        Dim Usl1 As Double = σ / (4.76 * Ry / ((1 - 20 / 96) * λ1 ^ 2)) + (τ / Tau_kr(200, 20)) ^ 2
        Dim Usl2 As Double = Math.Sqrt((σ * (1 - 40 / 96) / (5.43 * Ry / ((0.5 - 20 / 96) ^ 2 * λw ^ 2))) ^ 2 + (τ / Tau_kr(200, 76)) ^ 2)
        Assert.Equal(Math.Max(Usl1, Usl2) * 100, Chislo(F8.Label75), 0.06)
        Assert.Equal(28.5, Chislo(F8.Label75), 0.001)
        Assert.Equal(λw / 3.5 * 100, Chislo(F8.Label65), 0.06)
        Assert.Equal("-", F8.Label64.Text)
        Assert.Equal("Сечение стенки удовлетворяет условию устойчивости", F8.Label66.Text)
    End Sub

    <Fact>
    Sub KranovayaBezRejima_Otkaz()
        Podgotovka(1, 100, 40, 150)
        Dim F8 As Form8 = Formy.Form8
        F8.CHK_Kranovaya.Checked = True
        F8.CMB_Rejim.SelectedIndex = -1
        F8.Label75.Text = ""
        Dim Okna As List(Of String) = SDialogami(Sub() Sobytie(F8.Button5, "Click"))
        Assert.Equal(New List(Of String) From {"Выберите режим работы крана!"}, Okna)
        Assert.Equal("", F8.Label75.Text)
    End Sub

End Class
