''' <summary>
''' Checks the local stability of a welded I-beam web. R_009 reads section sizes, forces and steel
''' properties from Form9. It derives areas, section moduli, web slenderness, shear and flange-edge
''' stresses and a utilization ratio, then shows the percentage on Form9. Zapolnenie_Otcheta_009
''' reruns R_009 and writes the same steps, with their intermediate numbers, into the rich-text box
''' on frmReport; every result passes between the two through the module-level fields. FNC_A
''' supplies the table coefficient α used in both, by interpolating in a fixed table on web
''' slenderness and τ/Rsw.
''' </summary>
Module Module009

    ''' <summary>
    ''' Geometry and loads as read from Form9, in the units the report prints: h, t_w, t_f, b_f1,
    ''' b_f2, c and R in cm, Ix in cm⁴, Mx in t·m and Qx in t. Being module-level, they keep the
    ''' last values R_009 read, and the report prints them from here.
    ''' </summary>
    Dim H, Tw, Tf, Bf1, Bf2, CC, RR, Ix, Mx, Qx As Single
    ''' <summary>
    ''' Material values and every derived quantity. Ryf, Ryw and E hold form values divided by 98.1,
    ''' which the report shows next to the МПа value as t/cm². The remaining fields are all filled
    ''' by R_009 and later read by Zapolnenie_Otcheta_009, so they must be set before the report is
    ''' built.
    ''' </summary>
    Dim Ryf, Ryw, Rsw, γc, E, H_ef, Hw, H1, Af1, Af2, Aw, r, λw, Wx1, Wx2, σ1, σ2, τ, σ, Δσ As Single


    ''' <summary>
    ''' Runs the whole check from the current Form9 inputs and leaves every intermediate value in
    ''' the module fields, which the report routine relies on. Order matters: sizes come first, then
    ''' areas and moduli, then stresses. σ needs α from FNC_A and, in the asymmetric case, H1.
    ''' </summary>
    Public Sub R_009()

        ' Inputs are read afresh on every call, so changing a form value and calling again
        ' recomputes everything; CSng makes all later arithmetic Single precision.
        With Form9
            H = CSng(.N_h.Value)
            Tw = CSng(.N_Tw.Value)
            Tf = CSng(.N_Tf.Value)
            Bf1 = CSng(.N_Bf1.Value)
            Bf2 = CSng(.N_Bf2.Value)
            CC = CSng(.N_C.Value)
            RR = CSng(.N_R.Value)
            Ix = CSng(.N_Ix.Value)
            Mx = CSng(.N_Mx.Value)
            Qx = CSng(.N_Qx.Value)
            ' Strengths are entered in МПа and divided by 98.1 to give t/cm², the unit every
            ' stress below uses; for example 240 МПа becomes about 2.446 t/cm².
            Ryw = CSng(.N_Ryw.Value / 98.1)
            Ryf = CSng(.N_Ryf.Value / 98.1)
            ' Web shear strength is fixed at 0.58 of the web yield strength, the factor the report
            ' cites from table 2; with Ryw = 2.446 this gives Rsw ≈ 1.419 t/cm².
            Rsw = 0.58 * Ryw
            γc = CSng(.N_γc.Value)
            ' E is converted by the same 98.1 factor. The slenderness below uses only Ryw/E, so
            ' the factor cancels there, but the report prints the converted value.
            E = CSng(.N_E.Value / 98.1)

            ' H_ef removes both flange thicknesses and twice RR, while Hw removes only the
            ' flanges. For h = 60, t_f = 1.2 and R = 0.8 this gives Hw = 57.6 cm and H_ef = 56.0
            ' cm. Slenderness and the symmetric formula use H_ef; web area and the asymmetric
            ' formula use Hw.
            H_ef = H - 2 * Tf - 2 * RR
            Hw = H - 2 * Tf
            ' Both flanges share the thickness Tf and differ only in width, so asymmetry enters
            ' only through Af1 versus Af2. Aw = Hw × Tw, e.g. 57.6 × 0.8 = 46.08 cm².
            Af1 = Bf1 * Tf
            Af2 = Bf2 * Tf
            Aw = Hw * Tw

            ' r is Ryf/Ryw passed through My_Max with 1, and the report's r < 1 note states r is
            ' then taken as 1. r enters only the symmetric formula.
            r = My_Max(Ryf / Ryw, 1)


            ' CC is the distance used for the lower flange edge, so the upper edge is H − CC away.
            ' Wx1 serves the upper (compressed) flange and Wx2 the lower (tensioned) one, as the
            ' report labels them.
            Wx1 = Ix / (H - CC)
            ' The lines after this set λw = H_ef/Tw·√(Ryw/E), the web slenderness, and τ = Qx/Aw,
            ' the average web shear. σ1 and σ2 are the edge stresses Mx·100/W, where ×100 turns
            ' t·m into t·cm so the result is in t/cm². Each edge stress passes through My_Min with
            ' Ryf; the report says σ = Ryf only when the raw value exceeds Ryf.
            Wx2 = Ix / CC

            λw = H_ef / Tw * Math.Sqrt(Ryw / E)

            τ = Qx / Aw

            σ1 = My_Min(Mx * 100 / Wx1, Ryf)
            σ2 = My_Min(Mx * 100 / Wx2, Ryf)

            ' H1 is the height of the compressed web zone. Half the web (Aw/2/Tw equals Hw/2) is
            ' shifted by the flange imbalance Af2·σ2 − Af1·σ1, divided by 2·Tw·√(Ryw² − 3τ²), and
            ' passed through My_Max with 0. With equal flange terms H1 = Hw/2, e.g. 28.8 cm for Hw
            ' = 57.6; Math.Sqrt yields NaN when 3τ² exceeds Ryw².
            H1 = My_Max(Aw / 2 / Tw + (Af2 * σ2 - Af1 * σ1) / (2 * Tw * Math.Sqrt(Math.Pow(Ryw, 2) - 3 * Math.Pow(τ, 2))), 0)

            ' The section type is recognised by the first 18 characters of Form9.Label10.Text. The
            ' report repeats this test, so both stay in step only while the label text and this
            ' literal match exactly, case and spacing included.
            Dim XI_X As String = Left(.Label10.Text, 18)
            ' σ is the dimensionless left side of condition (2), compared with 1. For the
            ' asymmetric case, Mx·100 is divided by γc times the flange terms σ1·Af1·H1 and
            ' σ2·Af2·(Hw − H1), the term 4·H1²·Ryw·α·Tw and a web term using √(Ryw² − 3τ²).
            ' Otherwise the divisor is Ryw·γc·H_ef²·Tw·(r·Af1/Aw + α). With H_ef = 57.6, Tw = 0.8,
            ' Ryw = 2.4, γc = 1, r = 1, Af1 = 24, Aw = 46.08 and α = 0.2, that is about 4591.5, so
            ' Mx = 30 t·m gives σ ≈ 0.653.
            If XI_X = "Сварной двутавр НЕ" Then
                σ = Mx * 100 / (γc * (σ1 * Af1 * H1 + σ2 * Af2 * (Hw - H1) + 4 * H1 ^ 2 * Ryw * FNC_A(λw, τ / Rsw) * Tw + Hw * Tw / 2 * (Hw - 2 * H1) * Math.Sqrt(Ryw ^ 2 - 3 * τ ^ 2)))
            Else
                σ = Mx * 100 / (Ryw * γc * H_ef ^ 2 * Tw * (r * Af1 / Aw + FNC_A(λw, τ / Rsw)))
            End If


            Δσ = σ * 100

            ' Δσ is σ as a percentage, so 0.653 gives 65.3, and anything under 100 shows as
            ' passing. Colour, bar range and message all use this same < 100 test.
            .Label65.ForeColor = IIf(Δσ < 100, Color.DarkGreen, Color.Red)

            ' Maximum is set before Value so the bar can show results above 100. For Δσ = 125.6
            ' both Maximum and Value become 126, while a passing result keeps the scale at 100.
            .ProgressBar1.Maximum = IIf(Δσ < 100, 100, Δσ)
            .ProgressBar1.Value = CInt(Δσ)
            ' The label rounds to one decimal while the bar takes an integer, so 73.46 shows as
            ' 73.5 % with the bar at 73.
            .Label65.Text = Math.Round(Δσ, 1) & " %"

            ' The message uses the same < 100 threshold as the colour, so text and colour never
            ' disagree.
            If Δσ < 100 Then
                .Label66.Text = "Сечение стенки удовлетворяет условию устойчивости"
            Else
                .Label66.Text = "Сечение стенки НЕ удовлетворяет условию устойчивости"
            End If

            .Label66.ForeColor = IIf(Δσ < 100, Color.DarkGreen, Color.Red)

        End With
    End Sub
    '==========================================================================================
    Public Sub Zapolnenie_Otcheta_009()


        ' Reruns R_009 first, so every field printed below reflects the current Form9 inputs. The
        ' report then follows the calculation in order. The raw edge stresses, Ryf/Ryw, τ/Rsw and
        ' α are recomputed inline from the fields rather than stored.
        R_009()

        With frmReport
            ' The box is writable only while content is written and is locked again at the end;
            ' old content is cleared before the header resource is loaded.
            .RtfRep.ReadOnly = False
            .RtfRep.Clear()
            ' The closing brace after the header resource gives the assignment a complete RTF
            ' group. At the end this last brace is cut off again so the second resource can be
            ' spliced in.
            .RtfRep.Rtf = My.Resources.Resource1.txt_009_01 & "}"

            TXTCRLF()
            ' The same Form9.Label10.Text that selects the formula is printed as the section name.
            T_TEXT("Расчетное сечение: " & Form9.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' Fixed note: the check does not cover stiffener spacing or stiffener thickness and
            ' width, which the report assumes are satisfied.
            T_TEXT("Данный расчет не учитывает условия расстановки ребер жесткости, требуемые параметры по толщинам и ширинам ребер жесткости. Предполагается, что ребра расставлены с соблюдением указанных требований.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' Input echoes use plain ToString, so they show full Single digits and the current
            ' culture's decimal separator, while computed values go through OKRUGLENIE.
            T_TEXT(" = " & H.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Σt", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Tf.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT(" = " & Bf1.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            T_TEXT(" = " & Bf2.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & CC.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & RR.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            ' The unit text is followed by T_UP with "4" for the cm⁴ exponent; the same pattern
            ' gives cm² and cm³ later.
            T_TEXT(" = " & Ix.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            ' Mx and Qx are printed in their input units, t·m and t; the ×100 conversion appears
            ' only in the stress lines.
            T_TEXT(" = " & Mx.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qx.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yf", 10, FontStyle.Italic, -4)
            ' Each strength is printed twice, as the raw form value in МПа and as the field
            ' divided by 98.1 after OKRUGLENIE, so a reader can check the conversion.
            T_TEXT(" = " & Form9.N_Ryf.Value.ToString & " МПа = " & OKRUGLENIE(Ryf).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Form9.N_Ryw.Value.ToString & " МПа = " & OKRUGLENIE(Ryw).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("E", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & Form9.N_E.Value.ToString & " МПа = " & OKRUGLENIE(E).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("sw", 10, FontStyle.Italic, -4)
            T_TEXT(" согласно табл. 2 [1]: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("sw", 10, FontStyle.Italic, -4)
            ' This literal 0,58 must be kept equal to the 0.58 factor in R_009, since the text is
            ' not taken from the code.
            T_TEXT(" = 0,58", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58·" & OKRUGLENIE(Ryw) & " = " & OKRUGLENIE(Rsw) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γc.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)


            '==================================================================
            TXTCRLF()
            T_TEXT("Расчет", FontStyle.Underline Or FontStyle.Bold, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Полная высота стенки ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = h - 2t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            ' The raw H and Tf are printed before the stored Hw, so the equation shown is the one
            ' R_009 evaluated.
            T_TEXT(" = " & H & " - 2∙" & Tf & " = " & OKRUGLENIE(Hw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
            T_TEXT("Согласно п. 7.3.1 [1] рабочая высота стенки ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            T_TEXT(" = h - 2t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" - 2R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' H_ef is shown the same way, with RR as the second subtracted term, matching R_009.
            T_TEXT(" = " & H & " - 2∙" & Tf & " - 2∙" & RR & " = " & OKRUGLENIE(H_ef), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
            ' The upper (compressed) and lower (tensioned) labels correspond to Wx1 = Ix/(h − c)
            ' and Wx2 = Ix/c in R_009.
            T_TEXT("Моменты сопротивления сечения, вычисленные соответственно для верхней (сжатой) и нижней (растянутой) крайних точек поясов: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT(" = I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT("/ (h - c) = ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(OKRUGLENIE(Wx1), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            T_TEXT(" = I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT("/ c = ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(OKRUGLENIE(Wx2), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()
            T_TEXT("Площадь верхнего пояса: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT(" = b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT("∙t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            ' Both flange areas reuse the single Tf, as in R_009.
            T_TEXT(" = " & OKRUGLENIE(Bf1) & "∙" & OKRUGLENIE(Tf) & " = " & OKRUGLENIE(Af1) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXT("Площадь нижнего пояса: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            T_TEXT(" = b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            T_TEXT("∙t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Bf2) & "∙" & OKRUGLENIE(Tf) & " = " & OKRUGLENIE(Af2) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXT("Площадь стенки: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT("∙t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Hw) & "∙" & OKRUGLENIE(Tw) & " = " & OKRUGLENIE(Aw) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()
            T_TEXT("Коэффициент: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("r = R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yf", 10, FontStyle.Italic, -4)
            T_TEXT("/R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            ' r is printed as the raw ratio. When it is below 1, the block that follows adds a
            ' line taking r = 1, the value the symmetric formula used.
            T_TEXT(" = " & OKRUGLENIE(Ryf) & "/" & OKRUGLENIE(Ryw) & " = " & OKRUGLENIE(Ryf / Ryw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
            If Ryf / Ryw < 1 Then
                T_TEXT("Т.к. ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("r < 1", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("r = 1", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If


            T_TEXT("Условная гибкость стенки (п. 8.5.1 [1]) определяется по формуле (1), где в качестве", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT(" Ry", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" принимается расчетное сопротивление стенки", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT(" Ryw:", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
            ' Formula (1) for slenderness is an embedded image resource; only the number λw
            ' printed after it comes from the fields.
            TXTImagePaste(My.Resources.Resource1.png214, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic Or FontStyle.Bold, -4)
            T_TEXT(" = " & OKRUGLENIE(λw), FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 12, False, 0, 0)


            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()
            T_TEXT("Касательное напряжение в стенке ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ = Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT("/A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            ' τ is the average shear over the web area Aw and later becomes the numerator of
            ' τ/Rsw.
            T_TEXT(" = " & OKRUGLENIE(Qx) & "/" & OKRUGLENIE(Aw) & " = " & OKRUGLENIE(τ) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            T_TEXT("Нормальное напряжение на границе сжатого (верхнего) пояса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(" = M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT("/W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            ' The raw Mx·100/Wx1 is recomputed here because σ1 may already hold the clamped value.
            T_TEXT(" = " & OKRUGLENIE(Mx) & "∙100/" & OKRUGLENIE(Wx1) & " = " & OKRUGLENIE(Mx * 100 / Wx1) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            ' The clamp note appears only when the raw value exceeds Ryf; it then prints σ1, which
            ' R_009 already limited.
            If Mx * 100 / Wx1 > Ryf Then
                T_TEXT("Т.к. ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1", 10, FontStyle.Italic, -4)
                T_TEXT(" > R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Italic, -4)
                T_TEXT(", то принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1", 10, FontStyle.Italic, -4)
                T_TEXT(" = R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ1) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
            End If

            T_TEXT("Нормальное напряжение на границе растянутого (нижнего) пояса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("2", 10, FontStyle.Italic, -4)
            T_TEXT(" = M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT("/W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            ' The lower flange follows the same scheme with Wx2 and σ2.
            T_TEXT(" = " & OKRUGLENIE(Mx) & "∙100/" & OKRUGLENIE(Wx2) & " = " & OKRUGLENIE(Mx * 100 / Wx2) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()
            If Mx * 100 / Wx2 > Ryf Then
                T_TEXT("Т.к. ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("2", 10, FontStyle.Italic, -4)
                T_TEXT(" > R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Italic, -4)
                T_TEXT(", то принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("2", 10, FontStyle.Italic, -4)
                T_TEXT(" = R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ2) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
            End If


            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()
            T_TEXT("Отношение", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT(" τ/R ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("sw", 10, FontStyle.Italic, -4)
            ' τ/Rsw is recomputed from the fields and is the second argument passed to FNC_A.
            T_TEXT(" = " & OKRUGLENIE(τ) & "/" & OKRUGLENIE(Rsw) & " = " & OKRUGLENIE(τ / Rsw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
            T_TEXT("Вспомогательный коэффициент", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT(" α ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("определяется при помощи двойной линейной интерполяции по табл. 18 [1] как функция от ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT(" τ/R ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("sw", 10, FontStyle.Italic, -4)
            T_TEXT(" и ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)

            TXTCRLF()
            T_TEXT("Находим ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            ' FNC_A is called again with the same λw and τ/Rsw that R_009 used, so the printed α
            ' equals the one inside σ.
            T_TEXT("α = " & OKRUGLENIE(FNC_A(λw, τ / Rsw)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()

            ' This is the same 18-character prefix test as in R_009. It chooses which formula
            ' images and explanation appear, and only the asymmetric branch prints H1.
            If Left(Form9.Label10.Text, 18) = "Сварной двутавр НЕ" Then
                T_TEXT("Т.к. рассчитываемое сечение является несимметричным двутавром, то условие устойчивости стенки запишется в виде выражения (2):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                ' Formulas (2) and (3) for the asymmetric case are image resources; the symmetric
                ' branch shows a different image for (2).
                TXTImagePaste(My.Resources.Resource1.png261, HorizontalAlignment.Center)
                TXTCRLF()
                T_TEXT("В приведенном условии высота сжатой зоны стенки вычисляется по формуле (3):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png262, HorizontalAlignment.Center)
                TXTCRLF()
                T_TEXT("Подставляя значения, получим ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(H1) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("Тогда левая часть неравенства (2) будет равна ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(OKRUGLENIE(σ), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()


            Else

                T_TEXT("Т.к. рассчитываемое сечение НЕявляется несимметричным двутавром, то условие устойчивости стенки запишется в виде выражения (2):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png263, HorizontalAlignment.Center)
                TXTCRLF()
                T_TEXT("Левая часть неравенства (2) будет равна ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(OKRUGLENIE(σ), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Выполним проверку условия (2) - основного условия устойчивости стенки:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' When σ is at most 1, the condition is printed as met along with the utilization
            ' percentage; otherwise it prints σ > 1 and no percentage.
            If σ <= 1 Then
                T_TEXT(OKRUGLENIE(σ) & " < " & 1, FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXTCOLOR("Условие (2) выполнено", Color.DarkGreen, FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0)

                TXTCRLF()
                T_TEXT("Процент использования сечения " & Math.Round(Δσ, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()

            Else
                T_TEXT(OKRUGLENIE(σ) & " > " & 1, FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXTCOLOR("Условие (2) НЕ выполнено", Color.Red, FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()
            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()
            ' The final verdict repeats the Δσ < 100 test that R_009 used for the form labels.
            If Δσ < 100 Then
                T_TEXTCOLOR("Проверка устойчивости сечения стенки удовлетворена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()
                T_TEXTCOLOR("Процент использования сечения: " & Math.Round(Δσ, 1) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Устойчивость сечения стенки не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            ' After this last line break, the text up to the final closing brace is kept, the
            ' second resource is appended, and the brace is restored, keeping the document one
            ' closed RTF group.
            TXTCRLF()

            '==================================================================

            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_009_02 & "}"

            ' The caret returns to the start so the report opens at its top, and the box is locked
            ' against editing.
            .RtfRep.SelectionStart = 0
            .RtfRep.ReadOnly = True
        End With

    End Sub
    '==========================================================================================
    Public Function FNC_A(ByVal AA As Decimal, ByVal TT As Decimal) As Single
        ' Returns α from a fixed table whose columns are slenderness nodes 2.2 to 5.5 (AA) and
        ' whose rows are τ/Rsw nodes 0 and 0.5 to 0.9 (TT). It interpolates linearly along AA
        ' within the bracketing column pair, then along TT between the bracketing rows, as the
        ' report's double-interpolation text describes. Inputs outside the grid are held at the
        ' edge nodes, never extrapolated. Example: AA = 2.35, TT = 0.55 gives 0.2025 at TT = 0.5
        ' and 0.1855 at TT = 0.6, so α = 0.194.
        Dim AARR(7) As Single                   'от 0 до 7
        Dim TTRR(5) As Single                   'от 0 до 5

        Dim II As Single

        ' These are the column nodes. The branches below repeat them as literals, so changing a
        ' node means changing both places.
        AARR(0) = 2.2
        AARR(1) = 2.5
        AARR(2) = 3
        AARR(3) = 3.5
        AARR(4) = 4
        AARR(5) = 4.5
        AARR(6) = 5
        AARR(7) = 5.5

        ' These are the row nodes. No node lies between 0 and 0.5, so TT in that gap interpolates
        ' directly between the first two rows; at AA ≤ 2.2, TT = 0.25 gives (0.24 + 0.203)/2 ≈
        ' 0.2215.
        TTRR(0) = 0
        TTRR(1) = 0.5
        TTRR(2) = 0.6
        TTRR(3) = 0.7
        TTRR(4) = 0.8
        TTRR(5) = 0.9

        ' AR0 to AR5 are the rows for TT = 0, 0.5, 0.6, 0.7, 0.8 and 0.9, and entry j of each is
        ' for AARR(j). Every row falls as AA grows and every column falls as TT grows, so an
        ' interpolated α always lies between its cell's corner values.
        Dim AR0(7), AR1(7), AR2(7), AR3(7), AR4(7), AR5(7) As Single
        Dim ARR(5)() As Single

        AR0(0) = 0.24
        AR0(1) = 0.239
        AR0(2) = 0.235
        AR0(3) = 0.226
        AR0(4) = 0.213
        AR0(5) = 0.195
        AR0(6) = 0.173
        AR0(7) = 0.153

        AR1(0) = 0.203
        AR1(1) = 0.202
        AR1(2) = 0.197
        AR1(3) = 0.189
        AR1(4) = 0.176
        AR1(5) = 0.158
        AR1(6) = 0.136
        AR1(7) = 0.116

        AR2(0) = 0.186
        AR2(1) = 0.185
        AR2(2) = 0.181
        AR2(3) = 0.172
        AR2(4) = 0.159
        AR2(5) = 0.141
        AR2(6) = 0.119
        AR2(7) = 0.099

        AR3(0) = 0.167
        AR3(1) = 0.166
        AR3(2) = 0.162
        AR3(3) = 0.152
        AR3(4) = 0.14
        AR3(5) = 0.122
        AR3(6) = 0.1
        AR3(7) = 0.08

        AR4(0) = 0.144
        AR4(1) = 0.143
        AR4(2) = 0.139
        AR4(3) = 0.13
        AR4(4) = 0.117
        AR4(5) = 0.099
        AR4(6) = 0.077
        AR4(7) = 0.057

        AR5(0) = 0.119
        AR5(1) = 0.118
        AR5(2) = 0.114
        AR5(3) = 0.105
        AR5(4) = 0.092
        AR5(5) = 0.074
        AR5(6) = 0.052
        AR5(7) = 0.032

        ' ARR gathers the rows in node order, so ARR(i)(j) is the value at TTRR(i) and AARR(j),
        ' which lets the loops step rows by index.
        ARR(0) = AR0
        ARR(1) = AR1
        ARR(2) = AR2
        ARR(3) = AR3
        ARR(4) = AR4
        ARR(5) = AR5


        ' Nine branches cover AA. At or below 2.2 and at or above 5.5 only the first or last
        ' column is read, and the seven between each use one column pair (0.3 wide for the first,
        ' 0.5 wide for the rest). In every branch, TT ≤ 0 reads row AR0, TT ≥ 0.9 reads row AR5,
        ' and anything else goes through the loop.
        If AA <= 2.2 Then                               'ВЕТВЬ  1
            If TT <= 0 Then
                FNC_A = AR0(0)
            ElseIf TT >= 0.9 Then
                FNC_A = AR5(0)
            Else
                ' The loop stops at the first row node above TT. TT > 0 here, so II = 0 never
                ' matches and II − 1 is at least 0, while TT < 0.9 guarantees a match by II = 5.
                ' II is a Single but holds whole numbers, so it indexes cleanly.
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        ' Only column 0 is read here, so this is a single interpolation along TT.
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), ARR(II - 1)(0), ARR(II)(0)))
                        Exit For
                    End If
                Next
            End If

        ElseIf AA >= 5.5 Then                           'ВЕТВЬ 6
            ' At AA ≥ 5.5 the same single-column scheme reads column 7.
            If TT <= 0 Then
                FNC_A = AR0(7)
            ElseIf TT >= 0.9 Then
                FNC_A = AR5(7)
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), ARR(II - 1)(7), ARR(II)(7)))
                        Exit For
                    End If
                Next
            End If

        ElseIf AA > 2.2 And AA <= 2.5 Then               'ВЕТВЬ link33
            ' Each bracketing row is first interpolated along AA between columns 0 and 1, then the
            ' two results along TT. With AA = 2.35 and TT = 0.55 the loop stops at II = 2, the
            ' rows give 0.2025 and 0.1855, and the result is 0.194.
            If TT <= 0 Then
                FNC_A = L_Interp(AA, 2.2, 2.5, AR0(0), AR0(1))
            ElseIf TT >= 0.9 Then
                FNC_A = L_Interp(AA, 2.2, 2.5, AR5(0), AR5(1))
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), L_Interp(AA, 2.2, 2.5, ARR(II - 1)(0), ARR(II - 1)(1)), L_Interp(AA, 2.2, 2.5, ARR(II)(0), ARR(II)(1))))
                        Exit For
                    End If
                Next
            End If

        ElseIf AA > 2.5 And AA <= 3 Then                    'ВЕТВЬ 1i2
            ' For AA in (2.5, 3] the same scheme uses columns 1 and 2. At AA = 3 it returns column
            ' 2's values, the same ones the next pair starts from, so α is continuous across the
            ' shared node.
            If TT <= 0 Then
                FNC_A = L_Interp(AA, 2.5, 3, AR0(1), AR0(2))
            ElseIf TT >= 0.9 Then
                FNC_A = L_Interp(AA, 2.5, 3, AR5(1), AR5(2))
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), L_Interp(AA, 2.5, 3, ARR(II - 1)(1), ARR(II - 1)(2)), L_Interp(AA, 2.5, 3, ARR(II)(1), ARR(II)(2))))
                        Exit For
                    End If
                Next
            End If

        ElseIf AA > 3 And AA <= 3.5 Then                'ВЕТВЬ link22
            ' Columns 2 and 3 cover AA in (3, 3.5].
            If TT <= 0 Then
                FNC_A = L_Interp(AA, 3, 3.5, AR0(2), AR0(3))
            ElseIf TT >= 0.9 Then
                FNC_A = L_Interp(AA, 3, 3.5, AR5(2), AR5(3))
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), L_Interp(AA, 3, 3.5, ARR(II - 1)(2), ARR(II - 1)(3)), L_Interp(AA, 3, 3.5, ARR(II)(2), ARR(II)(3))))
                        Exit For
                    End If
                Next
            End If

        ElseIf AA > 3.5 And AA <= 4 Then                'ВЕТВЬ 2i3
            ' Columns 3 and 4 cover AA in (3.5, 4].
            If TT <= 0 Then
                FNC_A = L_Interp(AA, 3.5, 4, AR0(3), AR0(4))
            ElseIf TT >= 0.9 Then
                FNC_A = L_Interp(AA, 3.5, 4, AR5(3), AR5(4))
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), L_Interp(AA, 3.5, 4, ARR(II - 1)(3), ARR(II - 1)(4)), L_Interp(AA, 3.5, 4, ARR(II)(3), ARR(II)(4))))
                        Exit For
                    End If
                Next
            End If

        ElseIf AA > 4 And AA <= 4.5 Then                'ВЕТВЬ 3i4
            ' Columns 4 and 5 cover AA in (4, 4.5].
            If TT <= 0 Then
                FNC_A = L_Interp(AA, 4, 4.5, AR0(4), AR0(5))
            ElseIf TT >= 0.9 Then
                FNC_A = L_Interp(AA, 4, 4.5, AR5(4), AR5(5))
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), L_Interp(AA, 4, 4.5, ARR(II - 1)(4), ARR(II - 1)(5)), L_Interp(AA, 4, 4.5, ARR(II)(4), ARR(II)(5))))
                        Exit For
                    End If
                Next
            End If

        ElseIf AA > 4.5 And AA <= 5 Then                'ВЕТВЬ 4i5
            ' Columns 5 and 6 cover AA in (4.5, 5].
            If TT <= 0 Then
                FNC_A = L_Interp(AA, 4.5, 5, AR0(5), AR0(6))
            ElseIf TT >= 0.9 Then
                FNC_A = L_Interp(AA, 4.5, 5, AR5(5), AR5(6))
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), L_Interp(AA, 4.5, 5, ARR(II - 1)(5), ARR(II - 1)(6)), L_Interp(AA, 4.5, 5, ARR(II)(5), ARR(II)(6))))
                        Exit For
                    End If
                Next
            End If

        Else                                            'ВЕТВЬ 5i6
            ' The final Else takes AA in (5, 5.5), the only range left after the branches above,
            ' and uses columns 6 and 7.
            If TT <= 0 Then
                FNC_A = L_Interp(AA, 5, 5.5, AR0(6), AR0(7))
            ElseIf TT >= 0.9 Then
                FNC_A = L_Interp(AA, 5, 5.5, AR5(6), AR5(7))
            Else
                For II = 0 To 5
                    If TT < TTRR(II) Then
                        FNC_A = CSng(L_Interp(TT, TTRR(II - 1), TTRR(II), L_Interp(AA, 5, 5.5, ARR(II - 1)(6), ARR(II - 1)(7)), L_Interp(AA, 5, 5.5, ARR(II)(6), ARR(II)(7))))
                        Exit For
                    End If
                Next
            End If

        End If

    End Function
    '==========================================================================================

End Module
