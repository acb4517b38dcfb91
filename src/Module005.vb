''' <summary>
''' Checks the web of a beam under a crane wheel load. R_005 reads the beam, rail, load and
''' coefficient inputs from Form5. It derives the flange-and-rail inertia, the load spreading
''' length, a local torque and seven component stresses in т/см², then turns four combined stresses
''' into percentages shown on progress bars and labels. Zapolnenie_Otcheta_005 calls R_005 first and
''' writes a step-by-step report into frmReport.RtfRep from the Private fields R_005 left behind, so
''' the two routines share data only through those fields. The report text sits between an RTF
''' header resource and a footer resource, with resource pictures placed before the substituted
''' numbers.
''' </summary>
Module Module005

    ''' <summary>
    ''' Module-level state is shared by both routines. The report reads these fields, so R_005 must
    ''' run first with Form5's current inputs.
    ''' </summary>
    Private Wx, Sum_tw, Hw, Tf, Bf, Ixp, Itp, Br, Hr, Ycp, Ap As Single
    ''' <summary>
    ''' Loads and strengths. M_x, Fn and Qx come straight from the form, Ry holds the converted
    ''' strength and Rs is derived from it, and the three γ factors multiply the loads inside the
    ''' stress formulas. Every field here is Single, so single precision carries into both the bars
    ''' and the report.
    ''' </summary>
    Private M_x, Fn, Qx, Ry, γd, γf, γf1, Rs As Single
    ''' <summary>
    ''' Hole and section quantities. α_w stays 1 when holes are off, and the report tests that exact
    ''' value. I_f and Yc feed I1f, which in turn feeds Lef. Yc is computed even for an unwelded
    ''' rail, but only the welded branch of the report prints it.
    ''' </summary>
    Private s_w, d_w, δ2, α_w, ψ, I1f, I_f, Yc, Lef As Single
    ''' <summary>
    ''' β scales only the combined ratio Δσ_0. Qt is 0.2·Fn and enters Mt. Mt is in т·м and is
    ''' multiplied by 100 when σ_fy = 2·Mt·100·Σtw/(Itp + Bf·Tf³/3) is formed. Example: Mt ≈ 2.10,
    ''' Σtw = 1.2, Itp = 300, Bf = 40, Tf = 2 give 504/406.67 ≈ 1.239 т/см².
    ''' </summary>
    Private β, Mt, Qt As Single
    ''' <summary>
    ''' Component stresses in т/см². σ_x turns M_x into т·см by ×100 before dividing by Wx, so M_x =
    ''' 50, Wx = 2500, δ2 = 1, γd = 1.1 give 2.2. σ_locy spreads the factored wheel load over
    ''' Σtw·Lef: γd = γf = 1.1, γf1 = 1.8, Fn = 30, Σtw = 1.2, Lef = 38.5 give 65.34/46.2 ≈ 1.414.
    ''' σ_locx, τ_locxy and τ_fxy are the fixed fractions 0.25, 0.3 and 0.25 of σ_locy or σ_fy.
    ''' </summary>
    Private σ_x, σ_locx, σ_locy, σ_fy, τ_xy, τ_locxy, τ_fxy As Single
    ''' <summary>
    ''' Combined stresses. With the values above plus σ_fy ≈ 1.239 and τ_xy = 0.55, σ_x0 ≈ 2.554 and
    ''' σ_y0 ≈ 2.653. σ_0 takes only σ_x0, σ_locy and the shear sum τ_xy + τ_locxy, so σ_fy and
    ''' τ_fxy do not enter it: √(6.523 − 3.611 + 1.999 + 2.846) ≈ 2.785. These fields keep their
    ''' values after R_005 returns, which is what lets the report print them.
    ''' </summary>
    Private σ_x0, σ_y0, τ_0, σ_0 As Single
    ''' <summary>
    ''' Percentages of the limits. With Ry = 345/98.1 ≈ 3.517 the example gives Δσ_x ≈ 72.6 and Δσ_y
    ''' ≈ 75.4. Against Rs ≈ 2.040 with τ_0 ≈ 1.284 it gives Δτ_xy ≈ 62.9. Δσ_0 multiplies by β, so
    ''' 2.785/3.517·0.87·100 ≈ 68.9.
    ''' </summary>
    Private Δσ_x, Δσ_y, Δτ_xy, Δσ_0 As Single

    ''' <summary>
    ''' Reads Form5 inputs and computes web stresses in т/см² and four utilisation ratios in
    ''' percent. It then updates the bars and the verdict label. Lengths are in cm, forces in т and
    ''' moments in т·м.
    ''' </summary>
    Public Sub R_005()
        ' Расчет

        With Form5

            ' Параметры балки
            Wx = .NDN_Wx.Value
            ' Σtw divides σ_locy and τ_xy, sits under the cube root of Lef and multiplies σ_fy, so
            ' it touches four of the seven component stresses.
            Sum_tw = .NDN_tw.Value
            ' Hw is used only as the divisor of τ_xy.
            Hw = .NDN_hw.Value
            ' Tf enters I_f as Tf³/12, the torsion sum as Tf³/3, and the centroid Yc through both
            ' the flange area and its own half-depth.
            Tf = .NDN_tf.Value
            ' Bf always appears multiplied by a power of Tf: the flange area Bf·Tf, its own
            ' inertia and its torsion term.
            Bf = .NDN_bf.Value
            ' Параметры рельса
            Ixp = .NDN_Ixp.Value
            ' Itp appears only in the torsion denominator Itp + Bf·Tf³/3 that forms σ_fy.
            Itp = .NDN_Itp.Value
            ' Br is the lever arm of the factored wheel load in Mt.
            Br = .NDN_br.Value
            ' Hr is the lever arm of the unfactored Qt in Mt.
            Hr = .NDN_hr.Value
            ' Ycp places the rail centroid above the flange, both in Yc and in the welded I1f.
            Ycp = .NDN_ycr.Value
            ' Ap weights the rail in the Yc average and in its parallel-axis term.
            Ap = .NDN_Ap.Value
            ' Нагрузки
            M_x = .NDN_Mx.Value
            ' Fn drives σ_locy directly, and σ_fy through Qt and Mt.
            Fn = .NDN_Fn.Value
            ' Qx appears only in τ_xy = γd·Qx·α_w/(Σtw·Hw). For example, 1.1·60·1/(1.2·100) = 0.55
            ' т/см².
            Qx = .NDN_Qx.Value
            ' Converts the MPa input to т/см², the unit of every stress below. One т/см² is about
            ' 98.1 MPa, so 245 MPa becomes about 2.497 т/см². The report prints the raw MPa value
            ' and this converted one side by side.
            Ry = .NDN_Ry.Value / 98.1
            ' Коэф. условий работы
            γd = .NDN_γd.Value
            γf = .NDN_γf.Value
            ' The match is on the exact display text. Any other text, including an empty
            ' selection, falls to the 1.8 default.
            Select Case .CMB_Rejim.Text
                Case "8К с жестким подвесом груза" : γf1 = 1.8
                Case "8К с гибким подвесом груза" : γf1 = 1.7
                Case "7К" : γf1 = 1.6
                Case Else : γf1 = 1.8
            End Select
            ' The report prints this factor as the literal 0,58; change both together.
            Rs = 0.58 * Ry
            ' Отверстия в стенке балки
            s_w = .NDN_sw.Value
            ' d_w is subtracted from s_w, so s_w must exceed d_w for a positive, finite α_w. With
            ' s_w = 10 and d_w = 2 the factor is 10/8 = 1.25, which raises τ_xy by 25 %. IIf
            ' computes the quotient even with CheckBox2 clear, but then it chooses 1.
            d_w = .NDN_dw.Value
            δ2 = .NDN_δ2.Value
            α_w = IIf(.CheckBox2.Checked, s_w / (s_w - d_w), 1)
            ' Коэфф.
            ψ = IIf(.CHK_Frikcion.Checked, 4.5, 3.25)

            ' Yc is the distance from the top face of the flange to the centroid of flange plus
            ' rail. It is positive into the rail and negative if the centroid lies inside the
            ' flange. The numerator takes moments about the flange underside: the rail centroid
            ' sits at Ycp + Tf and the flange centroid at Tf/2. Example: Ap=100, Ycp=8, Tf=2,
            ' Bf=40 gives (100·10 + 40·4/2)/(100 + 80) = 1080/180 = 6, minus Tf gives Yc = 4 cm.
            Yc = (Ap * (Ycp + Tf) + Bf * Tf ^ 2 / 2) / (Ap + Bf * Tf) - Tf
            ' The flange's own inertia about its centroid. Bf = 40 and Tf = 2 give 40·8/12 ≈ 26.67
            ' cm⁴. It feeds both I1f branches and is printed in the report under formula (2).
            I_f = Bf * Tf ^ 3 / 12
            ' For a welded rail the parallel-axis distances follow from Yc. The rail is Ycp − Yc
            ' from the centroid and the flange is Tf/2 + Yc. With the numbers above these are 4
            ' and 5 cm. Unwelded, the two own inertias are simply added. IIf evaluates both
            ' branches, so the composite value is computed even when it is not chosen.
            I1f = IIf(.CHK_Privarka.Checked, Ixp + Ap * (Ycp - Yc) ^ 2 + I_f + Bf * Tf * (Tf / 2 + Yc) ^ 2, Ixp + I_f)

            ' The load spreads over ψ times the cube root of I1f/Σtw. Sum_tw must be positive.
            ' Example: I1f=2000, Σtw=1.2, ψ=3.25 gives 3.25·(1666.7)^(1/3) ≈ 3.25·11.86 ≈ 38.5 cm.
            Lef = ψ * (I1f / Sum_tw) ^ (1 / 3)
            β = IIf(.CHK_Razrezn.Checked, 0.77, 0.87)
            ' The report states this lateral load as 0,2·Fn; the factor appears in both places.
            Qt = 0.2 * Fn
            ' Br and Hr are in cm, so the sum is in т·см, and dividing by 100 gives т·м as printed
            ' in the report. Only the first term carries γf·γf1; Qt enters unfactored. Example:
            ' Fn=30, γf=1.1, γf1=1.8, Br=12, Hr=15 gives (1.98·30·0.2·12 + 0.75·6·15)/100 =
            ' (142.56 + 67.5)/100 ≈ 2.10 т·м.
            Mt = (γf * γf1 * Fn * 0.2 * Br + 0.75 * Qt * Hr) / 100

            σ_x = M_x * 100 / Wx * δ2 * γd
            σ_locy = γd * γf * γf1 * Fn / Sum_tw / Lef
            σ_locx = 0.25 * σ_locy
            σ_fy = 2 * (Mt * 100) * Sum_tw / (Itp + Bf * Tf ^ 3 / 3)
            τ_xy = γd * Qx * α_w / Sum_tw / Hw
            τ_locxy = 0.3 * σ_locy
            τ_fxy = 0.25 * σ_fy

            σ_x0 = σ_x + σ_locx
            σ_y0 = σ_locy + σ_fy
            τ_0 = τ_xy + τ_locxy + τ_fxy
            σ_0 = Math.Sqrt(σ_x0 ^ 2 - σ_x0 * σ_locy + σ_locy ^ 2 + 3 * (τ_xy + τ_locxy) ^ 2)

            Δσ_x = σ_x0 / Ry * 100
            Δσ_y = σ_y0 / Ry * 100
            Δτ_xy = τ_0 / Rs * 100
            Δσ_0 = σ_0 / Ry * β * 100

            'ProgressBar

            .Label57.ForeColor = IIf(Δσ_0 < 100, Color.DarkGreen, Color.Red)
            ' The Maximum is raised to the ratio itself when the ratio reaches 100 %, so the Value
            ' assignment on the next line never exceeds Maximum. Both properties are Integer and
            ' take the same rounded value.
            .ProgressBar1.Maximum = IIf(Δσ_0 < 100, 100, Δσ_0)
            .ProgressBar1.Value = Δσ_0
            ' The label rounds to one decimal while the bar takes the whole-number conversion, so
            ' 68.94 shows "68.9 %" with a bar value of 69.
            .Label57.Text = Math.Round(Δσ_0, 1) & " %"

            ' Same pattern for σ_x0 against Ry. A ratio of 123.4 sets both Maximum and Value to
            ' 123 and paints the label red.
            .Label58.ForeColor = IIf(Δσ_x < 100, Color.DarkGreen, Color.Red)
            .ProgressBar2.Maximum = IIf(Δσ_x < 100, 100, Δσ_x)
            .ProgressBar2.Value = Δσ_x
            .Label58.Text = Math.Round(Δσ_x, 1) & " %"

            ' Same pattern for σ_y0 against Ry.
            .Label59.ForeColor = IIf(Δσ_y < 100, Color.DarkGreen, Color.Red)
            .ProgressBar3.Maximum = IIf(Δσ_y < 100, 100, Δσ_y)
            .ProgressBar3.Value = Δσ_y
            .Label59.Text = Math.Round(Δσ_y, 1) & " %"

            ' The shear ratio is the only one measured against Rs instead of Ry.
            .Label62.ForeColor = IIf(Δτ_xy < 100, Color.DarkGreen, Color.Red)
            .ProgressBar6.Maximum = IIf(Δτ_xy < 100, 100, Δτ_xy)
            .ProgressBar6.Value = Δτ_xy
            .Label62.Text = Math.Round(Δτ_xy, 1) & " %"

            ' Every ratio must be strictly below 100 %; exactly 100 % counts as failure.
            .Label56.Text = IIf(Δσ_0 < 100 And Δσ_x < 100 And Δσ_y < 100 And Δτ_xy < 100, "Сечение удовлетворяет условию прочности", "Сечение НЕ удовлетворяет условию прочности")
            ' The colour repeats the test of the line above. Change both together, or the verdict
            ' text and its colour can disagree.
            .Label56.ForeColor = IIf(Δσ_0 < 100 And Δσ_x < 100 And Δσ_y < 100 And Δτ_xy < 100, Color.DarkGreen, Color.Red)

        End With


    End Sub

    ''' <summary>
    ''' Builds the calculation report in frmReport. It recomputes first, so the printed figures
    ''' always match the current form inputs.
    ''' </summary>
    Public Sub Zapolnenie_Otcheta_005()

        'Заполнение Отчета

        R_005()

        ' Only the opening and closing steps name RtfRep directly. The T_TEXT, T_SUB, T_UP,
        ' T_TEXTCOLOR, TXTCRLF and TXTImagePaste calls between them take no control argument.
        With frmReport

            ' Pairs with the ReadOnly = True at the end of this routine.
            .RtfRep.ReadOnly = False                                        'отк RTB
            .RtfRep.Clear()                                                 'очист RTB
            ' A closing brace is added to the header text so the control receives a complete RTF
            ' document. The footer step at the end later cuts at this last "}".
            .RtfRep.Rtf = My.Resources.Resource1.txt_005_01 & "}"           'RTB из ресурсов

            TXTCRLF()

            ' The heading is copied verbatim from Form5.Label10, so the report shows whatever that
            ' label displays at the moment.
            T_TEXT(Form5.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Параметры балки:", FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' Each quantity is built from a base letter, an index through T_SUB with offset -4,
            ' the value with its unit, and for powered units a T_UP call with offset 6 for the
            ' exponent digit. Values use ToString, so they appear unrounded and with the current
            ' culture's decimal separator.
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Wx.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' Σ is passed at 14 pt, against 12 pt for the t that follows.
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Hw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Tf.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Bf.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("Параметры рельса:", FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' Only the printed grade defaults. The rail properties always come from the numeric
            ' fields, whatever is selected.
            If Form5.CMB_Marka.Text = Nothing Then
                T_TEXT("Марка рельса: КР100 ГОСТ 4121-96 (принято по умолчанию, т.к. ничего не выбрано)", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

            Else
                ' The selected grade text is printed as it stands in the combo box.
                T_TEXT("Марка рельса: " & Form5.CMB_Marka.Text, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

            End If

            ' Ixp is printed as entered. R_005 uses it as the rail's own inertia in both I1f
            ' branches.
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("xp", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Ixp.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' This Itp is the same value added into the torsion sum printed under formula (5).
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("tp", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Itp.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Br.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Hr.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("y", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("cp", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Ycp.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            ' Ap carries cm² through the T_UP("2") call.
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("p", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Ap.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' The short separator ends the rail block before the loads.
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' M_x is printed in т·м as entered, before the ×100 applied in σ_x.
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_x.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("F", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("n", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Fn.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qx.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            ' The MPa figure is read again from the control, while the т/см² figure is the
            ' converted Ry.
            T_TEXT(" = " & Form5.NDN_Ry.Value.ToString & " МПа = " & OKRUGLENIE(Ry).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' γ is passed at 13 pt, one point above the surrounding symbols.
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("d", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γd.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γf.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            ' "No holes" is detected purely from α_w = 1. This covers both an unchecked CheckBox2
            ' and a zero hole diameter.
            If Not α_w = 1 Then
                ' The hole block lists only s_w and d_w. δ2 is printed further down in either
                ' case.
                T_TEXT("В стенке балки имеются отверстия:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                T_TEXT("s", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_w.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

                T_TEXT("d", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & d_w.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

            Else
                T_TEXT("Стенка балки не имеет отверстий.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

            End If

            ' δ2 multiplies σ_x in R_005 whether holes are present or not, so this sentence sits
            ' outside the hole branches.
            T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличиваются на коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("2", 10, FontStyle.Italic, -4)
            T_TEXT(", равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси X: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("2", 10, FontStyle.Italic, -4)
            ' δ2 is joined with & instead of ToString, which gives the same text.
            T_TEXT(" = " & δ2, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            ' FontStyle.Bold Or FontStyle.Underline combines the two flags into one style value.
            T_TEXT("Расчет", FontStyle.Bold Or FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличения касательных напряжений ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("хy", 10, FontStyle.Italic, -4)
            T_TEXT(" ввиду ослабления стенки отверстиями определяется по формуле (1).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' The formula arrives as a resource picture, and only the substituted numbers are
            ' text. Editing a formula in R_005 therefore does not change the picture.
            TXTImagePaste(My.Resources.Resource1.png75, HorizontalAlignment.Center)
            TXTCRLF()

            ' Same α_w test as the earlier hole block, so both blocks describe the web the same
            ' way.
            If Not α_w = 1 Then
                T_TEXT("Подставляя значения, получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                ' s_w and d_w print unrounded and only the result passes through OKRUGLENIE. With
                ' s_w = 10 and d_w = 2 the text reads "10/(10-2) = " followed by OKRUGLENIE of
                ' 1.25.
                T_TEXT(" = " & s_w & "/(" & s_w & "-" & d_w & ") = " & OKRUGLENIE(α_w), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку стенка балки не имеет отверстий, коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" принимаем равным 1.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

            End If

            T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" согласно табл. 2 [1]: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("s", 10, FontStyle.Italic, -4)
            ' This printed factor must match the 0.58 used to compute Rs.
            T_TEXT(" = 0,58", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            ' Rs was computed from the unrounded Ry, so the printed product rests on Ry's full
            ' value, not on the printed one.
            T_TEXT(" = 0,58·" & OKRUGLENIE(Ry) & " = " & OKRUGLENIE(Rs) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            ' A String compared with Nothing is also true for "", so an empty combo gets the
            ' default wording. Unlisted text still takes the else branch and is printed as the
            ' chosen mode with γf1 = 1.8.
            If Form5.CMB_Rejim.Text = Nothing Then
                ' The literal 1.8 here matches the Case Else value in R_005. Change both together.
                T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" = 1.8", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" (принято по умолчанию для режима работы крана 8К с жестким подвесом груза согласно п. 9.9 [2], т.к. ничего не выбрано).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

            Else
                T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                ' γf1 is joined with &, so a listed mode prints 1.8, 1.7 or 1.6.
                T_TEXT(" = " & γf1, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" (принято для режима работы крана " & Form5.CMB_Rejim.Text & " согласно п. 9.9 [2]).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

            End If

            ' This only matches the non-friction value assigned in R_005; any other ψ is reported
            ' as friction joints.
            If ψ = 3.25 Then
                ' 3.25 is exactly representable as a Single, so equality with the value assigned
                ' in R_005 holds.
                T_TEXT("Балка не имеет фрикционных поясных соединений, поэтому согласно п. 8.2.1 [1] коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("ψ = " & ψ, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

            Else
                T_TEXT("Балка имеет фрикционные поясные соединения, поэтому согласно п. 8.2.1 [1] коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("ψ = " & ψ, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

            End If

            ' A checked box here is worded as a continuous beam, matching β = 0.77 from R_005.
            If Form5.CHK_Razrezn.Checked Then
                T_TEXT("Балка НЕразрезная, поэтому согласно п. 8.3.2 [1] коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("β = " & β, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

            Else
                ' An unchecked box gives this wording together with β = 0.87.
                T_TEXT("Балка разрезная, поэтому согласно п. 8.3.2 [1] коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("β = " & β, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

            End If

            T_TEXT("Момент инерции сечения верхнего пояса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляется по формуле (2):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png130, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            ' I_f is printed through OKRUGLENIE. In the Bf = 40, Tf = 2 example that is about
            ' 26.67 cm⁴.
            T_TEXT(" = " & OKRUGLENIE(I_f) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' This reads the same checkbox R_005 used to choose I1f, and R_005 has just run, so
            ' the wording matches the value printed below.
            If Form5.CHK_Privarka.Checked Then
                T_TEXT("Т.к. рельс приварен к верхнему поясу балки, что обеспечивает их совместную работу, то условный момент инерции пояса и рельса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1f", 10, FontStyle.Italic, -4)
                T_TEXT(" вычисляется как для общего сечения, суммарно состоящего из пояса и рельса.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                T_TEXT("Основные размеры сечения, состоящего из верхнего пояса и рельса, приведены на рис. 1.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                T_TEXTCOLOR("________________________________________________________", Color.DarkGray, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()

                ' The figure appears only in the welded branch, framed by the two grey separators.
                TXTImagePaste(My.Resources.Resource1._005_2, HorizontalAlignment.Center)
                TXTCRLF()

                T_TEXT("Рис. 1 - Основные размеры сечения, состоящего из верхнего пояса и рельса", FontStyle.Italic, HorizontalAlignment.Center, 9, False, 0, 0)
                TXTCRLF()

                T_TEXTCOLOR("________________________________________________________", Color.DarkGray, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()

                T_TEXT("Расстояние от верхней грани верхнего пояса до общего центра тяжести сечения, состоящего из верхнего пояса и рельса, вычисляется по формуле (2.1).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                TXTImagePaste(My.Resources.Resource1.png131, HorizontalAlignment.Center)
                TXTCRLF()

                T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("y", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                ' Yc can print negative when the centroid lies inside the flange. In the Ap = 100,
                ' Ycp = 8, Tf = 2, Bf = 40 example it is 4 cm.
                T_TEXT(" = " & OKRUGLENIE(Yc) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()

                T_TEXT("Момент инерции общего сечения, суммарно состоящего из пояса и рельса, вычисляется по формуле (2.2):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                TXTImagePaste(My.Resources.Resource1.png132, HorizontalAlignment.Center)
                TXTCRLF()

                T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1f", 10, FontStyle.Italic, -4)
                ' The printed I1f includes both parallel-axis terms built from Yc.
                T_TEXT(" = " & OKRUGLENIE(I1f) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("4", 10, FontStyle.Italic, 6)
                TXTCRLF()

            Else
                T_TEXT("Т.к. рельс НЕ приварен к верхнему поясу балки, что НЕ обеспечивает их совместную работу, то условный момент инерции пояса и рельса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1f", 10, FontStyle.Italic, -4)
                T_TEXT(" вычисляется как алгебраическая сумма моментов инерции пояса и рельса, т.е.:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1f", 10, FontStyle.Italic, -4)
                T_TEXT(" = I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("xp", 10, FontStyle.Italic, -4)
                T_TEXT(" + I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                ' Each addend and the total are rounded separately, so the printed terms may not
                ' add up exactly to the printed total in the last digit.
                T_TEXT(" = " & OKRUGLENIE(Ixp) & " + " & OKRUGLENIE(I_f) & " = " & OKRUGLENIE(I1f) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("4", 10, FontStyle.Italic, 6)
                TXTCRLF()

            End If

            T_TEXT("Условная длина распределения сосредоточенной нагрузки от колеса крана определяется по формуле (3):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png133, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("L", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            ' Lef is in cm, about 38.5 in the running example.
            T_TEXT(" = " & OKRUGLENIE(Lef) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Расчётная горизонтальная нагрузка, направленная поперек кранового пути, вызываемая перекосами мостовых кранов и непараллельностъю крановых путей ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("t", 10, FontStyle.Italic, -4)
            T_TEXT(", равна ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("0,2F", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("n", 10, FontStyle.Italic, -4)
            T_TEXT(", исходя из указаний п. 9.5 [2].", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("t", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,2F", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("n", 10, FontStyle.Italic, -4)
            ' Fn is joined unrounded while Qt goes through OKRUGLENIE. With Fn = 30 the line
            ' reaches Qt = 6 т.
            T_TEXT(" = 0,2∙" & Fn & " = " & OKRUGLENIE(Qt) & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("Местный крутящий момент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("t", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляется по формуле (4):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png134, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("t", 10, FontStyle.Italic, -4)
            ' Mt prints in т·м after R_005's division by 100, about 2.10 in the running example.
            T_TEXT(" = " & OKRUGLENIE(Mt) & " т∙м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Суммарный момент инерции при кручении верхнего пояса и рельса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' The second T_SUB passes offset -8 for the "0" that follows the "t" at -4.
            T_SUB("t", 12, FontStyle.Italic, -4)
            T_SUB("0", 10, FontStyle.Italic, -8)
            T_TEXT(" вычисляется по формуле (5):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png135, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("t", 12, FontStyle.Italic, -4)
            T_SUB("0", 10, FontStyle.Italic, -8)
            ' This recomputes the same It as the σ_fy denominator in R_005; keep the two
            ' expressions identical.
            T_TEXT(" = " & OKRUGLENIE(Itp + Bf * Tf ^ 3 / 3) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Найдем каждое из напряжений, действующих в стенке балки, по нижеприведенным формулам.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' Seven pictures come before the seven component values printed after them.
            TXTImagePaste(My.Resources.Resource1.png136, HorizontalAlignment.Center)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png137, HorizontalAlignment.Center)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png138, HorizontalAlignment.Center)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png139, HorizontalAlignment.Center)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png140, HorizontalAlignment.Center)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png141, HorizontalAlignment.Center)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png142, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя значения, будем иметь:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' The values print in the order R_005 computes them, each with "т/см" followed by a
            ' T_UP exponent 2.
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_x) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("loc,y", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_locy) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("loc,x", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_locx) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f,y", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_fy) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("xy", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_xy) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("loc,xy", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_locxy) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f,xy", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_fxy) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            ' The four checks below run in this order: σ_x0 and σ_y0 against Ry, τ_0 against Rs,
            ' and σ_0 against Ry/β.
            T_TEXT("Последовательно проверим условия (13), (14), (15), (16) прочности стенки подкрановой балки и на основании результатов этих проверок сделаем вывод о прочности расчетного сечения.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png143, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x0", 12, FontStyle.Italic, -4)
            ' The addends are shown rounded, but σ_x0 was summed from unrounded values, so the
            ' printed sum can differ in the last digit.
            T_TEXT(" = " & OKRUGLENIE(σ_x) & " + " & OKRUGLENIE(σ_locx) & " = " & OKRUGLENIE(σ_x0) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Ry) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' The sign is chosen from the ratio, not from the rounded numbers. Two printed values
            ' can look equal yet show ">", and a ratio of exactly 100 % prints ">".
            T_TEXT(IIf(Δσ_x < 100, OKRUGLENIE(σ_x0) & " < " & OKRUGLENIE(Ry), OKRUGLENIE(σ_x0) & " > " & OKRUGLENIE(Ry)), FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
            TXTCRLF()

            ' This uses the same Δσ_x test as the form's bar, so the report and the form agree.
            ' The percentage line appears only when the check passes.
            If Δσ_x < 100 Then
                T_TEXTCOLOR("Условие (13) выполнено", Color.DarkGreen, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

                T_TEXT("Процент использования сечения " & Math.Round(Δσ_x, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()

            Else
                ' A failed check prints no percentage.
                T_TEXTCOLOR("Условие (13) не выполнено", Color.Red, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png144, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y0", 12, FontStyle.Italic, -4)
            ' σ_y0 = σ_locy + σ_fy, about 1.414 + 1.239 ≈ 2.653 in the running example.
            T_TEXT(" = " & OKRUGLENIE(σ_locy) & " + " & OKRUGLENIE(σ_fy) & " = " & OKRUGLENIE(σ_y0) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Ry) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' As for (13), the sign follows Δσ_y, not the rounded numbers.
            T_TEXT(IIf(Δσ_y < 100, OKRUGLENIE(σ_y0) & " < " & OKRUGLENIE(Ry), OKRUGLENIE(σ_y0) & " > " & OKRUGLENIE(Ry)), FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
            TXTCRLF()

            If Δσ_y < 100 Then
                T_TEXTCOLOR("Условие (14) выполнено", Color.DarkGreen, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

                T_TEXT("Процент использования сечения " & Math.Round(Δσ_y, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()

            Else
                T_TEXTCOLOR("Условие (14) не выполнено", Color.Red, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png145, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("0", 12, FontStyle.Italic, -4)
            ' The three shear parts, 0.55 + 0.424 + 0.31 ≈ 1.284 in the running example.
            T_TEXT(" = " & OKRUGLENIE(τ_xy) & " + " & OKRUGLENIE(τ_locxy) & " + " & OKRUGLENIE(τ_fxy) & " = " & OKRUGLENIE(τ_0) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("s", 12, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Rs) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' τ_0 is compared with the Rs printed just above.
            T_TEXT(IIf(Δτ_xy < 100, OKRUGLENIE(τ_0) & " < " & OKRUGLENIE(Rs), OKRUGLENIE(τ_0) & " > " & OKRUGLENIE(Rs)), FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
            TXTCRLF()

            If Δτ_xy < 100 Then
                T_TEXTCOLOR("Условие (15) выполнено", Color.DarkGreen, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

                T_TEXT("Процент использования сечения " & Math.Round(Δτ_xy, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()

            Else
                T_TEXTCOLOR("Условие (15) не выполнено", Color.Red, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png146, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("0", 12, FontStyle.Italic, -4)
            ' σ_0 is about 2.785 in the running example.
            T_TEXT(" = " & OKRUGLENIE(σ_0) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 12, FontStyle.Italic, -4)
            ' Ry/β is the limit equivalent to the Δσ_0 < 100 test.
            T_TEXT(" / β = " & OKRUGLENIE(Ry) & " / " & OKRUGLENIE(β) & " = " & OKRUGLENIE(Ry / β) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            ' With Ry ≈ 3.517 and β = 0.87, Ry/β ≈ 4.043, and 2.785 < 4.043 agrees with Δσ_0 ≈
            ' 68.9.
            T_TEXT(IIf(Δσ_0 < 100, OKRUGLENIE(σ_0) & " < " & OKRUGLENIE(Ry / β), OKRUGLENIE(σ_0) & " > " & OKRUGLENIE(Ry / β)), FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
            TXTCRLF()

            If Δσ_0 < 100 Then
                T_TEXTCOLOR("Условие (16) выполнено", Color.DarkGreen, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

                T_TEXT("Процент использования сечения " & Math.Round(Δσ_0, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()

            Else
                T_TEXTCOLOR("Условие (16) не выполнено", Color.Red, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            ' These are the same four tests as Label56 in R_005, in a different order. And
            ' evaluates all of them.
            If Δσ_x < 100 And Δσ_y < 100 And Δτ_xy < 100 And Δσ_0 < 100 Then
                T_TEXTCOLOR("Все проверки прочности удовлетворены.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()

                T_TEXTCOLOR("Прочность сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()

                ' The overall figure combines all four ratios through nested My_Max calls. It is
                ' printed only when all checks pass.
                T_TEXTCOLOR("Процент использования сечения: " & Math.Round(My_Max(My_Max(My_Max(Δσ_x, Δσ_y), Δτ_xy), Δσ_0), 1) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()

            Else
                ' A failure prints no overall percentage.
                T_TEXTCOLOR("Прочность сечения не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()

            End If

            ' No line break follows this separator, so the footer is spliced directly after it.
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            ' Cuts the text at the last "}", which must be the brace that closes the whole
            ' document. It then appends the footer resource and closes the document again.
            ' Anything after that final brace is dropped.
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_005_02 & "}"

            ' Puts the caret at the start of the report.
            .RtfRep.SelectionStart = 0
            ' The report stays locked until the next rebuild, which unlocks it first.
            .RtfRep.ReadOnly = True                                           'заблок RTB

        End With

    End Sub

End Module
