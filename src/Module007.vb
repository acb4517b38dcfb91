''' <summary>
''' Checks a beam section for overall (lateral) stability and writes a formatted report of that
''' check. R_007 reads section sizes, forces, material values and options from Form7. It works out
''' cx, β, c1x, δ, λub and λb, stores them with their intermediates in module-level fields, and
''' shows the usage percentage on Form7. It then derives N, φ, Qfic and Qfic_L for the bracing
''' appendix. Zapolnenie_Otcheta_007 calls R_007 first and builds the report in frmReport.RtfRep
''' from those same fields. Its branches repeat the conditions R_007 tests, so a condition changed
''' in one sub needs the same change in the other.
''' </summary>
Module Module007
    ''' <summary>
    ''' Units are the ones the report prints: Wx in см³, H, Tw, Tf and Bf in см, Mx in т·м and Qx in
    ''' т. Ry and E are held in т/см² after R_007 divides the MPa inputs by 98.1.
    ''' </summary>
    Dim Wx, H, Tw, Tf, Bf, Mx, Qx, Ry, E As Single ' Определение переменных
    Dim γc, γf As Single
    ''' <summary>
    ''' δ2 multiplies the moment term of formula (4) in c1x_Temp1, so a smaller δ2 lowers that
    ''' candidate for c1x.
    ''' </summary>
    Dim δ2 As Single
    ''' <summary>
    ''' Lef is in metres; both slenderness formulas multiply it by 100 to get см, and Qfic_L divides
    ''' by it in metres.
    ''' </summary>
    Dim Lef As Single
    ''' <summary>
    ''' Set from the caption of Form7.Label10. Types 1 and 4 share the first cx table, 2 uses the
    ''' second, and 3 uses the table keyed on Aw / (2·Af). The report also tests for 3 to add a
    ''' channel note.
    ''' </summary>
    Dim Tip_Secheniya As Byte
    Dim Af, Aw As Single
    ''' <summary>
    ''' Bf / Tf raised to at least 15; it feeds only λub, while the report prints the raw ratio
    ''' separately.
    ''' </summary>
    Dim Otn_BfTf As Single
    ''' <summary>
    ''' H − Tf, the distance between flange centres, used in λub and in the h' / Bf range warnings.
    ''' </summary>
    Dim h_schtrih As Single
    ''' <summary>
    ''' 1.2 when Form7.CheckBox1 is ticked and 1 otherwise; it multiplies each of the three λub
    ''' formulas.
    ''' </summary>
    Dim γp As Single
    Dim Rs As Single
    ''' <summary>
    ''' cx holds the value after the 1.15·γf cap; the uncapped table value stays in cx_Temp1 so the
    ''' report can show both.
    ''' </summary>
    Dim cx, c1x, β, δ As Single
    Dim λb, λub As Single
    Dim Δλ As Single
    ''' <summary>
    ''' These intermediates are kept in fields only so the report can print each step of the cx and
    ''' c1x derivation; each R_007 run overwrites them.
    ''' </summary>
    Dim cx_Temp1, c1x_Temp1, c1x_Temp2, c1x_Temp3, c1x_Temp4 As Single
    Dim Qfic As Single
    ''' <summary>
    ''' Nominal axial force in the compressed flange for the bracing appendix, in т.
    ''' </summary>
    Dim N As Single
    Dim Qfic_L As Single
    ''' <summary>
    ''' λ is the flange slenderness between brace points, δδ the helper term of formula (10), and φ
    ''' the buckling factor derived from both. δδ is kept apart from δ, which holds the plasticity
    ''' factor.
    ''' </summary>
    Dim φ, λ, δδ As Single

    ''' <summary>
    ''' Recomputes each module field from the current Form7 inputs and updates Form7's result labels
    ''' and progress bar. It takes no arguments and returns nothing, so callers read the fields
    ''' afterwards.
    ''' </summary>
    Public Sub R_007()
        With Form7 ' Считывание переменных из исходных данных

            ' Zero Tf, Bf, Wx or web height leaves later ratios infinite or undefined, so the
            ' inputs are expected to be positive.
            Wx = .N_Wx.Value
            H = .N_h.Value
            Tw = .N_Tw.Value
            Tf = .N_Tf.Value
            Bf = .N_Bf.Value

            Mx = .N_Mx.Value
            Qx = .N_Qx.Value
            ' Dividing by 98.1 turns MPa into т/см², the unit the report prints next to Ry; for
            ' example, 240 МПа gives about 2.446 т/см².
            Ry = .N_Ry.Value / 98.1
            Rs = 0.58 * Ry

            ' E gets the same conversion, so Ry / E under the square roots is unitless.
            E = .N_E.Value / 98.1
            γc = .N_Yc.Value
            γf = .N_Yf.Value

            Lef = .N_Lef.Value

            δ2 = .N_δ2.Value

            With .Label10
                ' Only the first 36 characters of the caption are compared, so text after that
                ' prefix does not affect the type. A caption starting "Расчетное сечение: сварной
                ' двутавр Н" gives 2, and any caption matching none of the prefixes gives 4.
                Dim T As String = Left(.Text, 36)
                If T = "Расчетное сечение: прокатный двутавр" OrElse T = "Расчетное сечение: сварной двутавр с" Then
                    Tip_Secheniya = 1
                ElseIf T = "Расчетное сечение: сварной двутавр Н" Then
                    Tip_Secheniya = 2
                ElseIf T = "Расчетное сечение: прокатный швеллер" Then
                    Tip_Secheniya = 3
                Else
                    Tip_Secheniya = 4
                End If
            End With

            Rs = 0.58 * Ry ' Табл. 2 , Срез

            ' Af is one flange's area and Aw the web area between the flanges, H − 2·Tf high. For
            ' example, H = 40, Tf = 1, Tw = 0.8 and Bf = 20 give Af = 20 см² and Aw = 30.4 см².
            Af = Bf * Tf
            Aw = (H - 2 * Tf) * Tw

            h_schtrih = H - Tf

            γp = IIf(.CheckBox1.Checked, 1.2, 1)

            ' Ratios below 15 are raised to 15: Bf = 12 with Tf = 1 gives 15, while Bf = 20 with
            ' Tf = 1 keeps 20.
            Otn_BfTf = IIf(Bf / Tf < 15, 15, Bf / Tf)

            ' Each table is split into brackets of the ratio, and the bracket's bounds and end
            ' values are passed to L_Interp; past the last bracket the end value is used directly.
            ' Af / Aw = 20 / 30.4 ≈ 0.66 falls in 0.5…1, so types 1 and 4 pass 1.12 and 1.07.
            Select Case Tip_Secheniya
                Case 1, 4
                    If Af / Aw < 0.25 Then
                        cx = L_Interp(Af / Aw, 0, 0.25, 1.4, 1.19)
                    ElseIf Af / Aw >= 0.25 And Af / Aw < 0.5 Then
                        cx = L_Interp(Af / Aw, 0.25, 0.5, 1.19, 1.12)
                    ElseIf Af / Aw >= 0.5 And Af / Aw < 1 Then
                        cx = L_Interp(Af / Aw, 0.5, 1, 1.12, 1.07)
                    ElseIf Af / Aw >= 1 And Af / Aw < 2 Then
                        cx = L_Interp(Af / Aw, 1, 2, 1.07, 1.04)
                    ElseIf Af / Aw >= 2 And Af / Aw < 6 Then
                        cx = L_Interp(Af / Aw, 2, 6, 1.04, 1.02)
                    Else
                        cx = 1.02
                    End If
                ' Type 2 uses a higher table: at Af / Aw = 0.25 it gives 1.57, against 1.19 for
                ' types 1 and 4, and for the same 0.66 it passes 1.4 and 1.28.
                Case 2

                    If Af / Aw < 0.25 Then
                        cx = L_Interp(Af / Aw, 0, 0.25, 2, 1.57)
                    ElseIf Af / Aw >= 0.25 And Af / Aw < 0.5 Then
                        cx = L_Interp(Af / Aw, 0.25, 0.5, 1.57, 1.4)
                    ElseIf Af / Aw >= 0.5 And Af / Aw < 1 Then
                        cx = L_Interp(Af / Aw, 0.5, 1, 1.4, 1.28)
                    ElseIf Af / Aw >= 1 And Af / Aw < 2 Then
                        cx = L_Interp(Af / Aw, 1, 2, 1.28, 1.18)
                    ElseIf Af / Aw >= 2 And Af / Aw < 6 Then
                        cx = L_Interp(Af / Aw, 2, 6, 1.18, 1.12)
                    Else
                        cx = 1.12
                    End If
                ' Case Else is reached only by type 3, since types 1, 2 and 4 are handled above.
                ' Its table is keyed on Aw / (2·Af) instead of Af / Aw: the type 1 values read from
                ' the web side (Aw / (2·Af) = 2 is Af / Aw = 0.25, 1.19; a web alone gives 1.4).
                Case Else
                    If Aw / (2 * Af) < 0.5 Then
                        cx = L_Interp(Aw / (2 * Af), 0, 0.5, 1.05, 1.07)
                    ElseIf Aw / (2 * Af) >= 0.5 And Aw / (2 * Af) < 1 Then
                        cx = L_Interp(Aw / (2 * Af), 0.5, 1, 1.07, 1.12)
                    ElseIf Aw / (2 * Af) >= 1 And Aw / (2 * Af) < 2 Then
                        cx = L_Interp(Aw / (2 * Af), 1, 2, 1.12, 1.19)
                    ElseIf Aw / (2 * Af) >= 2 And Aw / (2 * Af) < 6 Then
                        cx = L_Interp(Aw / (2 * Af), 2, 6, 1.19, 1.4)
                    Else
                        cx = 1.4
                    End If
            End Select

            ' The table value is kept before capping because the report compares it with 1.15·γf.
            ' With γf = 1.05 the cap is 1.2075, so type 2's 1.4 drops to 1.2075 while 1.12 stays.
            cx_Temp1 = cx
            cx = IIf(cx_Temp1 > 1.15 * γf, 1.15 * γf, cx_Temp1)

            β = 1 - 0.2 / (Af / Aw + 0.25) * (Qx / Aw / Rs) ^ 4

            ' β, just above, is 1 when Qx = 0 and falls with the fourth power of the mean web
            ' shear Qx / Aw over Rs. Formula (4) here is the bending stress Mx·100 / Wx in т/см²,
            ' scaled by δ2 and divided by Ry·γc; formula (5) is β·cx.
            c1x_Temp1 = δ2 * Mx * 100 / Wx / Ry / γc
            c1x_Temp2 = β * cx
            ' The larger of (4) and (5) is then held between 1 and cx. Below 1 it becomes 1,
            ' otherwise it takes the smaller of itself and cx; for example, 0.9 and 1.05 with cx =
            ' 1.12 give 1.05.
            c1x_Temp3 = My_Max(c1x_Temp1, c1x_Temp2)
            c1x_Temp4 = IIf(c1x_Temp3 < 1, 1, My_Min(c1x_Temp3, cx))

            ' δ, computed next, runs from 1 when c1x = 1 down to 0.4 when c1x = cx. With c1x =
            ' 1.05 and cx = 1.12 it is 1 − 0.6·0.05/0.12 = 0.75, and it needs cx different from 1.
            c1x = c1x_Temp4

            δ = 1 - 0.6 * (c1x - 1) / (cx - 1)

            ' λub has three formulas: one for Qx = 0, one when Form7.CheckBox2 is ticked (the
            ' report calls this load on the tension flange), and one otherwise. Qx = 0 wins even
            ' when CheckBox2 is ticked. Each is scaled by γp and by √(Ry / σ), with σ = Mx·100 /
            ' Wx / γc, so a lower bending stress gives a higher limit.
            If Qx = 0 Then
                λub = CSng(0.41 + 0.0032 * Otn_BfTf + Bf / h_schtrih * (0.73 - 0.016 * Otn_BfTf)) * γp * Math.Sqrt(Ry / (Mx * 100 / Wx / γc))
            ElseIf .CheckBox2.Checked Then
                λub = CSng(0.57 + 0.0032 * Otn_BfTf + Bf / h_schtrih * (0.92 - 0.02 * Otn_BfTf)) * γp * Math.Sqrt(Ry / (Mx * 100 / Wx / γc))
            Else
                λub = CSng(0.35 + 0.0032 * Otn_BfTf + Bf / h_schtrih * (0.76 - 0.02 * Otn_BfTf)) * γp * Math.Sqrt(Ry / (Mx * 100 / Wx / γc))
            End If

            λb = Lef * 100 / Bf * Math.Sqrt(Ry / E)
            Δλ = λb / (λub * δ) * 100

            ' λb, above, is Lef in см over Bf times √(Ry / E), and Δλ is λb as a percentage of
            ' λub·δ. For example, λb = 2 and λub·δ = 2.5 give 80 %, a pass; 100 and above fails.
            .Label57.ForeColor = IIf(Δλ < 100, Color.DarkGreen, Color.Red)

            ' On a fail the bar's Maximum is raised to Δλ so that setting Value to Δλ stays within
            ' range; a pass keeps the scale at 100.
            .ProgressBar1.Maximum = IIf(Δλ < 100, 100, Δλ)
            .ProgressBar1.Value = Δλ
            .Label57.Text = Math.Round(Δλ, 1) & " %"
            .Label56.Text = IIf(Δλ < 100, "Сечение удовлетворяет условию устойчивости", "Сечение НЕ удовлетворяет условию устойчивости")
            .Label56.ForeColor = IIf(Δλ < 100, Color.DarkGreen, Color.Red)
            ' The warning label is cleared on each run so that a message left by an earlier
            ' out-of-range section does not remain.
            .Label52.Text = ""
            ' An h' / Bf outside 1…6 only adds a warning; the pass or fail result above is still
            ' shown.
            If h_schtrih / Bf < 1 Or h_schtrih / Bf > 6 Then
                .Label52.Text = "* Расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к ширине ее пояса не входит в допускаемые границы, определенные табл. 11 СП16.13330.2017."
            End If
        End With

        'Поверка на центральное сжатие
        N = (Bf * Tf + 0.25 * (H - 2 * Tf) * Tw) * Ry
        λ = Lef * 100 / Math.Sqrt(Tf * Bf ^ 3 / 12 / Bf / Tf) * Math.Sqrt(Ry / E)
        δδ = 9.87 * (0.96 + 0.09 * λ) + λ ^ 2
        φ = IIf(λ < 0.6, 1, 0.5 * (δδ - Math.Sqrt(δδ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2)
        φ = My_Min(IIf(λ > 4.4 And φ > 7.6 / λ ^ 2, 7.6 / λ ^ 2, φ), 1)


        ' N above takes the flange area plus a quarter of the web area, times Ry. λ uses the
        ' flange radius of gyration √(Tf·Bf³/12 / (Bf·Tf)) = Bf / √12, which is 5.77 см for Bf =
        ' 20. φ is 1 for λ < 0.6; otherwise it is the formula (11) value, capped at 7.6 / λ² when
        ' λ > 4.4 and never above 1. Qfic scales N / φ by 7.15e-6·(2330 − E / Ry), so a lower φ
        ' raises Qfic.
        Qfic = 0.00000715 * (2330 - E / Ry) * N / φ
        ' Multiplying by φ cancels the division in Qfic, so Qfic_L = 3·7.15e-6·(2330 − E/Ry)·N/Lef and
        ' does not depend on φ. With Lef in m it is the т/м that the report labels.
        Qfic_L = 3 * (Qfic * φ) / Lef

    End Sub

    ''' <summary>
    ''' Builds the stability report in frmReport.RtfRep. It calls R_007 first, so the printed
    ''' results match the current Form7 inputs, and Form7's labels are refreshed as a side effect.
    ''' </summary>
    Public Sub Zapolnenie_Otcheta_007()
        R_007()
        With frmReport
            ' The box is writable only while the text is being built and is locked again at the
            ' end.
            .RtfRep.ReadOnly = False
            .RtfRep.Clear()
            ' The header resource is closed with "}" so the box holds a complete RTF document from
            ' the start; the last step strips that brace before appending the footer.
            .RtfRep.Rtf = My.Resources.Resource1.txt_007_01 & "}"

            TXTCRLF()
            ' The caption is copied verbatim from Form7.Label10, the same text R_007 used to pick
            ' the section type.
            T_TEXT(Form7.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left)
            TXTCRLF()
            T_TEXT("W", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Wx.ToString & " см", FontStyle.Italic, , 12) : T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("h", FontStyle.Italic, , 12) : T_TEXT(" = " & H.ToString & " см", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, , 12) : T_SUB("w", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Tw.ToString & " см", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Tf.ToString & " см", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("b", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Bf.ToString & " см", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Площади сжатого пояса и стенки:", , , 11)
            TXTCRLF()
            T_TEXT("A", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Af) & " см", FontStyle.Italic, , 12) : T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("A", FontStyle.Italic, , 12) : T_SUB("w", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Aw) & " см", FontStyle.Italic, , 12) : T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("________________")
            TXTCRLF()
            T_TEXT("M", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Mx.ToString & " т·м", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Q", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Qx.ToString & " т", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("________________")
            TXTCRLF()
            ' Ry and E are shown twice: the raw MPa value from Form7 and the converted т/см² value
            ' held by the module.
            T_TEXT("R", FontStyle.Italic, , 12) : T_SUB("y", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Form7.N_Ry.Value.ToString & " МПа = " & OKRUGLENIE(Ry).ToString & " т/см", FontStyle.Italic, , 12) : T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("E", FontStyle.Italic, , 12) : T_TEXT(" = " & Form7.N_E.Value.ToString & " МПа = " & OKRUGLENIE(E).ToString & " т/см", FontStyle.Italic, , 12) : T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, , 13) : T_SUB("c", 10, FontStyle.Italic, -4) : T_TEXT(" = " & γc.ToString, FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, , 13) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & γf.ToString, FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("L", FontStyle.Italic, , 13) : T_SUB("ef", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Lef.ToString & " м", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Момент сопротивления сечения брутто "
                   ) : T_TEXT("W", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" уменьшается на коэффициент "
            ) : T_TEXT("δ", FontStyle.Italic, , 12) : T_SUB("2", 10, FontStyle.Italic, -4) : T_TEXT(", равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси X: "
            ) : T_TEXT("δ", FontStyle.Italic, , 12) : T_SUB("2", 10, FontStyle.Italic, -4) : T_TEXT(" = " & δ2, FontStyle.Italic, , 12)

            TXTCRLF()

            ' These two lines list the options that change γp and the λub formula in R_007.
            If Form7.CheckBox1.Checked Then
                T_TEXT("Пояс балки имеет фрикционные поясные соединения")
                TXTCRLF()
            End If
            If Form7.CheckBox2.Checked Then
                T_TEXT("Место приложения нагрузки: к РАСТЯНУТОМУ поясу")
                TXTCRLF()
            End If

            T_TEXTCOLOR("________________________________________________________", Color.Black, , HorizontalAlignment.Center, 11)
            TXTCRLF()
            T_TEXT("Расчет", FontStyle.Bold + FontStyle.Underline, , 11)
            TXTCRLF()
            T_TEXT("Расстояние между осями поясов "
                   ) : T_TEXT("h' = h - t", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & H & " - " & Tf & " = " & OKRUGLENIE(h_schtrih), FontStyle.Italic, , 12) : T_TEXT(" см")
            TXTCRLF()

            ' These ranges repeat the h' / Bf test in R_007 that sets Form7's warning label.
            If h_schtrih / Bf < 1 Then
                T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, , 10)
                T_TEXTCOLOR("h' / b", Color.DarkRed, FontStyle.Italic, , 10) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(h_schtrih) & " / " & Bf & " = " & OKRUGLENIE(h_schtrih / Bf) & " < 1", FontStyle.Italic, , 10) : T_TEXT(", то расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к ширине ее пояса не входит в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, , 10)
                TXTCRLF()
            End If
            If h_schtrih / Bf > 6 Then
                T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, , 10) : T_TEXT("h' / b", FontStyle.Italic, , 10) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(h_schtrih) & " / " & Bf & " = " & OKRUGLENIE(h_schtrih / Bf) & " > 6", FontStyle.Italic, , 10) : T_TEXT(", то расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к ширине ее пояса не входит в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, , 10)
                TXTCRLF()
            End If

            ' The γp values printed here are literal text mirroring the IIf in R_007; changing 1.2
            ' there needs the same change here.
            If Form7.CheckBox1.Checked Then
                T_TEXTCOLOR("Коэффициент, учитывающий наличие поясов с фрикционными соединениями, ", Color.Black, , , 11) : T_TEXT("γ", FontStyle.Italic, , 12) : T_SUB("p", 10, FontStyle.Italic, -4) : T_TEXT(" = 1.2", FontStyle.Italic, , 12) : T_TEXT(" согласно прим. к табл. 11 [1].")
                TXTCRLF()
            Else
                T_TEXTCOLOR("Т.к. пояса с фрикционными соединениями отсутствуют, то коэффициент, учитывающий их наличие согласно прим. к табл. 11 [1], не применяется, т.е. ", Color.Black, , , 11) : T_TEXT("γ", FontStyle.Italic, , 12) : T_SUB("p", 10, FontStyle.Italic, -4) : T_TEXT(" = 1", FontStyle.Italic, , 12) : T_TEXT(".")
                TXTCRLF()
            End If
            ' The raw ratio is printed here; the next branch states which value R_007 used for
            ' Otn_BfTf.
            T_TEXT("Отношение ") : T_TEXT("b", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" /t", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Bf & " / " & Tf & " = " & OKRUGLENIE(Bf / Tf), FontStyle.Italic, , 12)
            TXTCRLF()

            ' Mirrors the clamp of Otn_BfTf to 15 in R_007.
            If Bf / Tf < 15 Then
                T_TEXT("Поскольку ") : T_TEXT("b", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" /t", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Bf / Tf) & " < 15", FontStyle.Italic, , 12) : T_TEXT(", то, исходя из указаний прим. к табл. 11 [1], данное отношение принимаем равным 15.")
                TXTCRLF()

            Else
                T_TEXT("Поскольку ") : T_TEXT("b", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" /t", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Bf / Tf) & " ≥ 15", FontStyle.Italic, , 12) : T_TEXT(", то, исходя из указаний прим. к табл. 11 [1], данное отношение принимаем равным его фактическому значению, т.е. ") : T_TEXT(OKRUGLENIE(Otn_BfTf), FontStyle.Italic, , 12)
                TXTCRLF()
            End If

            ' A Bf / Tf above 35 only adds a note; no computed value changes.
            If Bf / Tf > 35 Then
                T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, , 10) : T_TEXT("b", FontStyle.Italic, , 10) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" /t", FontStyle.Italic, , 10) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Bf / Tf) & " > 35", FontStyle.Italic, , 10) : T_TEXT(", то расчет может быть некорректным, т.к. данное отношение не входит в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, , 10)
                TXTCRLF()
            End If

            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Выполним проверку по обеспечению общей устойчивости балки, сравнив условную гибкость сжатого пояса ") : T_TEXT("λ", FontStyle.Italic, , 12) : T_SUB("b", 10, FontStyle.Italic, -4) : T_TEXT(" с ее предельным значением ") : T_TEXT("λ", FontStyle.Italic, , 12) : T_SUB("ub", 10, FontStyle.Italic, -4) : T_TEXT(", умноженным на коэффициент δ, учитывающим пластические свойства сечения.")
            TXTCRLF()
            ' Branch order matches the λub selection in R_007, so the formula image printed is the
            ' one used: Qx = 0 first, then CheckBox2.
            If Qx = 0 Then
                T_TEXT("Балка на расчетном участке имеет чистый изгиб (") : T_TEXT("Q", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" = 0", FontStyle.Italic, , 12) : T_TEXT("), поэтому предельное значение условной гибкости сжатого пояса вычисляем по формуле (1):")
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png154)
                TXTCRLF()
            Else
                If Form7.CheckBox2.Checked Then
                    T_TEXT("Нагрузка приложена к растянутому поясу, чистого изгиба не наблюдается, поэтому предельное значение условной гибкости сжатого пояса вычисляем по формуле (1):")
                    TXTCRLF()
                    TXTImagePaste(My.Resources.Resource1.png156)
                    TXTCRLF()
                Else
                    T_TEXT("Нагрузка приложена к сжатому поясу, чистого изгиба не наблюдается, поэтому предельное значение условной гибкости сжатого пояса вычисляем по формуле (1):")
                    TXTCRLF()
                    TXTImagePaste(My.Resources.Resource1.png155)
                    TXTCRLF()
                End If
            End If

            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Получим: ") : T_TEXT("λ", FontStyle.Italic, , 12) : T_SUB("ub", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(λub), FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Условная гибкость сжатого пояса определяется по формуле (2):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png157)
            TXTCRLF()
            T_TEXT("Подставляя значения, получим: ") : T_TEXT("λ", FontStyle.Italic, , 12) : T_SUB("b", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(λb), FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Теперь задача сводится к определению коэффициента ") : T_TEXT("δ", FontStyle.Italic, , 12) : T_TEXT(", учитывающего пластические свойства сечения.")
            TXTCRLF()
            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Исходя из конфигурации сечения, найдем коэффициент ") : T_TEXT("c", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" по табл. Е.1 [1].")
            TXTCRLF()
            ' cx_Temp1 is the uncapped table value; the lines below print cx, the value after the
            ' 1.15·γf cap.
            T_TEXT("Получим ") : T_TEXT("c", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(cx_Temp1), FontStyle.Italic, , 12)
            TXTCRLF()

            ' Same test as the cap in R_007; in the else branch cx equals cx_Temp1.
            If cx_Temp1 > 1.15 * γf Then
                T_TEXT("Поскольку ") : T_TEXT("c", FontStyle.Italic, , 14) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(cx_Temp1) & " > 1,15γ", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, , 12) : T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ") : T_TEXT("c", FontStyle.Bold + FontStyle.Italic, , 14) : T_SUB("x", 10, FontStyle.Bold + FontStyle.Italic, -4) : T_TEXT(" = 1,15·γ", FontStyle.Bold + FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Bold + FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(cx), FontStyle.Bold + FontStyle.Italic, , 12)
                TXTCRLF()
            Else
                T_TEXT("Поскольку ") : T_TEXT("c", FontStyle.Italic, , 14) : T_SUB("x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(cx_Temp1) & " < 1,15γ", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, , 12) : T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ") : T_TEXT("c", FontStyle.Bold + FontStyle.Italic, , 14) : T_SUB("x", 10, FontStyle.Bold + FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(cx), FontStyle.Bold + FontStyle.Italic, , 12)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Коэффициент ") : T_TEXT("β", FontStyle.Italic, , 12) : T_TEXT(" вычисляется по формуле (3):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png199)
            TXTCRLF()
            T_TEXT("Отношение ") : T_TEXT("A", FontStyle.Italic, , 12) : T_SUB("f", 10, FontStyle.Italic, -4) : T_TEXT(" / A", FontStyle.Italic, , 12) : T_SUB("w", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Af / Aw), FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Значение ") : T_TEXT("R", FontStyle.Italic, , 12) : T_SUB("s", 10, FontStyle.Italic, -4) : T_TEXT(" согласно табл. 2 [1]: ") : T_TEXT("R", FontStyle.Italic, , 12) : T_SUB("s", 10, FontStyle.Italic, -4) : T_TEXT(" = 0,58", FontStyle.Italic, , 12) : T_TEXT("R", FontStyle.Italic, , 12) : T_SUB("y", 10, FontStyle.Italic, -4) : T_TEXT(" = 0,58·" & OKRUGLENIE(Ry) & " = " & OKRUGLENIE(Rs) & " т/см", FontStyle.Italic, , 12) : T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' With Qx = 0 the formula gives β = 1; large shear can push β to zero or below, which
            ' the next note reports.
            T_TEXT("Подставляя данные, будем иметь ") : T_TEXT("β = " & OKRUGLENIE(β), FontStyle.Bold + FontStyle.Italic, , 12)
            TXTCRLF()
            If β <= 0 Then
                T_TEXT("Т.к. значение коэффициента ") : T_TEXT("β < 0", FontStyle.Italic, , 12) : T_TEXT(", то сечение срезается по пластическому шарниру, и условие прочности будет явно не удовлетворено, однако в рамках расчета по проверке условия устойчивости сечения данное условие не рассматривается.")
                TXTCRLF()
            End If

            T_TEXT("Коэффициент ") : T_TEXT("c", FontStyle.Italic, , 12) : T_SUB("1x", 10, FontStyle.Italic, -4) : T_TEXT(" вычисляется по большему значению из формул (4) и (5):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png200)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png201)
            TXTCRLF()
            ' The three printed values are the stored steps of c1x in order: formula (4), formula
            ' (5), and their larger value before the 1…cx limit.
            T_TEXT("По формуле (4) имеем ") : T_TEXT("c", FontStyle.Italic, , 12) : T_SUB("1x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(c1x_Temp1), FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("По формуле (5) имеем ") : T_TEXT("c", FontStyle.Italic, , 12) : T_SUB("1x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(c1x_Temp2), FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Наибольшее значение из двух вычисленных: ") : T_TEXT("c", FontStyle.Italic, , 12) : T_SUB("1x", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(c1x_Temp3), FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Также коэффициент ") : T_TEXT("c", FontStyle.Italic, , 12) : T_SUB("1x", 10, FontStyle.Italic, -4) : T_TEXT(" должен располагаться в пределах ") : T_TEXT("1 < c", FontStyle.Italic, , 12) : T_SUB("1x", 10, FontStyle.Italic, -4) : T_TEXT(" ≤ c", FontStyle.Italic, , 12) : T_SUB("x", 10, FontStyle.Italic, -4)
            TXTCRLF()
            T_TEXT("В итоге имеем: ") : T_TEXT("c", FontStyle.Bold + FontStyle.Italic, , 12) : T_SUB("1x", 10, FontStyle.Bold + FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(c1x), FontStyle.Bold + FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Коэффициент ") : T_TEXT("δ", FontStyle.Italic, , 12) : T_TEXT(" вычисляется по формуле (6):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png202)
            TXTCRLF()
            T_TEXT("Подставляя данные, будем иметь ") : T_TEXT("δ = " & OKRUGLENIE(δ), FontStyle.Bold + FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Проверяем условие (7).")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png203)
            TXTCRLF()
            T_TEXT("λ", FontStyle.Italic, , 12) : T_SUB("b", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(λb), FontStyle.Italic, , 12)
            TXTCRLF()
            ' The comparison below uses Δλ < 100, which matches λb < λub·δ while λub·δ is
            ' positive.
            T_TEXT("λ", FontStyle.Italic, , 12) : T_SUB("ub", 10, FontStyle.Italic, -4) : T_TEXT("∙δ = " & OKRUGLENIE(δ) & "∙" & OKRUGLENIE(λub) & " = " & OKRUGLENIE(λub * δ), FontStyle.Italic, , 12)

            TXTCRLF()
            T_TEXT(IIf(Δλ < 100, OKRUGLENIE(λb) & " < " & OKRUGLENIE(λub * δ), OKRUGLENIE(λb) & " > " & OKRUGLENIE(λub * δ)), FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12)
            TXTCRLF()
            ' The usage percentage is printed only on a pass, rounded to one decimal as on Form7.
            If Δλ < 100 Then
                T_TEXTCOLOR("Условие (7) выполнено", Color.DarkGreen, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
                T_TEXTCOLOR("Процент использования сечения " & Math.Round(Δλ, 1) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Условие (7) не выполнено", Color.Red, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()

            If Δλ < 100 Then
                T_TEXTCOLOR("Проверка по гибкости удовлетворена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14)
                TXTCRLF()
                T_TEXTCOLOR("Устойчивость сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14)
                TXTCRLF()
                T_TEXTCOLOR("Процент использования сечения: " & Math.Round(Δλ, 1) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Устойчивость сечения не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("ПРИЛОЖЕНИЕ: ", FontStyle.Italic, HorizontalAlignment.Center, 13)
            TXTCRLF()
            ' The appendix figures come from the compression part at the end of R_007 and are
            ' printed whatever the outcome of condition (7).
            T_TEXT("Определим усилие, которое должно восприниматься поперечными связями, располагающимися в отдельных точках и раскрепляющими сжатый пояс от поперечных смещений (только при удовлетворении условия общей устойчивости балки).")
            TXTCRLF()
            T_TEXT("Радиус инерции сечения сжатого пояса балки в горизонтальной плоскости вычисляется по формуле (8):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png192)
            TXTCRLF()
            ' i_y is not stored, so it is recomputed here with the same expression R_007 uses for
            ' λ.
            T_TEXT("Подставляя значения, получим: ") : T_TEXT("i", FontStyle.Italic, , 12) : T_SUB("y", 10, FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Math.Sqrt(Tf * Bf ^ 3 / 12 / Bf / Tf)) & " см", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Условная гибкость сжатого пояса в горизонтальной плоскости между точками закрепления вычисляется по формуле (9):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png193)
            TXTCRLF()
            T_TEXT("Подставляя значения, получим: ") : T_TEXT("λ = " & OKRUGLENIE(λ), FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Вспомогательный коэффициент ") : T_TEXT("δ", FontStyle.Italic, , 12) : T_TEXT(" вычисляется по формуле (10):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png194)
            TXTCRLF()
            ' δδ is printed under the symbol δ of formula (10); it is a different value from the
            ' plasticity δ above.
            T_TEXT("Будем иметь: ") : T_TEXT("δ = " & OKRUGLENIE(δδ), FontStyle.Italic, , 12)
            TXTCRLF()

            ' Channel sections (type 3) get an extra note; the formula (10) coefficients
            ' themselves are not changed.
            If Tip_Secheniya = 3 Then
                T_TEXTCOLOR("Для швеллерного типа сечения значение коэффициента ", Color.DarkRed, FontStyle.Italic, , 10) : T_TEXT("δ", FontStyle.Italic, , 12) : T_TEXT(" может быть не в достаточной степени точным и корректным, поскольку табл. 7 [1] не предусматривает изгиб швеллера в плоскости, параллельной плоскости стенки швеллера. Коэффициенты, входящие в формулу (10), приняты как для сечения типа b (см. табл. 7 [1]).", FontStyle.Italic, , 10)
                TXTCRLF()
            End If

            ' These λ ranges mirror φ in R_007: λ < 0.6 gives 1, 0.6…4.4 gives the formula (11)
            ' value, and above 4.4 that value is capped at 7.6 / λ².
            If λ < 0.6 Then
                T_TEXT("Поскольку ") : T_TEXT("λ = " & OKRUGLENIE(λ) & " < 0,6", FontStyle.Italic, , 12) : T_TEXT(", то коэффициент ") : T_TEXT("φ = 1", FontStyle.Italic, , 12)
                TXTCRLF()
            ElseIf λ >= 0.6 And λ <= 4.4 Then
                T_TEXT("Поскольку ") : T_TEXT("0,6 ≤ λ = " & OKRUGLENIE(λ) & " ≤ 4,4", FontStyle.Italic, , 12) : T_TEXT(", то коэффициент ") : T_TEXT("φ", FontStyle.Italic, , 12) : T_TEXT(" вычисляется по формуле (11):")
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png195)
                TXTCRLF()
                T_TEXT("Будем иметь: ") : T_TEXT("φ = " & OKRUGLENIE(0.5 * (δδ - Math.Sqrt(δδ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2), FontStyle.Italic, , 12)
                TXTCRLF()

            Else
                T_TEXT("Поскольку ") : T_TEXT("λ = " & OKRUGLENIE(λ) & " > 4,4", FontStyle.Italic, , 12) : T_TEXT(", то коэффициент ") : T_TEXT("φ", FontStyle.Italic, , 12) : T_TEXT(" вычисляется по формуле (11):")
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png195)
                TXTCRLF()
                T_TEXT("Будем иметь: ") : T_TEXT("φ = " & OKRUGLENIE(0.5 * (δδ - Math.Sqrt(δδ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2), FontStyle.Italic, , 12)
                TXTCRLF()
                ' This is the cap R_007 applies for λ > 4.4; for example, λ = 5 gives 7.6 / 25 =
                ' 0.304.
                T_TEXT("Значение коэффициента ") : T_TEXT("φ", FontStyle.Italic, , 12) : T_TEXT(" не должно превышать величины ") : T_TEXT("7,6/λ", FontStyle.Italic, , 12) : T_UP("2", 10, FontStyle.Italic, 6) : T_TEXT(" = " & OKRUGLENIE(7.6 / λ ^ 2), FontStyle.Italic, , 12)
                TXTCRLF()
                ' φ here is the value already capped in R_007, so the test uses the raw value that
                ' the first branch prints before the cap.
                If 0.5 * (δδ - Math.Sqrt(δδ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2 > 7.6 / λ ^ 2 Then
                    T_TEXT("φ = " & OKRUGLENIE(0.5 * (δδ - Math.Sqrt(δδ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2) & " > " & OKRUGLENIE(7.6 / λ ^ 2), FontStyle.Italic, , 12) : T_TEXT(", поэтому принимаем ") : T_TEXT("φ = " & OKRUGLENIE(φ), FontStyle.Italic, , 12)
                    TXTCRLF()
                Else
                    T_TEXT("φ = " & OKRUGLENIE(0.5 * (δδ - Math.Sqrt(δδ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2) & " ≤ " & OKRUGLENIE(7.6 / λ ^ 2), FontStyle.Italic, , 12) : T_TEXT(", поэтому принимаем ") : T_TEXT("φ = " & OKRUGLENIE(φ), FontStyle.Italic, , 12)
                    TXTCRLF()
                End If
            End If
            T_TEXT("Определим условное продольное усилие в сжатом поясе по формуле (12):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png196)
            TXTCRLF()
            ' N comes out in т because Ry is in т/см² and the areas are in см².
            T_TEXT("Получим ") : T_TEXT("N = " & OKRUGLENIE(N) & " т", FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("Условная поперечная сила, воспринимаемая элементом, закрепляющим сжатый пояс от поперечных смещений находится из выражения (13):")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png197)
            TXTCRLF()
            ' Qfic is the force for braces at separate points; Qfic_L below is the per-metre force
            ' for bracing along the flange.
            T_TEXT("Будем иметь ") : T_TEXT("Q", FontStyle.Bold + FontStyle.Italic, , 12) : T_SUB("fic", 10, FontStyle.Bold + FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Qfic) & " т", FontStyle.Bold + FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Усилие, которое должно восприниматься поперечными связями, располагающимися по длине сжатого пояса и раскрепляющими его от поперечных смещений (только при удовлетворении условия общей устойчивости балки), можно определить по формуле (14).")
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png198)
            TXTCRLF()
            T_TEXT("Будем иметь ") : T_TEXT("Q", FontStyle.Bold + FontStyle.Italic, , 12) : T_SUB("ficL", 10, FontStyle.Bold + FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Qfic_L) & " т/м", FontStyle.Bold + FontStyle.Italic, , 12)
            TXTCRLF()
            T_TEXT("________________________________________________________", , HorizontalAlignment.Center)
            TXTCRLF()

            ' Everything from the last "}" onward is dropped, which removes the brace that closed
            ' the body; the footer resource is then appended before a new closing brace.
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_007_02 & "}"
            ' The caret moves to the top so the report opens at its start, and the box becomes
            ' read-only again.
            .RtfRep.SelectionStart = 0
            .RtfRep.ReadOnly = True
        End With
    End Sub
End Module
