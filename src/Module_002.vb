''' <summary>
''' Checks the strength of a beam cross-section under two bending moments, two shear forces, a
''' bimoment and an optional local force. Every input comes from Form3. R_002 copies the inputs into
''' the module's private Single fields, derives the hole coefficients, stresses and six utilization
''' percentages, and writes them to Form3's labels and progress bars. Zapolnenie_Otcheta_002 calls
''' R_002 first and then only reads those fields while building an RTF report in frmReport, so the
''' fields are the only state the two methods share. A percentage strictly below 100 counts as
''' passing, and the section passes only when all six checks pass.
''' </summary>
Module Module_002
    ''' <summary>
    ''' Inputs copied from Form3 by R_002 on each run and kept until the next run; the report method
    ''' prints these fields rather than the form inputs. Per the report labels, Ww, Ix and Iy are in
    ''' cm⁴, Wx, Wy, Sx and Sy in cm³, thicknesses and lengths in cm, moments in т·м, shear forces
    ''' and F in т, and Bw in т·м².
    ''' </summary>
    Private Ww As Single
    Private Wx As Single
    Private Wy As Single
    Private Ix As Single
    Private Iy As Single
    Private Sx As Single
    Private Sy As Single
    ''' <summary>
    ''' Sum_Tf divides τ_yx, and Sum_Tw divides both τ_xy and the local stress. A zero thickness
    ''' therefore gives a non-finite stress rather than an exception, because Single division by
    ''' zero does not throw.
    ''' </summary>
    Private Sum_Tf As Single
    Private Sum_Tw As Single
    Private M_x As Single
    Private M_y As Single
    ''' <summary>
    ''' Qx is paired with Sx, Ix and the web thickness, and Qy with Sy, Iy and the flange thickness.
    ''' Swapping a pair moves a value from check (4) to check (5) or the other way.
    ''' </summary>
    Private Qx As Single
    Private Qy As Single
    ''' <summary>
    ''' Bw is multiplied by 10000 to turn т·м² into т·см² before it is divided by Ww in cm⁴. For
    ''' example, Bw = 1 with Ww = 5000 gives σ_Bw = 2 т/см².
    ''' </summary>
    Private Bw As Single
    ''' <summary>
    ''' Ry holds the design resistance already converted to т/см², not the raw form value. Rs is
    ''' derived from it as 0.58·Ry and is never read from the form.
    ''' </summary>
    Private Ry As Single
    Private Rs As Single
    ''' <summary>
    ''' Yc is printed in the report as γ_c, and every utilization percentage divides by it. A zero
    ''' value therefore makes all six percentages non-finite.
    ''' </summary>
    Private Yc As Single
    ''' <summary>
    ''' F, Lef and h_ef feed only the local stress, F / ((Lef + 2·h_ef)·Sum_Tw), and only when
    ''' CheckBox1 is checked. For example, F = 10, Lef = 20, h_ef = 5 and Sum_Tw = 1 give 10/30 ≈
    ''' 0.333 т/см².
    ''' </summary>
    Private F As Single
    Private Lef As Single
    Private h_ef As Single
    ''' <summary>
    ''' s_w and d_w are used only as α_w = s_w / (s_w − d_w) when CheckBox2 is checked; s_w = 10 and
    ''' d_w = 2 give 1.25, which raises τ_xy by 25 %. IIf evaluates both branches, so the quotient
    ''' is computed even when the box is clear, and s_w equal to d_w yields infinity rather than an
    ''' exception.
    ''' </summary>
    Private s_w As Single
    Private s_f As Single
    ''' <summary>
    ''' s_f and d_f play the same role for α_f, which is gated by CheckBox3 and multiplies only
    ''' τ_yx.
    ''' </summary>
    Private d_w As Single
    Private d_f As Single


    ''' <summary>
    ''' σ_Mx = M_x·100 / Wx and σ_My = M_y·100 / Wy. The factor 100 turns т·м into т·см, so M_x = 10
    ''' with Wx = 500 gives 2 т/см².
    ''' </summary>
    Private σ_Mx As Single
    Private σ_My As Single
    ''' <summary>
    ''' σ_loc_My stays 0 when CheckBox1 is clear. The report tests that zero, not the checkbox, to
    ''' decide whether a local load exists, so a checked box with F = 0 is reported as having no
    ''' local load.
    ''' </summary>
    Private σ_loc_My As Single
    Private σ_Bw As Single
    ''' <summary>
    ''' τ_xy = Qx·Sx / Ix / Sum_Tw · α_w. For example, Qx = 20, Sx = 300, Ix = 10000, Sum_Tw = 1 and
    ''' α_w = 1 give 0.6 т/см². τ_yx is built the same way from Qy, Sy, Iy, Sum_Tf and α_f.
    ''' </summary>
    Private τ_xy As Single
    Private τ_yx As Single
    ''' <summary>
    ''' Both combined values are √(a² + b² − a·b + 3τ²), with a = σ_Mx·α_f2 and b = α_w2·(σ_My +
    ''' σ_loc_My); they differ only in which τ is used. With a = 2, b = 0 and τ = 0.6 the result is
    ''' √5.08 ≈ 2.254 т/см². Unlike the sum in Δσ, these values include the local stress but leave
    ''' out σ_Bw.
    ''' </summary>
    Private σ_τ_xy As Single
    Private σ_τ_yx As Single
    ''' <summary>
    ''' Each coefficient is 1 when its checkbox is clear, so multiplying by it leaves a stress
    ''' unchanged. α_w and α_f scale the two shear stresses; α_f2 scales σ_Mx and α_w2 scales σ_My
    ''' wherever those enter a check. The report compares each coefficient with exactly 1 to decide
    ''' which paragraphs to print.
    ''' </summary>
    Private α_w As Single
    Private α_f As Single
    ''' <summary>
    ''' α_w2 takes NDN_δ1 only when both CheckBox2 and CheckBox4 are checked, and α_f2 takes NDN_δ2
    ''' only when both CheckBox3 and CheckBox5 are checked; otherwise each is 1. The report skips
    ''' the δ paragraph whenever the value is exactly 1, even if the boxes are checked.
    ''' </summary>
    Private α_w2 As Single
    Private α_f2 As Single

    'Процент использования
    Private Δσ As Single
    ''' <summary>
    ''' Each Δ field is a utilization percentage, stress·100 / (resistance·Yc). Δσ uses Ry with the
    ''' sum σ_Mx·α_f2 + σ_My·α_w2 + σ_Bw; Δτ_xy and Δτ_yx use Rs; Δσ_τ_xy and Δσ_τ_yx use 1.15·Ry;
    ''' and Δσ_loc uses Ry. For example, a sum of 2 with Ry = 2.5 and Yc = 1 gives 80. Every test
    ''' requires a value strictly below 100, so exactly 100 fails.
    ''' </summary>
    Private Δτ_xy As Single
    Private Δτ_yx As Single
    Private Δσ_τ_xy As Single
    Private Δσ_τ_yx As Single
    Private Δσ_loc As Single

    ''' <summary>
    ''' Takes no parameters and returns nothing. It recomputes everything from the current Form3
    ''' controls, leaves every result in the module fields, and refreshes six percentage labels, six
    ''' progress bars and the verdict in Label56. Calling it again simply overwrites all fields, so
    ''' it can run after any input change.
    ''' </summary>
    Public Sub R_002()
        With Form3

            ' Every input is copied before any calculation, so the form display and the later
            ' report work from the same values.
            Ww = .NDN_Ww.Value
            Wx = .NDN_Wx.Value
            Wy = .NDN_Wy.Value
            Ix = .NDN_Ix.Value
            Iy = .NDN_Iy.Value
            Sx = .NDN_Sx.Value
            Sy = .NDN_Sy.Value
            Sum_Tf = .NDN_tf.Value
            Sum_Tw = .NDN_tw.Value
            M_x = .NDN_Mx.Value
            M_y = .NDN_My.Value
            Qx = .NDN_Qx.Value
            Qy = .NDN_Qy.Value
            Bw = .NDN_Bw.Value

            ' Converts the resistance entered in MPa into т/см², the unit used by every stress
            ' here; the report prints both values. For example, 245 / 98.1 ≈ 2.497 т/см².
            Ry = .NDN_Ry.Value / 98.1
            ' Yc is taken as entered, with no unit conversion.
            Yc = .NDN_Gc.Value

            ' The local-load and hole inputs are copied even when their checkboxes are clear.
            ' Their effect is controlled only through σ_loc_My and the α coefficients.
            F = .NDN_F.Value
            Lef = .NDN_Lef.Value
            h_ef = .NDN_h.Value
            s_w = .NDN_sw.Value
            s_f = .NDN_sf.Value
            d_w = .NDN_dw.Value
            d_f = .NDN_df.Value

            α_w = IIf(.CheckBox2.Checked, s_w / (s_w - d_w), 1)
            α_f = IIf(.CheckBox3.Checked, s_f / (s_f - d_f), 1)
            α_w2 = IIf(.CheckBox2.Checked And .CheckBox4.Checked, .NDN_δ1.Value, 1)
            α_f2 = IIf(.CheckBox3.Checked And .CheckBox5.Checked, .NDN_δ2.Value, 1)

            '1'формула (3)нормальные
            σ_Mx = M_x * 100 / Wx
            σ_My = M_y * 100 / Wy


            'формула БВ
            σ_Bw = (Bw * 10000 / Ww)

            'Местный изгиб
            σ_loc_My = IIf(.CheckBox1.Checked, F / ((Lef + 2 * h_ef) * Sum_Tw), 0)

            'формула (4)
            Rs = 0.58 * Ry
            τ_xy = Qx * Sx / Ix / Sum_Tw * α_w
            τ_yx = Qy * Sy / Iy / Sum_Tf * α_f

            'формула (7)
            σ_τ_xy = Math.Sqrt((σ_Mx * α_f2) ^ 2 + (α_w2 * (σ_My + σ_loc_My)) ^ 2 - σ_Mx * α_f2 * α_w2 * (σ_My + σ_loc_My) + 3 * τ_xy ^ 2)
            'формула (8)
            σ_τ_yx = Math.Sqrt((σ_Mx * α_f2) ^ 2 + (α_w2 * (σ_My + σ_loc_My)) ^ 2 - σ_Mx * α_f2 * α_w2 * (σ_My + σ_loc_My) + 3 * τ_yx ^ 2)

            'ПРОЦЕНТ ИСПОЛЬЗОВАНИЯ
            'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ
            Δσ = ((σ_Mx * α_f2) + (σ_My * α_w2) + σ_Bw) * 100 / Ry / Yc  'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ
            'КАСАТЕЛЬНЫХ НАПРЯЖЕНИЙ ОТ ПОПЕРЕЧНОЙ СИЛЫ Qx
            Δτ_xy = τ_xy * 100 / Rs / Yc
            'КАСАТЕЛЬНЫХ НАПРЯЖЕНИЙ ОТ ПОПЕРЕЧНОЙ СИЛЫ Qy
            Δτ_yx = τ_yx * 100 / Rs / Yc
            'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ ОТ ДЕЙСТВИЯ ИЗГИБА
            'С КРУЧЕНИЕМ И ОТ БИМОМЕНТА В СТЕНКЕ
            Δσ_τ_xy = σ_τ_xy * 100 / Ry / 1.15 / Yc
            'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ ОТ ДЕЙСТВИЯ ИЗГИБА
            'С КРУЧЕНИЕМ И ОТ БИМОМЕНТА В СТЕНКЕ
            Δσ_τ_yx = σ_τ_yx * 100 / Ry / 1.15 / Yc
            'ДЕЙСТВИЯ МЕСТНОЙ
            'СОСРЕДОТОЧЕННОЙ СИЛЫ
            Δσ_loc = σ_loc_My * 100 / Ry / Yc

            'Вывод информации о процентах использования
            'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ
            .Label57.ForeColor = IIf(Δσ < 100, Color.DarkGreen, Color.Red)
            ' Once the percentage reaches 100, the maximum stretches to match it, so an overloaded
            ' check shows a full red-labelled bar. The maximum is set before Value, so the new
            ' value never exceeds the maximum in force at the time it is assigned.
            .ProgressBar1.Maximum = IIf(Δσ < 100, 100, Δσ)
            ' Value is an Integer, so the Single percentage is rounded on assignment; the label
            ' below shows one decimal instead.
            .ProgressBar1.Value = Δσ
            ' Math.Round to one decimal returns a Double, which is concatenated as text using the
            ' current culture's decimal separator.
            .Label57.Text = Math.Round(Δσ, 1) & " %"

            'КАСАТЕЛЬНЫХ НАПРЯЖЕНИЙ ОТ ПОПЕРЕЧНОЙ СИЛЫ Qx
            .Label58.ForeColor = IIf(Δτ_xy < 100, Color.DarkGreen, Color.Red)
            ' Same display pattern for the Qx shear check (4), which is limited by Rs rather than
            ' Ry.
            .ProgressBar2.Maximum = IIf(Δτ_xy < 100, 100, Δτ_xy)
            .ProgressBar2.Value = Δτ_xy
            .Label58.Text = Math.Round(Δτ_xy, 1) & " %"

            'КАСАТЕЛЬНЫХ НАПРЯЖЕНИЙ ОТ ПОПЕРЕЧНОЙ СИЛЫ Qy
            .Label59.ForeColor = IIf(Δτ_yx < 100, Color.DarkGreen, Color.Red)
            ' Same display pattern for the Qy shear check (5), which uses the flange thickness and
            ' α_f.
            .ProgressBar3.Maximum = IIf(Δτ_yx < 100, 100, Δτ_yx)
            .ProgressBar3.Value = Δτ_yx
            .Label59.Text = Math.Round(Δτ_yx, 1) & " %"

            'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ ОТ ДЕЙСТВИЯ ИЗГИБА
            'С КРУЧЕНИЕМ И ОТ БИМОМЕНТА В СТЕНКЕ (Qx)
            .Label60.ForeColor = IIf(Δσ_τ_xy < 100, Color.DarkGreen, Color.Red)
            ' Bar for the combined check (7), whose limit includes the factor 1.15.
            .ProgressBar4.Maximum = IIf(Δσ_τ_xy < 100, 100, Δσ_τ_xy)
            .ProgressBar4.Value = Δσ_τ_xy
            .Label60.Text = Math.Round(Δσ_τ_xy, 1) & " %"

            'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ ОТ ДЕЙСТВИЯ ИЗГИБА
            'С КРУЧЕНИЕМ И ОТ БИМОМЕНТА В СТЕНКЕ (Qy)
            .Label61.ForeColor = IIf(Δσ_τ_yx < 100, Color.DarkGreen, Color.Red)
            ' Bar for the combined check (8), which differs from (7) only in the τ it uses.
            .ProgressBar5.Maximum = IIf(Δσ_τ_yx < 100, 100, Δσ_τ_yx)
            .ProgressBar5.Value = Δσ_τ_yx
            .Label61.Text = Math.Round(Δσ_τ_yx, 1) & " %"

            '19. ПРОЧНОСТЬ ПРИ ДЕЙСТВИИ
            'МЕСТНОЙ СОСРЕДОТОЧЕННОЙ СИЛЫ
            .Label62.ForeColor = IIf(Δσ_loc < 100, Color.DarkGreen, Color.Red)
            ' When CheckBox1 is clear, Δσ_loc is 0, so this bar stays empty and the label reads 0
            ' %.
            .ProgressBar6.Maximum = IIf(Δσ_loc < 100, 100, Δσ_loc)
            .ProgressBar6.Value = Δσ_loc
            .Label62.Text = Math.Round(Δσ_loc, 1) & " %"

            ' The verdict needs all six percentages below 100. The same condition is repeated for
            ' the colour on the next line and again at the end of the report, so a new check has
            ' to be added in all three places.
            .Label56.Text = IIf((Δσ < 100 And Δτ_xy < 100 And Δτ_yx < 100 And Δσ_τ_xy < 100 And Δσ_τ_yx < 100 And Δσ_loc < 100), "Сечение удовлетворяет условию прочности", "Сечение НЕ удовлетворяет условию прочности")
            .Label56.ForeColor = IIf((Δσ < 100 And Δτ_xy < 100 And Δτ_yx < 100 And Δσ_τ_xy < 100 And Δσ_τ_yx < 100 And Δσ_loc < 100), Color.DarkGreen, Color.Red)
        End With
    End Sub

    ''' <summary>
    ''' Builds the printable report in frmReport.RtfRep. It recalculates through R_002 and then
    ''' writes, in order: the inputs, the derivations of α_w and α_f, checks (3) to (8) each with
    ''' its own pass or fail line, and the overall verdict. The pass tests repeat those in R_002
    ''' instead of reading the labels, so the two methods have to change together.
    ''' </summary>
    Public Sub Zapolnenie_Otcheta_002()

        ' This call has to come first, because every number printed below is read from module
        ' fields that R_002 fills. Without it the report would show the previous run's values, or
        ' zeros on the first call.
        R_002()

        With frmReport

            'Менять TXT файл при изменении распечатки
            .RtfRep.ReadOnly = False
            ' The box is made writable, emptied and refilled on every call, so one report never
            ' accumulates the output of earlier runs; it is locked again at the end.
            .RtfRep.Clear()
            ' The report starts from the first resource text with a closing '}' appended. The
            ' method's last statement cuts the Rtf at its last '}' and appends the second resource
            ' text followed by a new '}'.
            .RtfRep.Rtf = My.Resources.Resource1.txt_002_01 + "}"
            TXTCRLF()
            ' Label10 is the only text taken directly from Form3 for this part of the report; the
            ' numbers that follow come from the module fields.
            T_TEXT(Form3.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            'Wределы значений
            'Ww
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("ω", 10, FontStyle.Italic, -4)
            ' Values are printed with Single.ToString, so the decimal separator follows the
            ' current culture and the digits are whatever Single precision produces.
            T_TEXT(" = " & Ww.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Wx
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Wx.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Wy
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Wy.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Ix
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Ix.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Iy
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Iy.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Sx
            T_TEXT("S", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sx.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Sy
            T_TEXT("S", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sy.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Σt_f
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14)
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_Tf.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            'Σt_w
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14)
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_Tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            'M_x
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_x.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            'M_y
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_y.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            'Q_x
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qx.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            'Q_y
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qy.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            'B_w
            T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("ω", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Bw.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'Ry
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            ' Prints the raw form value in MPa next to the converted Ry in т/см²; this is the only
            ' line where both appear.
            T_TEXT(" = " & Form3.NDN_Ry.Value.ToString & " МПа = " & OKRUGLENIE(Ry).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            'γc
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Yc.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            '7. ПРИ НАЛИЧИИ МЕСТНОГО ИЗГИБА В СТЕНКЕ
            If (σ_loc_My <> 0) Then
                T_TEXT("Имеются местные напряжения от локальной нагрузки", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT(" F:", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
                T_TEXT("F", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_TEXT(" = " & F.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
                T_TEXT("L", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("ef", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & Lef.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
                T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_TEXT(" = " & h_ef.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
            Else
                T_TEXT("Местных напряжений от локальной нагрузки не имеется.", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
            End If
            'α_w
            If (α_w <> 1) Then
                T_TEXT("В стенке балки имеются отверстия:", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
                T_TEXT("s", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_w.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
                T_TEXT("d", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & d_w.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
            Else
                T_TEXT("Стенка балки не имеет отверстий.", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
            End If
            'α_f
            If (α_f <> 1) Then
                T_TEXT("В полках балки имеются отверстия:", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
                T_TEXT("s", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_f.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
                T_TEXT("d", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & d_f.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
            Else
                T_TEXT("Полки балки не имеют отверстий.", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
            End If
            'α_w2
            If (α_w2 <> 1) Then
                T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("у", 10, FontStyle.Italic, -4)
                T_TEXT(" увеличиваются на коэффициент, равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси Y: ", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & α_w2, FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
            End If
            'α_f2
            If (α_f2 <> 1) Then
                T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" увеличиваются на коэффициент, равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси X: ", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("2", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & α_f2, FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
            End If
            '8. СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            '9. ВЫНОСЯ ТЕКСТ ЗАГОЛОВКА "РАСЧЁТ"
            T_TEXT("Расчет", FontStyle.Bold + FontStyle.Underline, HorizontalAlignment.Left, 11)
            TXTCRLF()
            '10. Коэффициент α w α f
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличения касательных напряжений ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("ху", 10, FontStyle.Italic, -4)
            T_TEXT(" ввиду ослабления стенки отверстиями определяется по формуле (1).", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            ' Per the surrounding text, png75 and png76 show formulas (1) and (2), and png77 to
            ' png82 are pasted for (3) to (8) in that order.
            TXTImagePaste(My.Resources.Resource1.png75, HorizontalAlignment.Center)
            TXTCRLF()
            'Если α_w D 1
            If (α_w <> 1) Then
                T_TEXT("Подставляя значения, получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("w", 10, FontStyle.Italic, -4)
                ' Shows the substitution s_w/(s_w − d_w) with the inputs, for example 10/(10-2) =
                ' 1.25.
                T_TEXT(" = " & CType(s_w, String) & "/(" & CType(s_w, String) & "-" & CType(d_w, String) & ") = " & CType(OKRUGLENIE(α_w), String), FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
            Else
                T_TEXT("Поскольку стенка балки не имеет отверстий, коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" принимаем равным 1.", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
            End If
            'α_f
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличения касательных напряжений ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("ух", 10, FontStyle.Italic, -4)
            T_TEXT(" определяется по формуле (2).", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png76, HorizontalAlignment.Center)
            TXTCRLF()
            'Если α_f D 1
            If (α_f <> 1) Then
                T_TEXT("Подставляя значения, получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & CType(s_f, String) & "/(" & CType(s_f, String) & "-" & CType(d_f, String) & ") = " & CType(OKRUGLENIE(α_f), String), FontStyle.Italic, HorizontalAlignment.Left, 12)
                TXTCRLF()
            Else
                T_TEXT("Поскольку полки балки не имеют отверстий, коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" принимаем равным 1.", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
            End If
            '11. Проверим каждое из условий прочности и на основании результатов этих проверок сделаем вывод о прочности расчетного сечения.

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            T_TEXT("Проверим каждое из условий прочности и на основании результатов этих проверок сделаем вывод о прочности расчетного сечения.", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            '12. При действии изгибающих моментов в двух главных плоскостях (и наличии бимомента) условие прочности запишется в виде выражения (3).

            T_TEXT("При действии изгибающих моментов в двух главных плоскостях (и наличии бимомента) условие прочности запишется в виде выражения (3).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            TXTCRLF()
            '13. ТЕКСТ ФОРМУЛЫ (3)
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTImagePaste(My.Resources.Resource1.png77, HorizontalAlignment.Center)
            TXTCRLF()
            '14. ПОДСТАВЛЯЛЯЯ ДАННЫЕ В ФОРМУЛУ (3) ПОЛУЧИМ:
            T_TEXT("При подстановке численных данных в формулу (3) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            'ЗНАЧЕНИЕ Σσ И Ry * γc
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14)
            ' Σσ is recomputed here from the same terms as Δσ, so changing the sum in one place
            ' without the other makes the printed stress disagree with the percentage.
            T_TEXT("σ = " & OKRUGLENIE(σ_Mx * α_f2 + σ_My * α_w2 + σ_Bw).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13)
            T_SUB("c", 10, FontStyle.Italic, -4)
            ' Limit line Ry·Yc; with Ry ≈ 2.497 and Yc = 1 the product is about 2.497 т/см².
            T_TEXT(" = " & OKRUGLENIE(Ry).ToString & "·" & Yc.ToString & " = " & OKRUGLENIE(Ry * Yc).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' The comparison sign comes from Δσ < 100, not from comparing the printed numbers, so
            ' exactly 100 % prints '>'.
            T_TEXT(IIf(Δσ < 100.0!, OKRUGLENIE(σ_Mx * α_f2 + σ_My * α_w2 + σ_Bw).ToString & " < " & OKRUGLENIE(Ry * Yc).ToString, OKRUGLENIE(σ_Mx * α_f2 + σ_My * α_w2 + σ_Bw).ToString & " > " & OKRUGLENIE(Ry * Yc).ToString), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
            TXTCRLF()
            'Процент использования
            'Увеличение шрифта Заголовков
            If (Δσ < 100) Then

                T_TEXTCOLOR("Условие (3) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
                T_TEXT("Процент использования сечения " & Math.Round(Δσ, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Условие (3) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
            End If

            '7. ВЫВОД ИНФОРМАЦИИ О ПРОЦЕНТАХ ИСПОЛЬЗОВАНИЯ
            'НОРМАЛЬНЫХ НАПРЯЖЕНИЙ
            '8. СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            '9. ПРИ ДЕЙСТВИИ ПОПЕРЕЧНОЙ СИЛЫ QX ВОЗНИКАЮТ КАСАТELЬНЫЕ НАПРЯЖЕНИЯ В СТЕНКЕ БАЛКИ,
            'А ПРИ ДЕЙСТВИИ ПОПЕРЕЧНОЙ СИЛЫ QY ВОЗНИКАЮТ КАСАТЕЛЬНЫЕ НАПРЯЖЕНИЯ В ПОЛКЕ БАЛКИ.
            'УСЛОВИЯ ПРОЧНОСТИ ДЛЯ ОПРЕДЕЛЕНИЯ ЭТИХ НАПРЯЖЕНИЙ ЗАПИШУТСЯ СЛЕДУЮЩИМ ОБРАЗОМ:
            '10. «ПРИ ДЕЙСТВИИ ПОПЕРЕЧНОЙ СИЛЫ QX УСЛОВИЕ ПРОЧНОСТИ ЗАПИШЕТСЯ В ВИДЕ ВЫРАЖЕНИЯ (4).»
            T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" условие прочности запишется в виде выражения (4).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            TXTCRLF()
            '11. ТЕКСТ ФОРМУЛЫ (4)
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTImagePaste(My.Resources.Resource1.png78, HorizontalAlignment.Center)
            TXTCRLF()
            '12. НАПИСАТЬ ЧТО ЗНАЧЕНИЕ Ry ВЗЯЛИ НА ОСНОВАНИИ ТАБЛИЦЫ И РАССЧИТАЛИ
            T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" согласно табл. 2 [1]: ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            ' Rs is printed as 0.58·Ry to match the factor used in R_002. The 0,58 in the text is
            ' typed separately, so both places have to change together.
            T_TEXT(" = 0,58·" & OKRUGLENIE(Ry).ToString & " = " & OKRUGLENIE(Rs).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            '13. ПОДСТАВЛЯЛЯЯ ДАННЫЕ В ФОРМУЛУ (4) ПОЛУЧИМ: ТЕ ПОЛУЧИМ ЗНАЧЕНИЕ A τ ху H R s γ с
            T_TEXT("При подстановке численных данных в формулу (4) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("xy", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_xy).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Rs).ToString & "·" & Yc.ToString & " = " & OKRUGLENIE(Rs * Yc).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' Same rule as check (3): the sign follows Δτ_xy < 100.
            T_TEXT(IIf(Δτ_xy < 100.0!, OKRUGLENIE(τ_xy).ToString & " < " & OKRUGLENIE(Rs * Yc).ToString, OKRUGLENIE(τ_xy).ToString & " > " & OKRUGLENIE(Rs * Yc).ToString), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
            TXTCRLF()
            'Процент использования
            'Увеличение шрифта Заголовков
            If (Δτ_xy < 100) Then

                T_TEXTCOLOR("Условие (4) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
                T_TEXT("Процент использования сечения " & Math.Round(Δτ_xy, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Условие (4) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
            End If
            '14. СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            '15. ПРИ ДЕЙСТВИИ ПОПЕРЕЧНОЙ СИЛЫ QY УСЛОВИЕ ПРОЧНОСТИ ЗАПИШЕТСЯ В ВИДЕ ВЫРАЖЕНИЯ (5).

            T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" условие прочности запишется в виде выражения (5).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            TXTCRLF()
            '16. ТЕКСТ ФОРМУЛЫ (5)
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTImagePaste(My.Resources.Resource1.png79, HorizontalAlignment.Center)
            TXTCRLF()
            '17. НАПИСАТЬ ЧТО ЗНАЧЕНИЕ Ry ВЗЯЛИ НА ОСНОВАНИИ ТАБЛИЦЫ И РАССЧИТАЛИ
            T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" согласно табл. 2 [1]: ", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58·" & OKRUGLENIE(Ry).ToString & " = " & OKRUGLENIE(Rs).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            '18. ПОДСТАВЛЯЛЯЯ ДАННЫЕ В ФОРМУЛУ (5) ПОЛУЧИМ: ТЕ ПОЛУЧИМ ЗНАЧЕНИЕ A τ ух H R s γ с
            T_TEXT("При подстановке численных данных в формулу (5) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("yx", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_yx).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Rs).ToString & "·" & Yc.ToString & " = " & OKRUGLENIE(Rs * Yc).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' For check (5) the sign follows Δτ_yx, whose limit is also Rs·Yc.
            T_TEXT(IIf(Δτ_yx < 100.0!, OKRUGLENIE(τ_yx).ToString & " < " & OKRUGLENIE(Rs * Yc).ToString, OKRUGLENIE(τ_yx).ToString & " > " & OKRUGLENIE(Rs * Yc).ToString), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
            TXTCRLF()
            'Процент использования
            'Увеличение шрифта Заголовков
            If (Δτ_yx < 100) Then

                T_TEXTCOLOR("Условие (5) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
                T_TEXT("Процент использования сечения " & Math.Round(Δτ_yx, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11)
                TXTCRLF()

            Else
                T_TEXTCOLOR("Условие (5) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
            End If
            '20. СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            '21. ПРИ ДЕЙСТВИИ МЕСТНОЙ СОСРЕДОТОЧЕННОЙ СИЛЫ F УСЛОВИЕ ПРОЧНОСТИ СТЕНКИ, НЕ УКРЕПЛЕННОЙ 
            '22. РЕБРАМИ ЖЕСТКОСТИ, ЗАПИШЕТСЯ В ВИДЕ ВЫРАЖЕНИЯ (6).

            T_TEXT("При действии местной сосредоточенной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            T_TEXT(" F", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_TEXT(" условие прочности стенки, не укрепленной ребрами жесткости, запишется в виде выражения (6).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            TXTCRLF()
            '23. ТЕКСТ ФОРМУЛЫ (6)
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTImagePaste(My.Resources.Resource1.png80, HorizontalAlignment.Center)
            TXTCRLF()
            '24. ПОДСТАВЛЯЛЯЯ ДАННЫЕ В ФОРМУЛУ (6) ПОЛУЧИМ: ТЕ ПОЛУЧИМ ЗНАЧЕНИЕ Aσ l o c , y H R y γ с
            'Если Есть локальный изгиб(Checked) от локальной нагрузки F
            'Проверка по Формуле (6)
            If (σ_loc_My <> 0) Then
                T_TEXT("При подстановке численных данных в формулу (6) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("loc,y", 11, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ_loc_My).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Ry).ToString & "·" & Yc.ToString & " = " & OKRUGLENIE(Ry * Yc).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT(IIf(Δσ_loc < 100.0!, OKRUGLENIE(σ_loc_My).ToString & " < " & OKRUGLENIE(Ry * Yc).ToString, OKRUGLENIE(σ_loc_My).ToString & " > " & OKRUGLENIE(Ry * Yc).ToString), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
                'Процент использования
                'Увеличение шрифта Заголовков
                If (Δσ_loc < 100) Then
                    T_TEXTCOLOR("Условие (6) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                    TXTCRLF()
                    T_TEXT("Процент использования сечения " & Math.Round(Δσ_loc, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11)
                    TXTCRLF()
                Else
                    T_TEXTCOLOR("Условие (6) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                    TXTCRLF()
                End If
            Else
                'В случае если локальная нагрузка не задана
                T_TEXT("Поскольку местная нагрузка отсутствует, то ", FontStyle.Regular, HorizontalAlignment.Left, 11)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12)
                T_SUB("loc,y", 11, FontStyle.Italic, -4)
                T_TEXT(" = 0", FontStyle.Regular, HorizontalAlignment.Left, 11)
                TXTCRLF()
                T_TEXTCOLOR("Условие (6) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
            End If
            '27. СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            '28. ПРИ ОДНОВРЕМЕННОМ ДЕЙСТВИИ В СТЕНКЕ БАЛКИ МОМЕНТОВ И ПОПЕРЕЧНОЙ СИЛЫ, ПЕРПЕНДИКУЛЯРНОЙ 
            '29. К ОСИ Х, УСЛОВИЕ ПРОЧНОСТИЗАПИШЕТСЯ В ВИДЕ ВЫРАЖЕНИЯ (7).

            T_TEXT("При одновременном действии в стенке балки моментов и поперечной силы, перпендикулярной к оси Х, условие прочности запишется в виде выражения (7).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            TXTCRLF()
            '30. ТЕКСТ ФОРМУЛЫ (7)
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTImagePaste(My.Resources.Resource1.png81, HorizontalAlignment.Center)
            TXTCRLF()
            '31. ПОДСТАВЛЯЛЯЯ ДАННЫЕ В ФОРМУЛУ (7) ПОЛУЧИМ: ТЕ ПОЛУЧИМ ЗНАЧЕНИЕ Σ σ τ xy 0, A x H 1,15 R y γ с
            T_TEXT("При подстановке численных данных в формулу (7) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            'ЗНАЧЕНИЕ Σσ И Ry * γc
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("0,х", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_τ_xy).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("1,15R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13)
            T_SUB("c", 10, FontStyle.Italic, -4)
            ' The 1.15 printed here has to match the 1.15 divisor in Δσ_τ_xy and Δσ_τ_yx. For
            ' example, 1.15·2.5·1 = 2.875 т/см².
            T_TEXT(" = 1,15·" & OKRUGLENIE(Ry).ToString & "·" & Yc.ToString & " = " & OKRUGLENIE(1.15 * Ry * Yc).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' With the example stress of 2.254 and limit of 2.875, the percentage is about 78.4,
            ' so '<' and the green line are printed.
            T_TEXT(IIf(Δσ_τ_xy < 100.0!, OKRUGLENIE(σ_τ_xy).ToString & " < " & OKRUGLENIE(1.15 * Ry * Yc).ToString, OKRUGLENIE(σ_τ_xy).ToString & " > " & OKRUGLENIE(1.15 * Ry * Yc).ToString), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
            TXTCRLF()
            'Процент использования
            'Увеличение шрифта Заголовков
            If (Δσ_τ_xy < 100) Then
                T_TEXTCOLOR("Условие (7) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
                T_TEXT("Процент использования сечения " & Math.Round(Δσ_τ_xy, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Условие (7) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
            End If
            '34. СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            '35. ПРИ ОДНОВРЕМЕННОМ ДЕЙСТВИИ В СТЕНКЕ БАЛКИ МОМЕНТОВ И ПОПЕРЕЧНОЙ СИЛЫ, ПЕРПЕНДИКУЛЯРНОЙ 
            '36. К ОСИ У, УСЛОВИЕ ПРОЧНОСТИ ЗАПИШЕТСЯ В ВИДЕ ВЫРАЖЕНИЯ (8).

            T_TEXT("При одновременном действии в стенке балки моментов и поперечной силы, перпендикулярной к оси Y, условие прочности запишется в виде выражения (8).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10)
            TXTCRLF()
            '37. ТЕКСТ ФОРМУЛЫ (8)
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTImagePaste(My.Resources.Resource1.png82, HorizontalAlignment.Center)
            TXTCRLF()
            '38. ПОДСТАВЛЯЛЯЯ ДАННЫЕ В ФОРМУЛУ (8) ПОЛУЧИМ: ТЕ ПОЛУЧИМ ЗНАЧЕНИЕ Σ σ τ у 0, A 1,15 R y γ с
            T_TEXT("При подстановке численных данных в формулу (8) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("0,у", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_τ_yx).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("1,15R", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = 1,15·" & OKRUGLENIE(Ry).ToString & "·" & Yc.ToString & " = " & OKRUGLENIE(1.15 * Ry * Yc).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' Check (8) uses the same limit as (7), so only τ_yx can make the two outcomes differ.
            T_TEXT(IIf(Δσ_τ_yx < 100.0!, OKRUGLENIE(σ_τ_yx).ToString & " < " & OKRUGLENIE(1.15 * Ry * Yc).ToString, OKRUGLENIE(σ_τ_yx).ToString & " > " & OKRUGLENIE(1.15 * Ry * Yc).ToString), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
            TXTCRLF()
            'Процент использования
            'Увеличение шрифта Заголовков
            If (Δσ_τ_yx < 100) Then
                T_TEXTCOLOR("Условие (8) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
                T_TEXT("Процент использования сечения " & Math.Round(Δσ_τ_yx, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Условие (8) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12)
                TXTCRLF()
            End If
            '39. 11.1 СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            '9. ЕСЛИ ХОТЬ ОДНО ИЗ УСЛОВИЙ ПРОЧНОСТИ НЕ УДОВЛЕТВОРЯЕТСЯ, ТО СЕЧЕНИЕ СЧИТАЕТСЯ НЕПРОЧНЫМ
            If (Δσ < 100 And Δτ_xy < 100 And Δτ_yx < 100 And Δσ_τ_xy < 100 And Δσ_τ_yx < 100 And Δσ_loc < 100) Then
                T_TEXTCOLOR("Все проверки прочности удовлетворены.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14)
                TXTCRLF()
                T_TEXTCOLOR("Прочность сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14)
                TXTCRLF()
                ' The nested My_Max calls fold all six percentages into one figure, which is
                ' printed only when every check has passed.
                T_TEXTCOLOR("Процент использования сечения: " & Math.Round(My_Max(My_Max(My_Max(My_Max(My_Max(Δσ, Δτ_xy), Δτ_yx), Δσ_τ_xy), Δσ_τ_yx), Δσ_loc), 1) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 11)
                TXTCRLF()
            Else
                'Увеличение шрифта Заголовков
                T_TEXTCOLOR("Прочность сечения не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14)
                TXTCRLF()
            End If
            '10. СТЕНКУ НЕТТО
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)

            ' Everything from the last '}' onward is dropped, and then the second resource text
            ' and a fresh '}' are appended to finish the document.
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) + My.Resources.Resource1.txt_002_02 + "}"
            ' Moves the caret to the start so the report is shown from its first line, then locks
            ' the box against editing.
            .RtfRep.SelectionStart = 0
            .RtfRep.ReadOnly = True

        End With
    End Sub
End Module
