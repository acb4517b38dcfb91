''' <summary>
''' Checks the strength of a beam section under bending about two axes, shear along both axes and an
''' optional local concentrated load. It shows the outcome on Form4 and can also write a full RTF
''' report into frmReport. R_004 reads every input from Form4, derives design strengths, plasticity
''' coefficients and stresses, and sets four utilisation percentages plus an overall verdict.
''' Zapolnenie_Otcheta_004 calls R_004 first and then builds the report only from the module fields
''' R_004 left behind, so all state passes through those fields. An invalid section stops R_004
''' early with cx at or below zero, and the report sub checks for that.
''' </summary>
Module Module004

    ''' <summary>
    ''' Section inputs in the units the report prints: section moduli Wx and Wy in cm³, total web
    ''' area Sum_Aw and a single flange area Af in cm², and summed web thickness Sum_tw in cm. Af is
    ''' one flange only, and τ_y later doubles it for both flanges.
    ''' </summary>
    Private Wx, Wy, Sum_Aw, Af, Sum_tw As Single
    ''' <summary>
    ''' Bending moments M_x and M_y in t·m and shear forces Qx and Qy in t, as entered. Rynw and
    ''' Rynf are the entered web and flange strengths in MPa. Ryw, Ryf, Rsw and Rsf are the derived
    ''' design and shear strengths in t/cm².
    ''' </summary>
    Private M_x, M_y, Qx, Qy, Rynw, Rynf, Ryw, Ryf, Rsw, Rsf As Single
    ''' <summary>
    ''' γc, γm and γf are factors read from the form. F is the local load in t, and Lef and h_ef are
    ''' its lengths in cm. s and d are hole dimensions for web and flanges, used as s/(s − d). δ1
    ''' and δ2 multiply the y and x bending terms.
    ''' </summary>
    Private γc, γm, γf, F, Lef, h_ef, s_w, s_f, d_w, d_f, δ1, δ2 As Single
    ''' <summary>
    ''' Set to 1 when Form4.Label10 starts with the welded-section caption and to 2 otherwise. The
    ''' report calls type 1 a symmetric I-section and type 2 a box section, and the value selects
    ''' the cy formula.
    ''' </summary>
    Private Tip_Secheniya As Byte
    ''' <summary>
    ''' α_w and α_f scale the shear stresses for holes, where 1 means no holes. cx and cy are the
    ''' final plasticity coefficients after averaging and capping. β reduces cx under high web
    ''' shear. r is the design strength ratio Ryf/Ryw.
    ''' </summary>
    Private α_w, α_f, cx, cy, β, r As Single
    ''' <summary>
    ''' σ_Mx and σ_My are dimensionless bending ratios (moment over plastic capacity), which the
    ''' report prints as kσx and kσy. σ_loc, τ_x and τ_y are actual stresses in t/cm².
    ''' </summary>
    Private σ_Mx, σ_My, σ_loc, τ_x, τ_y As Single
    ''' <summary>
    ''' Utilisation percentages of the four checks. The form and the report both compare each one
    ''' with 100, and a value below 100 passes.
    ''' </summary>
    Private Δσ, Δτ_x, Δτ_y, Δσ_loc As Single
    ''' <summary>
    ''' Intermediate coefficient stages, kept only so the report can print each step. Temp1 is the
    ''' raw formula value, Temp2 is the value after averaging for pure bending, and Temp3 is the
    ''' value after the 1.15·γf cap.
    ''' </summary>
    Private cx_Temp1, cx_Temp2, cx_Temp3, cy_Temp1, cy_Temp2, cy_Temp3 As Single
    ''' <summary>
    ''' Base font size for formula text in the report. Subscripts and exponents use fixed smaller
    ''' sizes, and the γ symbol is drawn at Num_FS + 1.
    ''' </summary>
    Private Const Num_FS As Integer = 12
    ''' <summary>
    ''' Dividing a strength in MPa by this gives t/cm², the unit every stress in this module uses.
    ''' For example, 245 MPa / 98.1 ≈ 2.497 t/cm².
    ''' </summary>
    Private Const s_kg_2_t As Single = 98.1

    ''' <summary>
    ''' Reads all inputs from Form4, computes the four checks and updates Form4's result labels and
    ''' progress bars. If the cx formula yields zero or less, it shows an error and returns before
    ''' touching any label or bar. Fields computed after that point then keep the values of the
    ''' previous run.
    ''' </summary>
    Public Sub R_004()
        With Form4

            ' Each control value is converted to Single, so all arithmetic below is single
            ' precision.
            Wx = Convert.ToSingle(.NDN_Wx.Value)
            Wy = Convert.ToSingle(.NDN_Wy.Value)
            Sum_Aw = Convert.ToSingle(.NDN_Aw.Value)
            Af = Convert.ToSingle(.NDN_Af.Value)
            ' Sum_tw appears only in the denominator of σ_loc.
            Sum_tw = Convert.ToSingle(.NDN_tw.Value)
            ' M_x and M_y feed the bending ratios. Whether each is zero also chooses the divisor
            ' of the matching shear percentage.
            M_x = Convert.ToSingle(.NDN_Mx.Value)
            M_y = Convert.ToSingle(.NDN_My.Value)
            ' Qx and Qy load the shear stresses. Whether each is exactly zero also decides whether
            ' cx or cy is averaged with 1.
            Qx = Convert.ToSingle(.NDN_Qx.Value)
            Qy = Convert.ToSingle(.NDN_Qy.Value)
            ' Web and flange strengths are read separately because they may differ. Their ratio r
            ' governs cx, cy and β.
            Rynw = Convert.ToSingle(.NDN_Ryw.Value)
            Rynf = Convert.ToSingle(.NDN_Ryf.Value)
            γc = Convert.ToSingle(.NDN_Gc.Value)
            γm = Convert.ToSingle(.NDN_Gm.Value)
            γf = Convert.ToSingle(.NDN_Gf.Value)
            ' Design strength equals normative strength divided by γm, then converted from MPa to
            ' t/cm². For 245 MPa and γm = 1.025: 245 / 1.025 ≈ 239.0 MPa, and 239.0 / 98.1 ≈ 2.437
            ' t/cm².
            Ryw = Rynw / γm / s_kg_2_t
            Ryf = Rynf / γm / s_kg_2_t
            ' Shear strength is taken as 0.58 of the design strength, the same factor the report
            ' prints. For example, 0.58 · 2.437 ≈ 1.413 t/cm².
            Rsw = 0.58 * Ryw
            Rsf = 0.58 * Ryf

            ' F, Lef and h_ef only matter when CheckBox1 is ticked. Otherwise σ_loc is forced to
            ' zero further down, even if these fields are filled in.
            F = Convert.ToSingle(.NDN_F.Value)
            Lef = Convert.ToSingle(.NDN_Lef.Value)
            h_ef = Convert.ToSingle(.NDN_h.Value)

            ' Hole data feed α = s/(s − d) only when the matching box is ticked: CheckBox2 for the
            ' web, CheckBox3 for the flanges. Otherwise α is 1. For s = 10 and d = 2, α = 10/8 =
            ' 1.25, so shear stress rises 25 %. IIf evaluates both branches, so the division is
            ' carried out even when the box is clear, and its result is then discarded. A ticked
            ' box with d = 0 also gives exactly 1, and the report treats that as no holes.
            s_w = Convert.ToSingle(.NDN_sw.Value)
            s_f = Convert.ToSingle(.NDN_sf.Value)
            d_w = Convert.ToSingle(.NDN_dw.Value)
            d_f = Convert.ToSingle(.NDN_df.Value)

            δ1 = Convert.ToSingle(.NDN_δ1.Value)
            δ2 = Convert.ToSingle(.NDN_δ2.Value)

            α_w = IIf(.CheckBox2.Checked = True, s_w / (s_w - d_w), 1)
            α_f = IIf(.CheckBox3.Checked = True, s_f / (s_f - d_f), 1)

            ' The section type comes from the first 24 characters of Label10's caption. Only a
            ' caption starting with exactly this prefix counts as type 1, so changing that caption
            ' text elsewhere switches the cy formula.
            Select Case Left(.Label10.Text, 24)
                Case Is = "Расчетное сечение: сварн"
                    Tip_Secheniya = 1
                Case Else
                    Tip_Secheniya = 2
            End Select

            ' r depends only on the two entered strengths, because γm and the unit divisor cancel.
            ' For example, Rynf = 345 and Rynw = 245 give r ≈ 1.408. A zero flange strength gives
            ' r = 0.
            r = Ryf / Ryw

            ' Raw cx is computed from the area ratio a = Af/Sum_Aw and from r as (a·r + 0.25 −
            ' 0.0833/r²) / (a + 0.167). With a = 1 and r = 1 this is 1.1667/1.167 ≈ 1.0. With a =
            ' 1 and r = 1.2 it is (1.2 + 0.25 − 0.0579)/1.167 ≈ 1.193.
            cx = ((Af / Sum_Aw * r + 0.25 - 0.0833 / r ^ 2) / (Af / Sum_Aw + 0.167))

            ' A weak flange makes the 0.0833/r² term outweigh the rest of the numerator. For
            ' example, a = 1 and r = 0.2 give 0.2 + 0.25 − 2.08 < 0, and r = 0 gives minus
            ' infinity, so both end here.
            If cx <= 0 Then
                MsgBox("Размеры стенки или пояса введены некорректно, либо расчетное сопротивление пояса очень мало!", _
                       MsgBoxStyle.Critical, "Ошибка!")
                ' Clearing here means a report built for earlier inputs does not stay on screen
                ' next to the error.
                frmReport.RtfRep.Clear()
                ' Exiting leaves cx ≤ 0 in the field, which Zapolnenie_Otcheta_004 tests after its
                ' call. Labels and progress bars keep the results of the previous successful run.
                Exit Sub
            End If

            ' Snapshot of the raw value before cx is modified, so the report can show the formula
            ' result, the averaged value and the capped value separately.
            cx_Temp1 = cx

            ' Type 1 uses a fixed 1.15. Type 2 uses 1.05/r, printed in the report as 1.05·Ryw/Ryf.
            ' For r = 1.2 that is 0.875, so a stronger flange lowers cy for box sections.
            cy = IIf(Tip_Secheniya = 1, 1.15, 1.05 / r)

            cy_Temp1 = cy

            ' With no shear about x (pure bending), the coefficient is averaged with 1: a raw
            ' 1.193 becomes 0.5·2.193 ≈ 1.097. The test is exact equality, so any nonzero Qx,
            ' however small, skips the averaging.
            If Qx = 0 Then
                cx = 0.5 * (1 + cx)
            End If

            ' Same averaging about y, driven by Qy. For type 1, 1.15 becomes 1.075.
            If Qy = 0 Then
                cy = 0.5 * (1 + cy)
            End If

            ' Temp2 repeats the averaging from the untouched Temp1 values. It must match cx and cy
            ' after the two If blocks, because the report prints Temp2 as the adjusted value.
            cx_Temp2 = IIf(Qx = 0, 0.5 * (1 + cx_Temp1), cx_Temp1)
            cy_Temp2 = IIf(Qy = 0, 0.5 * (1 + cy_Temp1), cy_Temp1)

            ' Upper cap at 1.15·γf. With γf = 1, a value of 1.193 is cut to 1.15, while 1.097
            ' passes unchanged. Only the upper bound is enforced.
            cx = IIf(cx > 1.15 * γf, 1.15 * γf, cx)
            cy = IIf(cy > 1.15 * γf, 1.15 * γf, cy)

            ' Temp3 mirrors the capped cx and cy for the report's final value. The report picks
            ' its wording by comparing Temp2 with the same 1.15·γf bound.
            cx_Temp3 = IIf(cx_Temp2 > 1.15 * γf, 1.15 * γf, cx_Temp2)
            cy_Temp3 = IIf(cy_Temp2 > 1.15 * γf, 1.15 * γf, cy_Temp2)

            τ_x = α_w * Qx / Sum_Aw
            τ_y = α_f * Qy / (2 * Af) 'because area of entire section is (2*Af+hw*tw) - 
                                        '- where hw*tw nedopustimo mala po sravneniu s 2*Af

            If τ_x <= 0.5 * Rsw Then
                β = 1
            ElseIf τ_x > 0.5 * Rsw And τ_x <= 0.9 * Rsw Then
                β = 1 - 0.2 / (Af / Sum_Aw * r + 0.25) * (τ_x / Rsw) ^ 4
            Else
                β = 0
            End If

            ' The shear stresses computed above are τ_x = α_w·Qx/Sum_Aw over the web and τ_y =
            ' α_f·Qy/(2·Af) over both flanges, in t/cm². β depends on τ_x/Rsw: it is 1 up to 0.5,
            ' then 1 − 0.2/(a·r + 0.25)·(τ_x/Rsw)^4 up to 0.9, and 0 beyond that. For a = 1, r = 1
            ' and a ratio of 0.8: 0.2/1.25 = 0.16, 0.8^4 = 0.4096, so β ≈ 0.934. Because β is 0
            ' above 0.9, this branch keeps it out of the divisor.
            If τ_x / Rsw > 0.9 Then
                σ_Mx = 100000000 'используем заведомо огромное число, чтобы ИЗ-ЗА ЕГО погрешности и в ИТОГЕ были >=100%
            Else
                σ_Mx = δ2 * M_x * 100 / (cx * β * Wx * Ryw)
            End If

            σ_My = δ1 * M_y * 100 / (cy * Wy * Ryf)
            σ_loc = IIf(.CheckBox1.Checked = True, F / ((Lef + 2 * h_ef) * Sum_tw), 0)

            Δσ = IIf(τ_x / Rsw > 0.9, 999999, (σ_Mx + σ_My) * 100 / γc)
            Δτ_x = IIf(M_x = 0, τ_x * 100 / Rsw / γc, τ_x * 100 / (0.9 * Rsw))
            Δτ_y = IIf(M_y = 0, τ_y * 100 / Rsf / γc, τ_y * 100 / (0.5 * Rsf))
            Δσ_loc = σ_loc * 100 / Ryw / γc

            ' The bending ratios above use σ_Mx = δ2·M_x·100/(cx·β·Wx·Ryw). The factor 100 turns
            ' t·m into t·cm, so the ratio has no unit. For M_x = 10 t·m, Wx = 500 cm³, Ryw = 2.4
            ' and cx = β = δ2 = 1, this gives 1000/1200 ≈ 0.833. σ_My does the same with δ1, cy,
            ' Wy and Ryf, but without β. σ_loc = F/((Lef + 2·h_ef)·Sum_tw) when CheckBox1 is
            ' ticked, else 0.
            If τ_x / Rsw > 0.9 Then
                .Label57.ForeColor = Color.Red
                ' Δσ holds 999999 in this case, so the bar gets a fixed full scale instead of that
                ' value.
                .ProgressBar1.Maximum = 100
                .ProgressBar1.Value = 100
                .Label57.Text = "> 100 %"
            Else
                ' The percentages above are computed as follows. Δσ = (σ_Mx + σ_My)·100/γc, so
                ' 0.833 with γc = 1 gives 83.3 %. Δτ_x divides τ_x by Rsw·γc when M_x = 0, but by
                ' 0.9·Rsw otherwise. Δτ_y likewise uses Rsf·γc or 0.5·Rsf, depending on M_y.
                ' Δσ_loc is σ_loc over Ryw·γc.
                .Label57.ForeColor = IIf(Δσ < 100, Color.DarkGreen, Color.Red)
                ' Maximum and Value are Integers, so the Single percentage is rounded on
                ' assignment. At 100 or more, Maximum is raised to the same rounded value, which
                ' keeps Value in range. Below 100 the bar keeps a scale of 100.
                .ProgressBar1.Maximum = IIf(Δσ < 100, 100, Δσ)
                .ProgressBar1.Value = Δσ
                ' Rounding to one decimal is for display only, and the colour set above uses the
                ' unrounded value. So 99.96 shows as "100 %" but in green.
                .Label57.Text = Math.Round(Δσ, 1) & " %"
            End If

            ' Same display pattern for the x-shear check, without the τ_x/Rsw > 0.9 special case
            ' used for bending.
            .Label58.ForeColor = IIf(Δτ_x < 100, Color.DarkGreen, Color.Red)
            .ProgressBar2.Maximum = IIf(Δτ_x < 100, 100, Δτ_x)
            .ProgressBar2.Value = Δτ_x
            .Label58.Text = Math.Round(Δτ_x, 1) & " %"

            .Label59.ForeColor = IIf(Δτ_y < 100, Color.DarkGreen, Color.Red)
            .ProgressBar3.Maximum = IIf(Δτ_y < 100, 100, Δτ_y)
            .ProgressBar3.Value = Δτ_y
            .Label59.Text = Math.Round(Δτ_y, 1) & " %"

            ' Local-stress display. With CheckBox1 clear, Δσ_loc is 0, which shows as 0 % in
            ' green.
            .Label62.ForeColor = IIf(Δσ_loc < 100, Color.DarkGreen, Color.Red)
            .ProgressBar6.Maximum = IIf(Δσ_loc < 100, 100, Δσ_loc)
            .ProgressBar6.Value = Δσ_loc
            .Label62.Text = Math.Round(Δσ_loc, 1) & " %"

            ' The overall verdict needs all four percentages below 100. When τ_x/Rsw > 0.9, Δσ is
            ' 999999, so this reports failure without a separate branch.
            .Label56.Text = IIf((Δσ < 100) And (Δτ_x < 100) And (Δτ_y < 100) And (Δσ_loc < 100), _
        "Сечение удовлетворяет условию прочности", _
        "Сечение НЕ удовлетворяет условию прочности")

            ' The colour uses the same four-way condition as the text above, so the two
            ' expressions have to be kept identical.
            .Label56.ForeColor = IIf((Δσ < 100) And (Δτ_x < 100) And (Δτ_y < 100) And (Δσ_loc < 100), _
            Color.DarkGreen, Color.Red)

        End With

    End Sub

    ''' <summary>
    ''' Builds the full RTF report in frmReport.RtfRep from the values R_004 leaves in the module
    ''' fields. Text is appended piece by piece through the formatting helpers, and each formula
    ''' image from resources is followed by the numbers substituted into it. The branches mirror the
    ''' branches of R_004, so any change to a test there needs the matching change here.
    ''' </summary>
    Public Sub Zapolnenie_Otcheta_004()

        ' Recomputing first keeps the report and Form4's indicators in step and fills every field
        ' this sub reads. No field is read before this call.
        R_004()

        ' Clearing here too means the report box is empty whenever this sub stops early.
        If cx <= 0 Then 'if the Sechenie is NOT OK then cx <=0
            frmReport.RtfRep.Clear()
            Exit Sub
        End If

        With frmReport
            ' The box is unlocked for writing here and locked again at the end. All assignments
            ' and appends happen in between.
            .RtfRep.ReadOnly = False
            .RtfRep.Clear()

            ' A closing brace is appended to the header resource before assignment. The last
            ' statement of this sub removes the last brace again and puts one back after the
            ' footer resource.
            .RtfRep.Rtf = My.Resources.Resource1.txt_004_01 & "}"

            TXTCRLF()

            ' The section caption from Form4.Label10 opens the data list. The same caption decided
            ' Tip_Secheniya in R_004.
            T_TEXT(Form4.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            ' Each symbol is written as a base letter, then a subscript at offset −4, then the
            ' value with its unit. A following T_UP call at offset 6 adds the exponent of cm³ or
            ' cm².
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Wx.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Wy.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Af.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            ' The Σ prefix is a separate run at size 14, so it stands larger than the letter.
            ' Sum_Aw and Sum_tw are totals over one or several webs.
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_Aw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            ' Moments are printed in t·m as entered. The ×100 conversion to t·cm only happens
            ' inside σ_Mx and σ_My.
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_x.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_y.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qx.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qy.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("ynw", 10, FontStyle.Italic, -4)
            ' The normative strength is shown in MPa and, through the same 98.1 divisor, in t/cm².
            ' This is the value before γm is applied.
            T_TEXT(" = " & Rynw.ToString & " МПа" & _
                                           " = " & OKRUGLENIE(Rynw / s_kg_2_t).ToString & " т/см", _
                   FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("ynf", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Rynf.ToString & " МПа" & _
                          " = " & OKRUGLENIE(Rynf / s_kg_2_t).ToString & " т/см", _
                    FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            ' γc divides the percentages, γm divides the strengths, and γf sets the 1.15·γf cap on
            ' cx and cy.
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γc.ToString, FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
            T_SUB("m", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γm.ToString, FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γf.ToString, FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            ' σ_loc is nonzero only when CheckBox1 was ticked and F, Lef, h_ef and Sum_tw give a
            ' nonzero quotient. A ticked box with F = 0 therefore prints the no-local-load text.
            If σ_loc <> 0 Then

                T_TEXT("Имеются местные напряжения от локальной нагрузки", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" F:", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                TXTCRLF()

                T_TEXT("F", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(" = " & F.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                T_TEXT("L", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & Lef.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(" = " & h_ef.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Местных напряжений от локальной нагрузки не имеется.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

            End If

            ' α_w is 1 when CheckBox2 is clear or d_w is 0, and then the web is reported as having
            ' no holes.
            If α_w <> 1 Then

                T_TEXT("В стенке балки имеются отверстия:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

                T_TEXT("s", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_w.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                T_TEXT("d", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & d_w.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Стенка балки не имеет отверстий.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

            End If

            ' Same test for the flanges through α_f and CheckBox3.
            If α_f <> 1 Then

                T_TEXT("В полках балки имеются отверстия:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

                T_TEXT("s", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_f.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                T_TEXT("d", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & d_f.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Полки балки не имеют отверстий.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

            End If

            ' δ1 and δ2 are printed as entered. R_004 multiplies σ_My by δ1 and σ_Mx by δ2,
            ' matching the y and x wording of these two lines.
            T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("у", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличиваются на коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(", равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси Y: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & δ1, FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличиваются на коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("2", 10, FontStyle.Italic, -4)
            T_TEXT(", равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси X: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("2", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & δ2, FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            ' Horizontal rules are centred runs of underscores. This one separates the input list
            ' from the calculation steps.
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Расчет", FontStyle.Bold Or FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличения касательных напряжений ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("х", 10, FontStyle.Italic, -4)
            T_TEXT(" ввиду ослабления стенки отверстиями определяется по формуле (1).", _
                      FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            ' Each formula image sits between two TXTCRLF calls, so it stands in its own paragraph
            ' below the text that names it.
            TXTImagePaste(My.Resources.Resource1.png75, HorizontalAlignment.Center)

            TXTCRLF()

            If α_w <> 1 Then

                T_TEXT("Подставляя значения, получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                ' The substitution repeats s_w/(s_w − d_w) with the raw inputs. For 10 and 2 it
                ' prints 10/(10-2) = 1.25.
                T_TEXT(" = " & s_w & "/(" & s_w & "-" & d_w & ") = " & OKRUGLENIE(α_w), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                TXTCRLF()

            Else

                T_TEXT("Поскольку стенка балки не имеет отверстий, коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" принимаем равным 1.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

            End If

            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличения касательных напряжений ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("у", 10, FontStyle.Italic, -4)
            T_TEXT(" определяется по формуле (2).", _
                      FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png76, HorizontalAlignment.Center)

            TXTCRLF()

            If α_f <> 1 Then

                T_TEXT("Подставляя значения, получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_f & "/(" & s_f & "-" & d_f & ") = " & OKRUGLENIE(α_f), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                TXTCRLF()

            Else

                T_TEXT("Поскольку полки балки не имеют отверстий, коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" принимаем равным 1.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()

            End If

            ' The design-strength step shows Ryn, converted to t/cm², divided by γm, using the Ryw
            ' and Ryf already computed.
            T_TEXT("Расчетное сопротивление проката ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(", исходя из табл. 2 [1], определяется по формуле (3).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png90, HorizontalAlignment.Center)

            TXTCRLF()

            T_TEXT("Т.к. пояса и стенки балки составлены из сталей с различными ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("yn", 10, FontStyle.Italic, -4)
            T_TEXT(", то и ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" для них будут различными.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Подставляя значения, для стенки получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            ' Each number in this line goes through OKRUGLENIE separately. The printed quotient
            ' can therefore differ in its last digit from dividing the printed operands.
            T_TEXT(" = " & OKRUGLENIE(Rynw / s_kg_2_t) & "/" & OKRUGLENIE(γm) & " = " & OKRUGLENIE(Ryw) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("Подставляя значения, для пояса получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("yf", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Rynf / s_kg_2_t) & "/" & OKRUGLENIE(γm) & " = " & OKRUGLENIE(Ryf) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("Значения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" согласно табл. 2 [1] вычисляем аналогично: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            ' The 0,58 factor here is literal text with a decimal comma, separate from the 0.58
            ' used in R_004. The two have to change together.
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("sw", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58·" & OKRUGLENIE(Ryw) & " = " & OKRUGLENIE(Rsw) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("sf", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("yf", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58·" & OKRUGLENIE(Ryf) & " = " & OKRUGLENIE(Rsf) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Площадь ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("пояса сечения: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Af.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("Площадь стенки (или нескольких стенок) сечения: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_Aw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("Частное от деления ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            ' The ratio Af/Sum_Aw printed here is the a that drives both cx and β.
            T_TEXT(" = " & Af & "/" & Sum_Aw & " = " & OKRUGLENIE(Af / Sum_Aw), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("Частное от деления ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("yf", 10, FontStyle.Italic, -4)
            T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            ' r is shown as a quotient of the displayed Ryf and Ryw. Its full-precision value is
            ' what entered cx, cy and β.
            T_TEXT(" = " & OKRUGLENIE(Ryf) & "/" & OKRUGLENIE(Ryw) & " = " & OKRUGLENIE(r), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Проверим каждое из условий прочности и на основании результатов этих проверок сделаем вывод о прочности расчетного сечения.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Для этого найдем эмпирические коэффициенты ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("xr", 10, FontStyle.Italic, -4)
            T_TEXT(", c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("yr", 10, FontStyle.Italic, -4)
            T_TEXT(", β", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
            T_SUB("r", 10, FontStyle.Italic, -4)
            T_TEXT(", учитывающие пластические свойства сечения.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
            T_SUB("xr", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляется по формуле (4):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            ' Formula image for cx. The number printed below it is cx_Temp1, the value before any
            ' adjustment.
            TXTImagePaste(My.Resources.Resource1.png108, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя численные значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("xr", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(cx_Temp1), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

            TXTCRLF()

            ' Mirrors the Qx = 0 test in R_004. cx_Temp2 is printed only in this branch, because
            ' otherwise it equals cx_Temp1.
            If Qx = 0 Then

                T_TEXT("Поскольку относительно оси Х наблюдается чистый изгиб ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0)", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic, -4)
                T_TEXT(" требует корректировки по формуле: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,5·(1+", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic, -4)
                T_TEXT(")", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                T_TEXT("Имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp2), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Поскольку относительно оси Х чистый изгиб не наблюдается ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0)", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic, -4)
                T_TEXT(" не требует корректировки.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

            End If

            ' Uses the same 1.15·γf bound R_004 used to cap cx, so the chosen wording matches the
            ' bold final value.
            If cx_Temp2 > 1.15 * γf Then

                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp2) & " > 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                T_TEXT(" = 1,15·γ", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp3), FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic, -4)
                ' Below the bound, cx_Temp3 equals cx_Temp2, so the bold final value repeats the
                ' adjusted one.
                T_TEXT(" = " & OKRUGLENIE(cx_Temp2) & " < 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("xr", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp3), FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            End If

            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
            T_SUB("yr", 10, FontStyle.Italic, -4)
            T_TEXT(" зависит от типа сечения.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            ' Tip_Secheniya selects which cy rule is described. Only type 2 prints a computed
            ' value, because type 1 uses the constant 1.15.
            If Tip_Secheniya = 1 Then

                T_TEXT("Для симметричного двутавра коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" = 1,15 ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Для коробчатого сечения коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" = 1,05R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("yw", 10, FontStyle.Italic, -4)
                T_TEXT(" / R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Italic, -4)
                ' cy_Temp1 is 1.05/r, printed here as 1.05·Ryw/Ryf with displayed operands. For
                ' Ryw = 2.437 and Ryf = 2.924 this gives about 0.875.
                T_TEXT(" = 1,05·" & OKRUGLENIE(Ryw) & "/" & OKRUGLENIE(Ryf) & " = " & OKRUGLENIE(cy_Temp1), FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            End If

            ' The Qy = 0 averaging for cy, as in R_004. It prints cy_Temp2 only when the averaging
            ' applied.
            If Qy = 0 Then

                T_TEXT("Поскольку относительно оси Y наблюдается чистый изгиб ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0)", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" требует корректировки по формуле: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,5·(1+", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(")", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                T_TEXT("Имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp2), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Поскольку относительно оси Y чистый изгиб не наблюдается ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0)", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" не требует корректировки.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

            End If

            ' Cap step for cy against 1.15·γf. It tests cy_Temp2 and prints cy_Temp3 as the final
            ' value.
            If cy_Temp2 > 1.15 * γf Then

                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp2) & " > 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                T_TEXT(" = 1,15·γ", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp3), FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp2) & " < 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("yr", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp3), FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Касательные напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляются по формуле (5):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            ' Formula image for τ_x. The value printed next is the one R_004 derived from α_w, Qx
            ' and Sum_Aw.
            TXTImagePaste(My.Resources.Resource1.png92, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_x) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("Касательные напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляются по формуле (6):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png93, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("В данном случае ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            ' States that the flange shear area is taken as 2·Af, which matches the divisor R_004
            ' uses for τ_y.
            T_TEXT(" = 2A", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" (две площади пояса)", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_y) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)

            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("β", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("r", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляется по формуле (7):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' Formula image for β. The branches below repeat R_004's ranges on τ_x/Rsw, so the
            ' text agrees with the β used for σ_Mx.
            TXTImagePaste(My.Resources.Resource1.png109, HorizontalAlignment.Center)

            TXTCRLF()

            T_TEXT("Отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_SUB("sw", 10, FontStyle.Italic, -4)
            ' The ratio is recomputed from the fields rather than stored. R_004 compares τ_x with
            ' 0.5·Rsw and 0.9·Rsw, which gives the same split for positive Rsw.
            T_TEXT(" = " & OKRUGLENIE(τ_x / Rsw), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            TXTCRLF()

            If τ_x / Rsw <= 0.5 Then

                T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("sw", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x / Rsw) & " ≤ 0,5", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" β", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("r", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                T_TEXT(" = 1", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            Else

                If τ_x / Rsw > 0.5 And τ_x / Rsw <= 0.9 Then

                    T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                    T_TEXT("0,5 < τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_SUB("x", 10, FontStyle.Italic, -4)
                    T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_SUB("sw", 10, FontStyle.Italic, -4)
                    T_TEXT(" = " & OKRUGLENIE(τ_x / Rsw) & " ≤ 0,9", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_TEXT(", то значение", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                    T_TEXT(" β", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_SUB("r", 10, FontStyle.Italic, -4)
                    T_TEXT(" вычисляется по формуле (7).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                    TXTCRLF()

                    T_TEXT("Имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                    T_TEXT("β", FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_SUB("r", 10, FontStyle.Italic Or FontStyle.Bold, -4)
                    ' β is recomputed here with R_004's expression instead of being read from the
                    ' field, so both expressions have to be edited together.
                    T_TEXT(" = " & OKRUGLENIE(1 - 0.2 / (Af / Sum_Aw * r + 0.25) * (τ_x / Rsw) ^ 4) _
                           , FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                    TXTCRLF()

                Else

                    ' Above 0.9, R_004 sets β to 0 and no value is printed here. The bending check
                    ' further on reports failure for the same ratio.
                    T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                    T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_SUB("x", 10, FontStyle.Italic, -4)
                    T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_SUB("sw", 10, FontStyle.Italic, -4)
                    T_TEXT(" = " & OKRUGLENIE(τ_x / Rsw) & " > 0,9", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_TEXT(", то вычислять", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                    T_TEXT(" β", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                    T_SUB("r", 10, FontStyle.Italic, -4)
                    T_TEXT(" не имеет смысла. Сечение ""срезается"" по пластическому шарниру и заведомо не удовлетворяет условию прочности.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                    TXTCRLF()

                End If

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            ' The x-shear check has two forms. With a moment, the limit is 0.9·Rsw without γc.
            ' Without a moment, it is Rsw·γc. These are the two divisors of Δτ_x, and M_x picks
            ' both the image and the comparison printed.
            If M_x <> 0 Then

                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (8).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)

                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTImagePaste(My.Resources.Resource1.png110, HorizontalAlignment.Center)

                TXTCRLF()

                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("0,9R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("sw", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,9∙" & OKRUGLENIE(Rsw) & " = " & OKRUGLENIE(0.9 * Rsw) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                ' The comparison sign comes from Δτ_x, not from the rounded numbers shown. Just
                ' under 100 %, both sides can therefore print equal while "<" is shown.
                T_TEXT(IIf(Δτ_x < 100, OKRUGLENIE(τ_x) & " < " & OKRUGLENIE(Rsw * 0.9), OKRUGLENIE(τ_x) & " > " & OKRUGLENIE(Rsw * 0.9)), _
                       FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (8).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)

                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTImagePaste(My.Resources.Resource1.png111, HorizontalAlignment.Center)

                TXTCRLF()

                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("sw", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Rsw) & "·" & γc & " = " & OKRUGLENIE(Rsw * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                ' Compares τ_x with Rsw·γc, the divisor Δτ_x used when M_x = 0.
                T_TEXT(IIf(Δτ_x < 100, OKRUGLENIE(τ_x) & " < " & OKRUGLENIE(Rsw * γc), OKRUGLENIE(τ_x) & " > " & OKRUGLENIE(Rsw * γc)), _
                       FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0, 0)

                TXTCRLF()

            End If

            ' The pass or fail text follows Δτ_x < 100, and a utilisation line is added only on a
            ' pass.
            If Δτ_x < 100 Then

                T_TEXTCOLOR("Условие (8) выполнено", Color.DarkGreen, FontStyle.Italic Or FontStyle.Bold, _
                        HorizontalAlignment.Center, 12, False, 0)

                TXTCRLF()

                T_TEXT("Процент использования сечения " & Math.Round(Δτ_x, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXTCOLOR("Условие (8) не выполнено", Color.Red, FontStyle.Italic Or FontStyle.Bold, _
                            HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            ' The y-shear check: with a moment the limit is 0.5·Rsf without γc, otherwise Rsf·γc.
            ' These match the two divisors of Δτ_y.
            If M_y <> 0 Then

                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (9).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)

                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTImagePaste(My.Resources.Resource1.png112, HorizontalAlignment.Center)

                TXTCRLF()

                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_y) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("0,5R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("sf", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,5∙" & OKRUGLENIE(Rsf) & " = " & OKRUGLENIE(0.5 * Rsf) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                ' The sign is chosen by Δτ_y, as for the x check.
                T_TEXT(IIf(Δτ_y < 100, OKRUGLENIE(τ_y) & " < " & OKRUGLENIE(Rsf * 0.5), OKRUGLENIE(τ_y) & " > " & OKRUGLENIE(Rsf * 0.5)), _
                       FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (9).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)

                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTImagePaste(My.Resources.Resource1.png113, HorizontalAlignment.Center)

                TXTCRLF()

                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_y) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("sf", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Rsf) & "·" & γc & " = " & OKRUGLENIE(Rsf * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)

                TXTCRLF()

                T_TEXT(IIf(Δτ_y < 100, OKRUGLENIE(τ_y) & " < " & OKRUGLENIE(Rsf * γc), OKRUGLENIE(τ_y) & " > " & OKRUGLENIE(Rsf * γc)), _
                       FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0, 0)

                TXTCRLF()

            End If

            ' Same pass or fail and utilisation pattern as condition (8), here for Δτ_y.
            If Δτ_y < 100 Then

                T_TEXTCOLOR("Условие (9) выполнено", Color.DarkGreen, FontStyle.Italic Or FontStyle.Bold, _
                            HorizontalAlignment.Center, 12, False, 0)

                TXTCRLF()

                T_TEXT("Процент использования сечения " & Math.Round(Δτ_y, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXTCOLOR("Условие (9) не выполнено", Color.Red, FontStyle.Italic Or FontStyle.Bold, _
                            HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            ' The local-load heading and formula image are always printed. Only the numbers and
            ' verdict below depend on σ_loc.
            T_TEXT("При действии местной сосредоточенной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
            T_TEXT(" F", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            T_TEXT(" условие прочности стенки, не укрепленной ребрами жесткости, запишется в виде выражения (10).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
            TXTCRLF()

            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTImagePaste(My.Resources.Resource1.png114, HorizontalAlignment.Center)

            TXTCRLF()

            ' A nonzero σ_loc means CheckBox1 was ticked with a nonzero load. The comparison uses
            ' Ryw·γc, the divisor of Δσ_loc.
            If σ_loc <> 0 Then

                T_TEXT("При подстановке численных данных в формулу (10) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("loc,y", 11, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ_loc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()

                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("yw", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Ryw) & "·" & γc & " = " & OKRUGLENIE(Ryw * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()

                T_TEXT(IIf(Δσ_loc < 100, OKRUGLENIE(σ_loc) & " < " & OKRUGLENIE(Ryw * γc), OKRUGLENIE(σ_loc) & " > " & OKRUGLENIE(Ryw * γc)), _
                       FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0, 0)

                TXTCRLF()

                If Δσ_loc < 100 Then

                    T_TEXTCOLOR("Условие (10) выполнено", Color.DarkGreen, FontStyle.Italic Or FontStyle.Bold, _
                        HorizontalAlignment.Center, 12, False, 0)

                    TXTCRLF()

                    T_TEXT("Процент использования сечения " & Math.Round(Δσ_loc, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

                    TXTCRLF()

                Else

                    T_TEXTCOLOR("Условие (10) не выполнено", Color.Red, FontStyle.Italic Or FontStyle.Bold, _
                                HorizontalAlignment.Center, 12, False, 0)
                    TXTCRLF()

                End If

            Else

                ' Without local load, the check is reported as met and no percentage line is
                ' written. This is consistent with Δσ_loc = 0 in the overall verdict.
                T_TEXT("Поскольку местная нагрузка отсутствует, то ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("loc,y", 11, FontStyle.Italic, -4)
                T_TEXT(" = 0", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

                T_TEXTCOLOR("Условие (10) выполнено", Color.DarkGreen, FontStyle.Italic Or FontStyle.Bold, _
                            HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            ' Condition (11) sums the two bending ratios and compares the sum with γc. For
            ' example, 0.833 + 0.1 = 0.933 against γc = 1 is 93.3 %.
            T_TEXT("При действии изгибающих моментов условие прочности сечения запишется в виде выражения (11).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)

            TXTCRLF()

            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTImagePaste(My.Resources.Resource1.png115, HorizontalAlignment.Center)

            TXTCRLF()

            T_TEXT("Здесь каждое из слагаемых (коэффициентов нормальных напряжений) вычисляется по формулам (12) и (13) соответственно.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png116, HorizontalAlignment.Center)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png117, HorizontalAlignment.Center)

            TXTCRLF()

            T_TEXT("При подстановке численных данных получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            ' When τ_x/Rsw is above 0.9, σ_Mx holds the placeholder value set in R_004, so it is
            ' not printed. The text states that the check fails instead.
            If τ_x / Rsw > 0.9 Then

                T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("sw", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x / Rsw) & " > 0,9", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_TEXT(", то напряжение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("x", 11, FontStyle.Italic, -4)
                T_TEXT(" выходит за границы применимости теоретической модели пластического сечения; и условие прочности не выполняется.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("k", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("σ", 12, FontStyle.Italic, -4)
                T_SUB("x", 12, FontStyle.Italic, -8)
                T_TEXT(" = " & OKRUGLENIE(σ_Mx), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

            End If

            ' σ_My is printed in both branches because it never depends on β.
            T_TEXT("k", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("σ", 12, FontStyle.Italic, -4)
            T_SUB("y", 12, FontStyle.Italic, -8)
            T_TEXT(" = " & OKRUGLENIE(σ_My), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
            TXTCRLF()

            ' The same ratio test decides the verdict for (11) without consulting Δσ, which holds
            ' 999999 in this case.
            If τ_x / Rsw > 0.9 Then

                T_TEXTCOLOR("Условие (11) не выполнено", Color.Red, FontStyle.Italic Or FontStyle.Bold, _
                            HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()

            Else

                T_TEXT("Суммируя, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("k", FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)
                T_SUB("σ", 11, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ_Mx) & " + " & OKRUGLENIE(σ_My) & " = " & OKRUGLENIE(σ_Mx + σ_My), FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, Num_FS + 1, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & γc.ToString, FontStyle.Italic, HorizontalAlignment.Left, Num_FS, False, 0, 0)

                TXTCRLF()

                ' The printed comparison is σ_Mx + σ_My against γc. For positive γc this matches
                ' Δσ < 100, because Δσ = sum·100/γc.
                T_TEXT(IIf(Δσ < 100, OKRUGLENIE(σ_Mx + σ_My) & " < " & OKRUGLENIE(γc), OKRUGLENIE(σ_Mx + σ_My) & " > " & OKRUGLENIE(γc)), _
                       FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0, 0)

                TXTCRLF()

                If Δσ < 100 Then

                    T_TEXTCOLOR("Условие (11) выполнено", Color.DarkGreen, FontStyle.Italic Or FontStyle.Bold, _
                        HorizontalAlignment.Center, 12, False, 0)
                    TXTCRLF()

                    T_TEXT("Процент использования сечения " & Math.Round(Δσ, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

                    TXTCRLF()

                Else

                    T_TEXTCOLOR("Условие (11) не выполнено", Color.Red, FontStyle.Italic Or FontStyle.Bold, _
                                HorizontalAlignment.Center, 12, False, 0)
                    TXTCRLF()

                End If

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            ' Final verdict: shear above 0.9·Rsw fails outright. Otherwise all four percentages
            ' must be below 100, the same test as Form4.Label56.
            If τ_x / Rsw > 0.9 Then

                T_TEXTCOLOR("Прочность сечения не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()

            Else

                If (Δσ < 100) And (Δτ_x < 100) And (Δτ_y < 100) And (Δσ_loc < 100) Then

                    T_TEXTCOLOR("Все проверки прочности удовлетворены.", Color.DarkGreen, FontStyle.Bold, _
                       HorizontalAlignment.Center, 14, False, 0)
                    TXTCRLF()

                    T_TEXTCOLOR("Прочность сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, _
                      HorizontalAlignment.Center, 14, False, 0)
                    TXTCRLF()

                    ' Overall utilisation is the largest of the four percentages, taken through
                    ' nested My_Max calls and rounded to one decimal.
                    T_TEXTCOLOR("Процент использования сечения: " & Math.Round(My_Max(My_Max(My_Max(Δσ, Δτ_x), Δτ_y), Δσ_loc), 1) & " %", Color.DarkGreen, FontStyle.Bold, _
                      HorizontalAlignment.Center, 11, False, 0)
                    TXTCRLF()

                Else

                    T_TEXTCOLOR("Прочность сечения не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                    TXTCRLF()

                End If

            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            ' Everything from the last brace onward is dropped, the footer resource is added, and
            ' a brace closes the document again. Because the whole Rtf string is read back and
            ' reassigned, the appended body stays and the footer follows it.
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_004_02 & "}"
            ' Puts the caret at the start of the report.
            .RtfRep.SelectionStart = 0
            ' Locked again now that writing is finished, so the box is writable only while this
            ' sub runs.
            .RtfRep.ReadOnly = True
        End With

    End Sub

End Module
