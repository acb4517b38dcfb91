''' <summary>
''' Sizes the stiffening ribs of a welded built-up beam web and decides whether transverse or
''' longitudinal ribs are needed, and can write the whole calculation out as a report. R_010 reads
''' every input from Form10 and converts the stresses. It derives the slendernesses, rib spacing,
''' widths and thicknesses and the thickness of a single angle, and keeps them all in the module
''' fields. It then writes the verdict, the notes and rows 0 to 9 of ListView1 back to Form10.
''' Zapolnenie_Otcheta_010 calls R_010 first and prints the same fields into frmReport's rich text
''' box, between two resource fragments. Most decisions are coded twice, once to get the result and
''' once to word the report, so the two copies must change together.
''' </summary>
Module Module010
    ''' <summary>
    ''' Module-level state shared by R_010 and the report. Lengths are in cm, Ix in cm⁴, Mx in t·m,
    ''' Lef in m, and Ry and E in t/cm² after conversion. R_010 assigns every one of these fields on
    ''' each call, so nothing carries over from an earlier run.
    ''' </summary>
    Private H, Tw, Tf1, Tf2, Bf1, Bf2, CC, RR, Ix, γc, γp, Lef, Mx, Ry, E, H1, s As Single
    ''' <summary>
    ''' Flags taken from the four checkboxes. R_010 branches on each of them, and the report prints
    ''' a yes or no sentence for each, so they must describe the run that filled the other fields.
    ''' </summary>
    Private IsFrikcion, IsPodvijnaya, IsFLoc, IsPlity As Boolean
    ''' <summary>
    ''' Results derived by R_010. H_ef, Hw and h_schtrih are heights in cm, the λ values are
    ''' dimensionless because Ry/E is, Wx is in cm³, and the Br and Tr values are widths and
    ''' thicknesses of rib candidates in cm.
    ''' </summary>
    Private H_ef, Hw, h_schtrih, Otn_BfTf, λw, λb, λub, Wx, Br1, Br2, Tr1, Tr2, Bpr1, Bpr2 As Single
    ''' <summary>
    ''' Thicknesses in cm taken from the required-inertia rules. The Tr pair is for transverse ribs
    ''' and the Tpr pair for longitudinal ones. A suffix 1 means one-sided and 2 means two-sided.
    ''' </summary>
    Private Tpr1_tabl, Tpr2_tabl, Tr1_tabl, Tr2_tabl As Single
    ''' <summary>
    ''' Final values. The 0-suffixed copies are the ones written to ListView1 and printed as the
    ''' chosen maxima in the report. Index 1 is one-sided and index 2 is two-sided.
    ''' </summary>
    Private Br10, Br20, Tr10, Tr20, Tpr10, Tpr20, Bpr10, Bpr20 As Single
    ''' <summary>
    ''' Spacing of the transverse ribs in cm. Every branch of the spacing choice sets it to 2, 2.5
    ''' or 3 times H_ef, so A/H_ef is one of those three numbers.
    ''' </summary>
    Private A As Single
    ''' <summary>
    ''' Verdict flags. If either one is true, Label66 and the report headline turn red. Their
    ''' combination also decides which groups of ListView1 rows get values and which get dashes.
    ''' </summary>
    Private IsTrebPoper, IsTrebProdoln As Boolean
    ''' <summary>
    ''' Kept at module level so the report can print the thickness the search stopped at.
    ''' </summary>
    Private T_Ugolka As Single
    ''' <summary>
    ''' True only when the angle search reached its Exit For. When it is false, T_Ugolka holds the
    ''' value left after the last loop step, and the table and report print a fallback text instead.
    ''' </summary>
    Private IsUgolokNaiden As Boolean
    ''' <summary>
    ''' Five notes, index 0 to 4, written by R_010 and printed again by the report.
    ''' </summary>
    Private STR_Vnimanie(4) As String

    '    <<< Проверка (конструктивная + на общую устойчивость) стенки составной сварной шторки, подкрепленной поперечными ребрами жесткости >>>
    Public Sub R_010()
        ' R_010 returns nothing. Its results live in the module fields and in Label66, Label72 and
        ' ListView1 on Form10. Form10's controls are read and written directly throughout.
        With Form10
            ' Friction counts only when the checkbox is both checked and enabled, so a ticked but
            ' disabled box is ignored.
            IsFrikcion = IIf(.CHK_Frikcion.Checked = True And .CHK_Frikcion.Enabled = True, True, False)
            ' Unlike friction, these three flags ignore whether their checkbox is enabled.
            IsPodvijnaya = .CHK_PodvijnayaNagruzka.Checked
            IsFLoc = .CHK_FLoc.Checked
            IsPlity = .CHK_OpiraniePlit.Checked
            ' CSng narrows each control value to Single, so all later arithmetic and comparisons
            ' run in single precision.
            H = CSng(.N_h.Value)   '   см
            Tw = CSng(.N_Tw.Value)   '   см
            Tf1 = CSng(.N_Tf1.Value)   '   см
            Tf2 = CSng(.N_Tf2.Value)   '   см
            Bf1 = CSng(.N_Bf1.Value)   '   см
            ' Bf2 enters none of the calculations. It is only echoed in the report. Only Bf1 and
            ' Tf1 shape the flange terms.
            Bf2 = CSng(.N_Bf2.Value)   '   см
            CC = CSng(.N_C.Value)   '   см
            RR = CSng(.N_R.Value)   '   см
            Ix = CSng(.N_Ix.Value)   '   см4
            H1 = CSng(.N_h1.Value)   '   см
            ' Leg width of the single angle. It is used only by the angle-thickness search and
            ' printed only when CHK_Ugolok is ticked.
            s = CSng(.N_S.Value)   '  см
            γc = CSng(.N_γc.Value)
            γp = CSng(IIf(IsFrikcion = True, 1.2, 1))
            ' Kept in metres. λb multiplies it by 100 to bring it to cm before dividing by Bf1.
            Lef = CSng(.N_Lef.Value)  '  м
            ' Kept in t·m. Mx·100 is t·cm, so Mx·100/Wx/γc is a stress in t/cm², comparable with
            ' Ry. Example: Mx = 50 and Wx = 2500 give 5000/2500 = 2 t/cm² at γc = 1.
            Mx = CSng(.N_Mx.Value)  '  тм
            ' Ry and E are both divided by 98.1 (MPa per t/cm²), so the ratio Ry/E used in every
            ' slenderness does not depend on this conversion. The converted Ry matters only where
            ' it is compared with the stress from Mx in t·m. Example: 245 MPa becomes 2.497 t/cm²,
            ' and 206000 MPa becomes about 2100 t/cm².
            Ry = CSng(.N_Ry.Value / 98.1)   '   т/см2
            ' Example for the λ terms below: √(2.497/2100) ≈ 0.0345. This factor multiplies every
            ' slenderness and rib-thickness rule.
            E = CSng(.N_E.Value / 98.1)  '  т/см2
            '   1   Выполним расчет
            H_ef = H - Tf1 - Tf2 - 2 * RR   '   см
            ' Hw keeps the fillet radii that H_ef removes. Hw drives the rib widths, while H_ef
            ' drives the slenderness, the spacing and the required inertias. Example: H = 100, Tf1
            ' = Tf2 = 2 and RR = 1 give Hw = 96 and H_ef = 94.
            Hw = H - Tf1 - Tf2   '   см
            ' With the same example, 100 − 1 − 1 = 98 cm. λub uses this height as Bf1/h_schtrih,
            ' and the report compares h_schtrih/Bf1 with the range 1 to 6.
            h_schtrih = H - Tf1 / 2 - Tf2 / 2  '   см
            ' The report describes this as the section modulus at the top compressed fibre. H − CC
            ' is a divisor, and every stress ratio below depends on it.
            Wx = Ix / (H - CC)  '   см3
            λw = CSng(H_ef / Tw * Math.Sqrt(Ry / E))
            ' A flange width-to-thickness ratio below 15 is raised to 15 before use. Example: 20/2
            ' = 10 becomes 15. The report explains the same rule.
            Otn_BfTf = CSng(IIf(Bf1 / Tf1 < 15, 15, Bf1 / Tf1))
            λub = CSng(CSng(0.35 + 0.0032 * Otn_BfTf + Bf1 / h_schtrih * (0.76 - 0.02 * Otn_BfTf)) * γp * Math.Sqrt(Ry / (Mx * 100 / Wx / γc)))
            λb = CSng(Lef * 100 / Bf1 * Math.Sqrt(Ry / E))
            ' The branch is chosen by the exact combo text. Any text other than "1-й", including
            ' an empty one, falls to Case Else.
            Select Case .CMB_Class.Text
                ' λub falls as the bending stress Mx·100/Wx/γc rises, so a heavier moment makes
                ' the class-1 test λb ≤ λub harder to pass. Worked case: Bf1 = 20 and Tf1 = 2 give
                ' a ratio of 10, which is raised to 15. Then 0.35 + 0.048 + 0.204·(0.76 − 0.30) ≈
                ' 0.492. At a stress of 2 t/cm², √(2.497/2) ≈ 1.117, so λub ≈ 0.55.
                Case "1-й"
                    ' For class 1, a stable flange or a rigid deck allows the widest spacing,
                    ' 3·h_ef. The report repeats this choice and must be kept in step with it.
                    If λb <= λub Or IsPlity = True Then
                        ' Continuing the example: Lef = 3 m gives λb = 300/20·0.0345 ≈ 0.52. That
                        ' is no more than λub ≈ 0.55, so A = 3·94 = 282 cm. IsPlity alone also
                        ' reaches this line, whatever λb is.
                        A = 3 * H_ef
                    Else
                        ' Example: H_ef = 94 and Tw = 1 give λw = 94·0.0345 ≈ 3.24. That is at
                        ' least 3.2, so an unstable class-1 flange gets A = 188 cm.
                        If λw >= 3.2 Then
                            ' The 3.2 boundary is inclusive here, so λw exactly 3.2 takes the
                            ' tighter 2·h_ef spacing.
                            A = 2 * H_ef
                        Else
                            ' CSng is needed because 2.5·H_ef is a Double, and A is Single.
                            A = CSng(2.5 * H_ef)
                        End If
                    End If
                ' For other classes the spacing depends only on λw: 2·h_ef at 3.2 or more,
                ' otherwise 2.5·h_ef.
                Case Else
                    ' This branch ignores λb, λub and IsPlity, although λb and λub are still
                    ' computed and the report still prints how they compare.
                    If λw >= 3.2 Then
                        A = 2 * H_ef
                    Else
                        A = CSng(2.5 * H_ef)
                    End If
            End Select
            ' RadioButton1 is method 1: each rib width is at least the flange overhang (Bf1 −
            ' Tw)/2. The ×10 and /10 evaluate the width rule in mm and return cm. Example: Hw = 96
            ' gives 8.0 cm one-sided and 5.7 cm two-sided. With Bf1 = 20 and Tw = 1 the overhang
            ' of 9.5 cm wins both.
            If .RadioButton1.Checked = True Then
                ' Both overhang terms use Bf1 and Tw only, so both one-sided and two-sided widths
                ' share the same lower bound from the compressed flange.
                Br1 = My_Max((Hw * 10 / 24 + 40) / 10, Bf1 / 2 - Tw / 2)
                Br2 = My_Max((Hw * 10 / 30 + 25) / 10, Bf1 / 2 - Tw / 2)
                ' Longitudinal rib widths equal the transverse ones, as the fourth note says.
                Bpr1 = Br1
                ' The copies are taken after the width rule is applied, so under method 1 the
                ' longitudinal widths include the overhang too.
                Bpr2 = Br2
            Else
                ' Method 2 keeps the bare formula values. Example: Hw = 96 gives 960/24 + 40 = 80
                ' mm, or 8.0 cm, and 960/30 + 25 = 57 mm, or 5.7 cm.
                Br1 = CSng((Hw * 10 / 24 + 40) / 10)
                Br2 = CSng((Hw * 10 / 30 + 25) / 10)
                Bpr1 = Br1
                Bpr2 = Br2
            End If
            ' The rib thickness must be at least 2·b·√(Ry/E). Example: Br1 = 8 gives 2·8·0.0345 ≈
            ' 0.55 cm.
            Tr1 = CSng(2 * Br1 * Math.Sqrt(Ry / E))
            ' Example: Br2 = 5.7 gives 2·5.7·0.0345 ≈ 0.39 cm. The inertia rules below usually
            ' demand more for typical webs.
            Tr2 = CSng(2 * Br2 * Math.Sqrt(Ry / E))
            ' This is t·b³/3 = 3·h_ef·Tw³ solved for t, with the inertia taken about the web face.
            ' Example: h_ef = 94, Tw = 1, Br1 = 8 gives 9·94/512 ≈ 1.65 cm.
            Tr1_tabl = (9 * H_ef * Tw ^ 3) / (Br1 ^ 3)
            ' This is t·((2b + Tw)³ − Tw³)/12 = 3·h_ef·Tw³ solved for t, with the inertia taken
            ' about the web centre. The 36 is 3·12.
            Tr2_tabl = (36 * H_ef * Tw ^ 3) / ((2 * Br2 + Tw) ^ 3 - Tw ^ 3)
            ' Longitudinal rib thickness is picked by the ratio H1/H_ef. At or below 0.2 it uses
            ' (2.5 − 0.5·a/h_ef)·a²·Tw³/h_ef, at or above 0.3 it uses 1.5·h_ef·Tw³, and between
            ' them it interpolates via the 0.25 expression. Ratios outside 0.2–0.3 are held at the
            ' end values, which the third note in STR_Vnimanie warns about. The factor 3/Bpr1³
            ' (one-sided) or 12/((2·Bpr2 + Tw)³ − Tw³) (two-sided) turns the required inertia into
            ' a thickness, as for the transverse ribs. Example: h_ef = 94, Tw = 1, a = 235 gives
            ' 1.25·235²/94 ≈ 734 cm⁴, and with Bpr1 = 8 that is 734·3/512 ≈ 4.3 cm.
            If H1 / H_ef <= 0.2 Then
                ' Because A/H_ef is always 2, 2.5 or 3, the factor (2.5 − 0.5·a/h_ef) is 1.5, 1.25
                ' or 1.0 and never reaches zero. Bpr1 here is the width chosen by the active
                ' method.
                Tpr1_tabl = ((2.5 - 0.5 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 3 / Bpr1 ^ 3
                ' Two-sided example with a = 235, h_ef = 94 and Bpr2 = 5.7: the denominator is
                ' 12.4³ − 1 ≈ 1905.6, so 734·12/1905.6 ≈ 4.6 cm.
                Tpr2_tabl = ((2.5 - 0.5 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 12 / ((Bpr2 * 2 + Tw) ^ 3 - Tw ^ 3)
            Else
                ' Above 0.3 the required inertia no longer depends on the spacing A.
                If H1 / H_ef >= 0.3 Then
                    ' Example: 1.5·94·1³·3/8³ = 423/512 ≈ 0.83 cm. This comes out far thinner than
                    ' the ≤ 0.2 case for the same section.
                    Tpr1_tabl = CSng(1.5 * H_ef * Tw ^ 3 * 3 / Bpr1 ^ 3)
                    Tpr2_tabl = CSng(1.5 * H_ef * Tw ^ 3 * 12 / ((Bpr2 * 2 + Tw) ^ 3 - Tw ^ 3))
                Else
                    ' The (1.5 − 0.4·a/h_ef) expression is the 0.25 endpoint of both interpolation
                    ' intervals. An exact ratio of 0.25 takes this branch, since the test here is
                    ' ≤ 0.25 and the next branch starts above it.
                    If H1 / H_ef > 0.2 And H1 / H_ef <= 0.25 Then
                        ' L_Interp gets the ratio, the bounds 0.2 and 0.25, and the thicknesses at
                        ' those bounds. For a = 235 and Bpr1 = 8, the 0.25 end is
                        ' 0.5·55225/94·3/512 ≈ 1.72 cm against 4.3 cm at 0.2, so a ratio of 0.225
                        ' lands halfway, at about 3.0 cm. The factor (1.5 − 0.4·a/h_ef) is 0.7,
                        ' 0.5 or 0.3 for the three possible spacings.
                        Tpr1_tabl = L_Interp(H1 / H_ef, 0.2, 0.25, ((2.5 - 0.5 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 3 / Bpr1 ^ 3, _
                                            ((1.5 - 0.4 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 3 / Bpr1 ^ 3)
                        Tpr2_tabl = L_Interp(H1 / H_ef, 0.2, 0.25, ((2.5 - 0.5 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 12 / ((Bpr2 * 2 + Tw) ^ 3 - Tw ^ 3), _
                                            ((1.5 - 0.4 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 12 / ((Bpr2 * 2 + Tw) ^ 3 - Tw ^ 3))
                    Else
                        ' This interval runs from the 0.25 expression down to the spacing-free
                        ' value at 0.3. With the same numbers it falls from about 1.72 cm to about
                        ' 0.83 cm as the ratio goes from 0.25 to 0.3.
                        Tpr1_tabl = L_Interp(H1 / H_ef, 0.25, 0.3, ((1.5 - 0.4 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 3 / Bpr1 ^ 3, _
                                            1.5 * H_ef * Tw ^ 3 * 3 / Bpr1 ^ 3)
                        Tpr2_tabl = L_Interp(H1 / H_ef, 0.25, 0.3, ((1.5 - 0.4 * A / H_ef) * A ^ 2 * Tw ^ 3) / H_ef * 12 / ((Bpr2 * 2 + Tw) ^ 3 - Tw ^ 3), _
                                            1.5 * H_ef * Tw ^ 3 * 12 / ((Bpr2 * 2 + Tw) ^ 3 - Tw ^ 3))
                    End If
                End If
            End If
            ' Bpr10 and Bpr20 are copied from the transverse widths, not from Bpr1 and Bpr2. The
            ' two sources are equal here.
            Br10 = Br1  '  см
            ' The two-sided width feeds both the table's row 1 and the right-hand side of the
            ' angle search.
            Br20 = Br2  ' см
            Bpr10 = Br10    '   см
            ' These are the widths printed in rows 5 and 6 of ListView1 when longitudinal ribs are
            ' required.
            Bpr20 = Br20    '   см

            '   моя добавка
            Tr10 = CSng(My_Max(Tr1, Tr1_tabl))    '   см
            ' Example: Tr2 ≈ 0.39 against Tr2_tabl = 36·94/1905.6 ≈ 1.78 gives Tr20 ≈ 1.78 cm, so
            ' the inertia rule governs here.
            Tr20 = CSng(My_Max(Tr2, Tr2_tabl))    '   см

            ' The longitudinal thicknesses come from the inertia rule alone.
            Tpr10 = Tpr1_tabl   '   см
            ' These thicknesses skip the 2·b·√(Ry/E) rule that the transverse ribs take through
            ' My_Max.
            Tpr20 = Tpr2_tabl   '   см

            '   2   Выполним расчет толщин одиночного уголка в качестве ребра жесткости
            IsUgolokNaiden = False
            ' T_Ugolka is a Single stepped by 0.1, so its values carry small rounding drift. They
            ' are rounded to one decimal before display. Example: s = 8 against a required
            ' 1.78·(12.4³ − 1)/12 ≈ 283 cm⁴ fails at 1.6, where the left side is about 282, and
            ' passes at about 1.7, where it is about 300.
            For T_Ugolka = 0.2 To 10 Step 0.1
                ' The right side uses the two-sided results Br20 and Tr20. The width method chosen
                ' by RadioButton1 therefore flows straight into the angle thickness, which is what
                ' the fifth note in STR_Vnimanie describes.
                If T_Ugolka * (s ^ 3 + s * T_Ugolka ^ 2 - T_Ugolka ^ 3) / 3 >= (Tr20 * (Br20 * 2 + Tw) ^ 3 - Tr20 * Tw ^ 3) / 12 Then ' см4
                    ' The flag is set only on this line, and Exit For leaves T_Ugolka at the first
                    ' thickness that satisfies the inequality.
                    IsUgolokNaiden = True
                    Exit For
                End If
            Next
            '   3   Выполним сравнение условной гибкости стенки с предельной условной гибкостью, при которой требуется установка продольного ребра
            ' При проверке выполняется допущение, что κτ=0. Т.е. учитывается работа стенки только на чистый изгиб
            IsTrebProdoln = IIf(λw > 5.5 * Math.Sqrt(Ry / (Mx * 100 / Wx / γc)), True, False)

            '   2   Проверка условной гибкости относительно предельно допустимого её значения
            If .CMB_Class.Text = "2-й или 3-й" Or IsFLoc = True Then  '   для балок 2-го класса и испытывающих локальные сосредоточенные нагрузки необходимо устанавливать в обязательном порядке
                ' Only the exact combo text "2-й или 3-й", or any local load, forces transverse
                ' ribs whatever λw is. Combo text that is neither value gets class-2 spacing above
                ' but class-1 rules here. IsTrebProdoln, set just above, is independent of this
                ' branch. Example: at a stress of 2 t/cm² the threshold is 5.5·1.117 ≈ 6.15, so λw
                ' = 3.24 needs no longitudinal rib.
                IsTrebPoper = True
            Else
                ' Both limits are strict, so λw exactly 2.2 with a moving load, or exactly 3.2
                ' without one, does not require ribs.
                If IsPodvijnaya = True Then
                    '   для балок 1-го класса требуется устанавливать при условной гибкости больше 2.2 при наличии подвижных нагрузок на балку
                    If λw > 2.2 Then
                        ' Example: λw = 2.5 with a moving load on a class-1 beam exceeds 2.2, so
                        ' transverse ribs are required.
                        IsTrebPoper = True
                    Else
                        ' With a moving load this else branch also covers λw exactly 2.2.
                        IsTrebPoper = False
                    End If
                ElseIf λw > 3.2 Then    '   если подвижная нагрузка на балку отсутствует, то требуется устанавливать при условной гибкости больше 3.2
                    ' Example: λw = 3.24 with no moving load exceeds 3.2, so transverse ribs are
                    ' required, even though the spacing branch above already treated 3.2 as
                    ' inclusive.
                    IsTrebPoper = True
                Else
                    ' Example: λw = 3.0 with no moving load and no local force leaves IsTrebPoper
                    ' false.
                    IsTrebPoper = False
                End If
            End If
        '   Вывод заключения относительно необходимости установки поперечных ребер
            .Label66.Text = IIf(IsTrebPoper = True Or IsTrebProdoln = True, _
                                    "Ребра жесткости: ТРЕБУЮТСЯ!", _
                                    "Ребра жесткости: НЕ ТРЕБУЮТСЯ!")
            ' IIf returns Object and evaluates both arms, so the chosen Color reaches ForeColor
            ' through an implicit conversion.
            .Label66.ForeColor = IIf((IsTrebPoper = True Or IsTrebProdoln = True), Color.Red, Color.DarkGreen)

            ' These notes are fixed text. The report prints them again, so it relies on R_010
            ' having run first.
            STR_Vnimanie(0) = "* При наличии сосредоточенной нагрузки поперечные ребра необходимо устанавливать всегда под этой нагрузкой."
            ' The notes are rewritten with the same text on every call, so the report can print
            ' them right after R_010 runs.
            STR_Vnimanie(1) = "* Необходимость установки продольного ребра, если оно не требуется согласно настоящему расчету, следует проверить расчетом общей устойчивости балки и ее стенки."
            STR_Vnimanie(2) = "* Наиболее точные результаты расчета по определению размеров продольного ребра имеют место при 0,2 ≤ h1/hef ≤ 0,3 (согласно табл. 19 [1])."
            STR_Vnimanie(3) = "* Ширина продольного ребра (при его наличии) принимается равной требуемой ширине поперечных ребер."
            STR_Vnimanie(4) = "** Вычисление толщины полки уголка, применяемого в виде ребра жесткости, может быть некорректной, если выбран метод расчета № 1 (значения получаются сильно завышенными ввиду того, что уголок подбирается, исходя из подобранной ширины поперечных ребер жесткости, которая - согласно указанному методу расчету - изначально выше минимально требуемых значений, т.к. привязана к вылету пояса балки). Для корректного вычисления ИМЕННО толщины полки уголка (при желании выставить уголок в качестве ребер жесткости) следует выбирать метод расчета № 2."

            ' Joins all five notes with vbNewLine into one label. The order here matches the order
            ' the report prints them in.
            .Label72.Text = STR_Vnimanie(0) & vbNewLine & STR_Vnimanie(1) & vbNewLine & STR_Vnimanie(2) & vbNewLine & STR_Vnimanie(3) & vbNewLine & STR_Vnimanie(4)
            '       вывод расчетных значений
            If IsTrebPoper = True And IsTrebProdoln = False Then
                ' Only transverse ribs are needed, so rows 0 to 4 get A, Br20, Br10, Tr20 and Tr10
                ' and rows 5 to 8 get dashes. Odd rows 1, 3, 5 and 7 hold two-sided values and
                ' even rows 2, 4, 6 and 8 one-sided ones. Math.Round rounds halves to even by
                ' default, so 2.25 shows as 2.2.
                .ListView1.Items(0).SubItems(2).Text = CStr(Math.Round(A, 1))
                .ListView1.Items(1).SubItems(2).Text = CStr(Math.Round(Br20, 1))
                .ListView1.Items(2).SubItems(2).Text = CStr(Math.Round(Br10, 1))
                .ListView1.Items(3).SubItems(2).Text = CStr(Math.Round(Tr20, 1))
                .ListView1.Items(4).SubItems(2).Text = CStr(Math.Round(Tr10, 1))
                .ListView1.Items(5).SubItems(2).Text = "-"
                .ListView1.Items(6).SubItems(2).Text = "-"
                .ListView1.Items(7).SubItems(2).Text = "-"
                .ListView1.Items(8).SubItems(2).Text = "-"
            Else
                If IsTrebPoper = False And IsTrebProdoln = True Then
                    ' Only longitudinal ribs are needed, so rows 5 to 8 get Bpr20, Bpr10, Tpr20
                    ' and Tpr10, and the transverse rows 0 to 4 are dashed.
                    .ListView1.Items(0).SubItems(2).Text = "-"
                    .ListView1.Items(1).SubItems(2).Text = "-"
                    .ListView1.Items(2).SubItems(2).Text = "-"
                    .ListView1.Items(3).SubItems(2).Text = "-"
                    .ListView1.Items(4).SubItems(2).Text = "-"
                    .ListView1.Items(5).SubItems(2).Text = CStr(Math.Round(Bpr20, 1))
                    .ListView1.Items(6).SubItems(2).Text = CStr(Math.Round(Bpr10, 1))
                    .ListView1.Items(7).SubItems(2).Text = CStr(Math.Round(Tpr20, 1))
                    .ListView1.Items(8).SubItems(2).Text = CStr(Math.Round(Tpr10, 1))
                Else
                    If IsTrebPoper = False And IsTrebProdoln = False Then
                        ' Neither kind is required, so every dimension row shows a dash. Row 9 is
                        ' handled separately below.
                        .ListView1.Items(0).SubItems(2).Text = "-"
                        .ListView1.Items(1).SubItems(2).Text = "-"
                        .ListView1.Items(2).SubItems(2).Text = "-"
                        .ListView1.Items(3).SubItems(2).Text = "-"
                        .ListView1.Items(4).SubItems(2).Text = "-"
                        .ListView1.Items(5).SubItems(2).Text = "-"
                        .ListView1.Items(6).SubItems(2).Text = "-"
                        .ListView1.Items(7).SubItems(2).Text = "-"
                        .ListView1.Items(8).SubItems(2).Text = "-"
                    Else
                        ' Reached only when both flags are true, which is the single combination
                        ' the three tests above leave out. All nine dimension rows get values.
                        .ListView1.Items(0).SubItems(2).Text = CStr(Math.Round(A, 1))
                        .ListView1.Items(1).SubItems(2).Text = CStr(Math.Round(Br20, 1))
                        .ListView1.Items(2).SubItems(2).Text = CStr(Math.Round(Br10, 1))
                        .ListView1.Items(3).SubItems(2).Text = CStr(Math.Round(Tr20, 1))
                        .ListView1.Items(4).SubItems(2).Text = CStr(Math.Round(Tr10, 1))
                        .ListView1.Items(5).SubItems(2).Text = CStr(Math.Round(Bpr20, 1))
                        .ListView1.Items(6).SubItems(2).Text = CStr(Math.Round(Bpr10, 1))
                        .ListView1.Items(7).SubItems(2).Text = CStr(Math.Round(Tpr20, 1))
                        .ListView1.Items(8).SubItems(2).Text = CStr(Math.Round(Tpr10, 1))
                    End If
                End If
            End If
            ' T_Ugolka is always computed but is shown only when the angle option is ticked.
            If .CHK_Ugolok.Checked = True Then
                ' Row 9 shows the rounded angle thickness, or "> 10" when the search never exited.
                ' IIf evaluates both arms, so the rounding runs even when the fallback text is
                ' shown.
                .ListView1.Items(9).SubItems(2).Text = IIf(IsUgolokNaiden = True, CStr(Math.Round(T_Ugolka, 1)), "> 10")
            Else
                ' With the option off, the row is dashed even though the search above still ran.
                .ListView1.Items(9).SubItems(2).Text = "-"
            End If
            '   при односторонних поперечных ребрах и наличии уголков приварки пером последние отличаются только толщиной
            If Left(.Label10.Text, 1) = "Ш" Then
                ' When Label10's text starts with that letter, the odd rows holding two-sided
                ' values (1, 3, 5 and 7) are blanked. This runs after the verdict branches, so it
                ' overrides whatever they wrote there.
                .ListView1.Items(1).SubItems(2).Text = "-"
                .ListView1.Items(3).SubItems(2).Text = "-"
                .ListView1.Items(5).SubItems(2).Text = "-"
                .ListView1.Items(7).SubItems(2).Text = "-"
            End If
        End With
        '   при отсутствии подвижных нагрузок на поясе и одновременном наличии локальных усилий условная гибкость стенки не должна превышать 2.2
        If IsFLoc = True And Form10.CMB_Class.Text <> "2-й или 3-й" And λw < 2.2 Then
            ' This runs outside the With block, so Form10 is named explicitly. A local load always
            ' sets IsTrebPoper, so row 0 already holds the spacing here, and this text replaces
            ' it. Example: class 1, a local load and λw = 2.0 show "под нагрузкой" in row 0.
            Form10.ListView1.Items(0).SubItems(2).Text = "под нагрузкой"
        End If
    End Sub

    ''' <summary>
    ''' Builds the report. R_010 runs first, so every module field read below is current, and
    ''' Form10's label and table are refreshed as a side effect.
    ''' </summary>
    Public Sub Zapolnenie_Otcheta_010()
        ' The call recomputes every field and refreshes Form10, so the report never prints values
        ' from an earlier run or from inputs edited since.
        R_010()
        ' All report output goes to frmReport.RtfRep. The form's inputs are read through explicit
        ' Form10 references inside this block.
        With frmReport
            ' The box is writable only while the report is assembled and is locked again at the
            ' end.
            .RtfRep.ReadOnly = False
            ' Clearing first means nothing from an earlier report survives before the header
            ' resource is loaded.
            .RtfRep.Clear()
            ' A closing brace is appended so the Rtf text ends as a complete group. The final
            ' splice cuts at the last brace and inserts the closing resource before a new one.
            .RtfRep.Rtf = My.Resources.Resource1.txt_010_01 & "}"
            ' From here each line of the report is built in reading order. A symbol call is
            ' followed by its subscript or superscript call and then by the value text, with
            ' TXTCRLF ending each line.
            TXTCRLF()
            ' Label10 and the combo text are printed verbatim, so the report shows exactly the
            ' section and class strings that R_010 branched on.
            T_TEXT("Расчетное сечение: " & Form10.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Класс балки: " & Form10.CMB_Class.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' Each of the four flags prints exactly one of two fixed sentences, echoing the inputs
            ' before any numbers appear.
            If IsFrikcion = True Then
                T_TEXT("Балка имеет фрикционные поясные соединения.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Балка не имеет фрикционных поясных соединений.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            If IsPodvijnaya = True Then
                T_TEXT("Балка испытывает подвижную нагрузку.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Балка не испытывает подвижную нагрузку.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            If IsFLoc = True Then
                T_TEXT("Балка испытывает локальное сосредоточенное усилие.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Балка не испытывает локальное сосредоточенное усилие.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            If IsPlity = True Then
                T_TEXT("На балку опирается сплошной жесткий настил (плиты).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("На балку не опирается сплошной жесткий настил (плиты).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' Inputs are printed with ToString, unrounded and with the current culture's decimal
            ' separator. Derived values further down pass through OKRUGLENIE instead.
            T_TEXT(" = " & H.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT(" = " & Tf1.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            T_TEXT(" = " & Tf2.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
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
            ' The unit is written as plain text and T_UP then adds the raised 4, forming cm⁴. The
            ' same pattern builds t/cm² and cm³ below.
            T_TEXT(" = " & Ix.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & H1.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' Printed only when the angle option is ticked, matching row 9 of ListView1 and the
            ' angle section later in the report.
            If Form10.CHK_Ugolok.Checked = True Then
                T_TEXT("s", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" = " & s.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Mx.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            ' Prints the MPa input next to its t/cm² value, so the 98.1 conversion can be checked
            ' by hand.
            T_TEXT(" = " & Form10.N_Ry.Value.ToString & " МПа = " & OKRUGLENIE(Ry).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' The raised 2 completes the t/cm² unit begun in the text just before it.
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("E", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' E is printed the same way as Ry. Both show the MPa input next to the converted
            ' value.
            T_TEXT(" = " & Form10.N_E.Value.ToString & " МПа = " & OKRUGLENIE(E).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("c", 10, FontStyle.Italic, -4)
            ' γc is printed as entered. It appears again only inside the stress term of λub and
            ' the longitudinal threshold.
            T_TEXT(" = " & γc.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' The printed 1,2 and 1 are typed by hand and must match the γp values set in R_010.
            If IsFrikcion = True Then
                T_TEXT("Поскольку балка имеет фрикционные поясные соединения, то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                T_SUB("p", 10, FontStyle.Italic, -4)
                T_TEXT(" = 1,2.", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку балка не имеет фрикционных поясных соединений, то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                T_SUB("p", 10, FontStyle.Italic, -4)
                T_TEXT(" = 1.", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                TXTCRLF()
            End If
            ' Printed in metres, as entered. λb converts it internally.
            T_TEXT("L", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Lef.ToString & " м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            ' The text shows RadioButton2's label whenever RadioButton1 is not checked, mirroring
            ' the If/Else in R_010.
            T_TEXT("Выбранный метод расчета: " & IIf(Form10.RadioButton1.Checked = True, Form10.RadioButton1.Text, Form10.RadioButton2.Text), FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Расчет", FontStyle.Bold + FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Полная высота стенки ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = h - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT(" - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            ' The formula echoes the raw inputs joined with &. Example: "100 - 2 - 2 = 96".
            T_TEXT(" = " & H & " - " & Tf1 & " - " & Tf2 & " = " & OKRUGLENIE(Hw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Согласно п. 7.3.1 [1] рабочая высота стенки ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            T_TEXT(" = h - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT(" - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            T_TEXT(" - 2R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' Example: "100 - 2 - 2 - 2∙1 = 94". This is the value that the spacing and all the
            ' inertia rules are built on.
            T_TEXT(" = " & H & " - " & Tf1 & " - " & Tf2 & " - 2∙" & RR & " = " & OKRUGLENIE(H_ef), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Расстояние между осями поясов ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("h'", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = h - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("1", 10, FontStyle.Italic, -7)
            T_TEXT("/2 - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_SUB("2", 10, FontStyle.Italic, -7)
            ' Example: "100 - 2/2 - 2/2 = 98".
            T_TEXT("/2 = " & H & " - " & Tf1 & "/2 - " & Tf2 & "/2 = " & OKRUGLENIE(h_schtrih), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Момент сопротивления сечения, вычисленный для верхней (сжатой) крайней точки пояса: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT("/ (h - c) = ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' Only the result is shown. The Ix and H − c values going into it are not substituted
            ' into the printed formula.
            T_TEXT(OKRUGLENIE(Wx), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Условная гибкость стенки (п. 8.5.1 [1]) определяется по формуле (1):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' The formula image is followed by the computed λw in bold, the value that every later
            ' threshold test compares.
            TXTImagePaste(My.Resources.Resource1.png214, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Bold + FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(λw), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' h'/bf1 outside the range 1 to 6 only adds a warning. The calculation itself is
            ' unchanged.
            If h_schtrih / Bf1 < 1 Then
                ' Example: h' = 98 and Bf1 = 20 give 4.9, so neither range warning prints.
                T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_TEXTCOLOR("h' / b", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & h_schtrih & " / " & Bf1 & " = " & OKRUGLENIE(h_schtrih / Bf1) & " < 1", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                T_TEXT(", то расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к ширине ее пояса не входит в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            End If
            ' Only a warning. λub still uses Bf1/h_schtrih as computed.
            If h_schtrih / Bf1 > 6 Then
                T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_TEXT("h' / b", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & h_schtrih & " / " & Bf1 & " = " & OKRUGLENIE(h_schtrih / Bf1) & " > 6", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                T_TEXT(", то расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к ширине ее пояса не входит в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("Отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            ' This prints the actual ratio. The floored Otn_BfTf appears only in the sentence that
            ' follows.
            T_TEXT(" = " & Bf1 & " / " & Tf1 & " = " & OKRUGLENIE(Bf1 / Tf1), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' Mirrors the floor of 15 applied to Otn_BfTf.
            If Bf1 / Tf1 < 15 Then
                ' Example: 20/2 = 10 prints "10 < 15", and the value 15 is used in λub.
                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Bf1 / Tf1) & " < 15", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то, исходя из указаний прим. к табл. 11 [1], данное отношение принимаем равным 15.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                ' Here the ratio is printed twice, once as the actual value and once as Otn_BfTf,
                ' and the two are equal.
                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Bf1 / Tf1) & " ≥ 15", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то, исходя из указаний прим. к табл. 11 [1], данное отношение принимаем равным его фактическому значению, т.е. ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(OKRUGLENIE(Otn_BfTf), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If
            ' A ratio above 35 only adds a warning. Otn_BfTf keeps its actual value.
            If Bf1 / Tf1 > 35 Then
                ' Example: Bf1 = 40 and Tf1 = 1 give 40 > 35, which prints the warning, while λub
                ' still uses 40.
                T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Bf1 / Tf1) & " > 35", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                T_TEXT(", то расчет может быть некорректным, т.к. данное отношение не входит в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("Допускаемое значение гибкости пояса определим по формуле (1), где в качестве размеров пояса подставляем размеры верхнего (сжатого) пояса:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' The image for λub's formula is followed by its value. λub is then compared with λb
            ' in the spacing section.
            TXTImagePaste(My.Resources.Resource1.png155, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ub", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(λub), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Условная гибкость сжатого пояса определяется по формуле (2), где в качестве размеров пояса подставляем размеры верхнего (сжатого) пояса::", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' The image for λb's formula is followed by its value, computed from Lef in cm and
            ' Bf1.
            TXTImagePaste(My.Resources.Resource1.png157, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("b", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(λb), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Выполним расчет характеристик ребер поперечных и продольных жесткости, после чего определим необходимость их установки.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' Mirrors the spacing choice in R_010 and must stay in step with it. Class 1 tests λb
            ' ≤ λub before the deck, and both paths give 3·h_ef.
            Select Case Form10.CMB_Class.Text
                ' Only the exact text "1-й" reaches this branch, the same test R_010 uses.
                Case "1-й"
                    ' Example: λb 0.52 ≤ λub 0.55 prints this sentence with a = 3∙94 = 282.
                    If λb <= λub Then
                        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("b", 10, FontStyle.Italic, -4)
                        T_TEXT(" = " & OKRUGLENIE(λb) & " ≤ λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("ub", 10, FontStyle.Italic, -4)
                        T_TEXT(" = " & OKRUGLENIE(λub), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_TEXT(", поэтому шаг поперечных ребер принимается равным ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                        T_TEXT("a = 3h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("ef", 10, FontStyle.Italic, -4)
                        T_TEXT(" = 3∙" & OKRUGLENIE(H_ef) & " = " & OKRUGLENIE(A) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        TXTCRLF()
                    Else
                        ' Reached only when λb > λub, so this deck sentence prints only when the
                        ' flange test failed.
                        If IsPlity = True Then
                            T_TEXT("На балку опирается сплошной жесткий настил (плиты), поэтому шаг поперечных ребер принимается равным ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                            T_TEXT("a = 3h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                            T_SUB("ef", 10, FontStyle.Italic, -4)
                            T_TEXT(" = 3∙" & OKRUGLENIE(H_ef) & " = " & OKRUGLENIE(A) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                            TXTCRLF()
                        Else
                            ' The inclusive 3.2 boundary matches R_010, so λw = 3.2 prints "≥ 3,2"
                            ' with a = 2h_ef.
                            If λw >= 3.2 Then
                                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("b", 10, FontStyle.Italic, -4)
                                T_TEXT(" = " & OKRUGLENIE(λb) & " > λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("ub", 10, FontStyle.Italic, -4)
                                T_TEXT(", ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("w", 10, FontStyle.Italic, -4)
                                T_TEXT(" = " & OKRUGLENIE(λw) & " ≥ 3,2", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_TEXT(", класс балки - 1-й, поэтому шаг поперечных ребер принимается равным ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                                T_TEXT("a = 2h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("ef", 10, FontStyle.Italic, -4)
                                T_TEXT(" = 2∙" & OKRUGLENIE(H_ef) & " = " & OKRUGLENIE(A) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                TXTCRLF()
                            Else
                                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("b", 10, FontStyle.Italic, -4)
                                T_TEXT(" = " & OKRUGLENIE(λb) & " > λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("ub", 10, FontStyle.Italic, -4)
                                T_TEXT(", ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("w", 10, FontStyle.Italic, -4)
                                T_TEXT(" = " & OKRUGLENIE(λw) & " < 3,2", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_TEXT(", класс балки - 1-й, поэтому шаг поперечных ребер принимается равным ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                                T_TEXT("a = 2,5h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                T_SUB("ef", 10, FontStyle.Italic, -4)
                                T_TEXT(" = 2,5∙" & OKRUGLENIE(H_ef) & " = " & OKRUGLENIE(A) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                                TXTCRLF()
                            End If
                        End If
                    End If
                Case Else
                    ' Any class text other than "1-й" is described here as 2-й или 3-й, because
                    ' the spacing in R_010 treats it the same way.
                    If λw >= 3.2 Then
                        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("b", 10, FontStyle.Italic, -4)
                        ' The λb and λub comparison is printed for information only. In this
                        ' branch it does not change A.
                        T_TEXT(" = " & OKRUGLENIE(λb) & IIf(λb <= λub, " ≤ λ", " > λ"), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("ub", 10, FontStyle.Italic, -4)
                        T_TEXT(", ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("w", 10, FontStyle.Italic, -4)
                        T_TEXT(" = " & OKRUGLENIE(λw) & " ≥ 3,2", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_TEXT(", класс балки - 2-й или 3-й, поэтому шаг поперечных ребер принимается равным ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                        T_TEXT("a = 2h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("ef", 10, FontStyle.Italic, -4)
                        T_TEXT(" = 2∙" & OKRUGLENIE(H_ef) & " = " & OKRUGLENIE(A) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        TXTCRLF()
                    Else
                        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("b", 10, FontStyle.Italic, -4)
                        T_TEXT(" = " & OKRUGLENIE(λb) & IIf(λb <= λub, " ≤ λ", " > λ"), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("ub", 10, FontStyle.Italic, -4)
                        T_TEXT(", ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("w", 10, FontStyle.Italic, -4)
                        T_TEXT(" = " & OKRUGLENIE(λw) & " < 3,2", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_TEXT(", класс балки - 2-й или 3-й, поэтому шаг поперечных ребер принимается равным ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                        T_TEXT("a = 2,5h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        T_SUB("ef", 10, FontStyle.Italic, -4)
                        T_TEXT(" = 2,5∙" & OKRUGLENIE(H_ef) & " = " & OKRUGLENIE(A) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                        TXTCRLF()
                    End If
            End Select
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            ' Mirrors the width method in R_010. Under method 1 the printed widths may be the
            ' overhang rather than the formula values.
            If Form10.RadioButton1.Checked = True Then
                ' Under method 1 the report lists both candidate widths and then the larger one
                ' that R_010 kept.
                T_TEXT("Т.к. выбранный метод расчета предполагает вылет ребер принимать не менее величины свеса сжатого пояса, то найдем  максимальное значение ширины ребер, исходя из указанной предпосылки.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("Исходя из минимальной требуемой ширины поперечных ребер (п. 8.5.9 [1]):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("При односторонних поперечных ребрах:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r1", 10, FontStyle.Italic, -4)
                T_TEXT(" = (10H", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                ' These print the formula values directly, because Br1 may already hold the
                ' overhang.
                T_TEXT("/24 + 40)/10 = " & OKRUGLENIE((Hw * 10 / 24 + 40) / 10) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("При двухсторонних поперечных ребрах:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r2", 10, FontStyle.Italic, -4)
                T_TEXT(" = (10H", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT("/30 + 25)/10 = " & OKRUGLENIE((Hw * 10 / 30 + 25) / 10) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("Исходя из величины свеса сжатого пояса:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r1", 10, FontStyle.Italic, -4)
                T_TEXT(" = (B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(")/2 = " & OKRUGLENIE(Bf1 / 2 - Tw / 2) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r2", 10, FontStyle.Italic, -4)
                T_TEXT(" = (B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Italic, -4)
                T_TEXT(" - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(")/2 = " & OKRUGLENIE(Bf1 / 2 - Tw / 2) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("Наибольшие значения соответственно для односторонних и двухсторонних поперечных ребрах:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r1", 10, FontStyle.Italic, -4)
                ' Br1 is the value after My_Max. Example: 8.0 cm from the formula against a 9.5 cm
                ' overhang prints 9.5.
                T_TEXT(" = " & OKRUGLENIE(Br1) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r2", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Br2) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("Ширину продольных ребер принимаем равной ширине поперечных:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("pr1", 10, FontStyle.Italic, -4)
                ' Printed from Br1 rather than Bpr1. The two are equal by construction in R_010.
                T_TEXT(" = " & OKRUGLENIE(Br1) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("pr2", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Br2) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                ' Under method 2 the formula values are the final widths, so no overhang lines are
                ' printed.
                T_TEXT("Т.к. выбранный метод расчета предполагает вылет ребер принимать равным минимально требуемой величине (п. 8.5.9 [1]), то найдем эту величину.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("При односторонних поперечных ребрах:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r1", 10, FontStyle.Italic, -4)
                T_TEXT(" = (10H", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT("/24 + 40)/10 = " & OKRUGLENIE((Hw * 10 / 24 + 40) / 10) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("При двухсторонних поперечных ребрах:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("r2", 10, FontStyle.Italic, -4)
                T_TEXT(" = (10H", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT("/30 + 25)/10 = " & OKRUGLENIE((Hw * 10 / 30 + 25) / 10) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("Ширину продольных ребер принимаем равной ширине поперечных:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("pr1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Br1) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("pr2", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Br2) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If

            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Исходя из минимально требуемой толщины поперечных ребер (п. 8.5.9 [1]), получим данную толщину по формуле (3):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png266, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r1", 10, FontStyle.Italic, -4)
            ' These are the 2·b·√(Ry/E) thicknesses, before the inertia rule is applied.
            T_TEXT(" = " & OKRUGLENIE(Tr1) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r2", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Tr2) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Исходя из минимально требуемой толщины поперечных ребер, вычисляя их требуемый момент инерции (табл. 19 [1]) - для односторонних ребер относительно оси, совпадающей с ближайшей к ребру гранью стенки, для двухсторонних - относительно центра тяжести стенки, получим данную толщину по формулам (4) и (5) соответственно для одно- и двухсторонних поперечных ребер:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' Two images follow, one for each formula: (4) for one-sided ribs and (5) for
            ' two-sided ribs, in the order their results are printed.
            TXTImagePaste(My.Resources.Resource1.png267, HorizontalAlignment.Center)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png268, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r1", 10, FontStyle.Italic, -4)
            ' Example from the same section: Tr1_tabl = 9·94/512 ≈ 1.65 cm for Br1 = 8.
            T_TEXT(" = " & OKRUGLENIE(Tr1_tabl) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r2", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Tr2_tabl) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' Prints Tr10 and Tr20, the larger of the two thickness rules shown above.
            T_TEXT("Максимальные значения, из вычисленных:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r1", 10, FontStyle.Italic, -4)
            ' Example: the larger of 0.55 and 1.65 is 1.65 cm. These are the values placed in rows
            ' 3 and 4 of the table.
            T_TEXT(" = " & OKRUGLENIE(Tr10) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("r2", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Tr20) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT("/h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            ' The printed ratio is rounded, but the branch in R_010 used the unrounded ratio, so a
            ' value shown as 0,2 may still have interpolated.
            T_TEXT(" = " & OKRUGLENIE(H1) & "/" & OKRUGLENIE(H_ef) & " = " & OKRUGLENIE(H1 / H_ef), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Исходя из полученного отношения и применяя его к данным табл. 19 [1] для вычисления толщины продольных ребер, найдем эти толщины для одно- и двухсторонних продольных ребер так, чтобы при полученной толщине моменты инерции указанных ребер относительно осей, правила выбора которых обозначены в п. 8.5.15 [1], были не менее моментов инерции, приведенных в табл. 19 [1]. При необходимости применяем линейную интерполяцию по значениям отношения, вычисленного выше. Получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("pr1", 10, FontStyle.Italic, -4)
            ' These print the unrounded Tpr1_tabl and Tpr2_tabl, which are the same values as
            ' Tpr10 and Tpr20.
            T_TEXT(" = " & OKRUGLENIE(Tpr1_tabl) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("pr2", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(Tpr2_tabl) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            If Form10.CHK_Ugolok.Checked = True Then
                T_TEXT("При укреплении стенки односторонними поперечными ребрами жесткости из одиночных уголков, привариваемых к стенке пером, момент инерции такого ребра, вычисляемый относительно оси, совпадающей с ближайшей к ребру гранью стенки, должен быть не меньше, чем для парного ребра. Принимая ширину ребра равной ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("s = " & s.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", будем подбирать толщину пера такого уголка, исходя из указанного условия. Получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("T", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                ' When the search did not exit, a fixed phrase replaces the number, matching the
                ' "> 10" shown in the table.
                T_TEXT(" = " & IIf(IsUgolokNaiden = True, OKRUGLENIE(T_Ugolka) & " см", "не подобрана в пределах до 10 см"), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()
            End If
            ' This section recomputes the longitudinal threshold from the module fields rather
            ' than reading IsTrebProdoln.
            T_TEXT("Требование к наличию продольных ребер выражается в превышении условной гибкостью стенки значения, вычисляемого по формуле (6):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png269, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("uw", 10, FontStyle.Italic, -4)
            ' The threshold is recomputed inline here and must use the same expression as
            ' IsTrebProdoln.
            T_TEXT(" = " & OKRUGLENIE(CSng(5.5 * Math.Sqrt(Ry / (Mx * 100 / Wx / γc)))), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' The test is the same Double expression as IsTrebProdoln, so it reaches the same
            ' outcome. The else branch also covers λw equal to the threshold.
            If λw > 5.5 * Math.Sqrt(Ry / (Mx * 100 / Wx / γc)) Then
                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(λw) & " > λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("uw", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(CSng(5.5 * Math.Sqrt(Ry / (Mx * 100 / Wx / γc)))), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(". Продольные ребра жесткости ТРЕБУЮТСЯ!", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(λw) & " < λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("uw", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(CSng(5.5 * Math.Sqrt(Ry / (Mx * 100 / Wx / γc)))), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(". Продольные ребра жесткости НЕ ТРЕБУЮТСЯ!", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            '           при обязательной установке ребер жесткости
            If Form10.CMB_Class.Text = "2-й или 3-й" Then
                T_TEXT("Поскольку балка не является балкой 1-го класса, то поперечные ребра жесткости ТРЕБУЮТСЯ в не зависимости от иных требований.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                If IsFLoc = True Then
                    T_TEXT("Поскольку балка испытывает локальное сосредоточенное усилие, то поперечные ребра жесткости ТРЕБУЮТСЯ в не зависимости от иных требований по меньшей мере под указанным сосредоточенным усилием.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                    TXTCRLF()
                Else
                    If IsPodvijnaya = True Then
                        ' λw exactly 2.2 takes the else branch, matching the strict test in R_010.
                        If λw > 2.2 Then
                            T_TEXT("Балка является балкой 1-го класса, присутствует подвижная нагрузка на поясе балки, и условная гибкость стенки больше 2,2, поэтому поперечные ребра жесткости ТРЕБУЮТСЯ.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                            TXTCRLF()
                        Else
                            T_TEXT("Балка является балкой 1-го класса, присутствует подвижная нагрузка на поясе балки, и условная гибкость стенки менее 2,2, поэтому поперечные ребра жесткости НЕ ТРЕБУЮТСЯ.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                            TXTCRLF()
                        End If
                    Else
                        ' λw exactly 3.2 takes the else branch, matching the strict test in R_010.
                        If λw > 3.2 Then
                            T_TEXT("Балка является балкой 1-го класса, подвижная нагрузка на поясе балки отсутствует, но условная гибкость стенки больше 3,2, поэтому поперечные ребра жесткости ТРЕБУЮТСЯ.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                            TXTCRLF()
                        Else
                            T_TEXT("Балка является балкой 1-го класса, подвижная нагрузка на поясе балки отсутствует, и условная гибкость стенки менее 3,2, поэтому поперечные ребра жесткости НЕ ТРЕБУЮТСЯ.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                            TXTCRLF()
                        End If
                    End If
                End If
            End If
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            ' The same verdict and colour as Label66 on the form.
            T_TEXTCOLOR(IIf((IsTrebPoper = True Or IsTrebProdoln = True), "Ребра жесткости: ТРЕБУЮТСЯ!", "Ребра жесткости: НЕ ТРЕБУЮТСЯ!"), IIf((IsTrebPoper = True Or IsTrebProdoln = True), Color.Red, Color.DarkGreen), FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Следует помнить следующее:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' The five notes come from the array R_010 filled at the start of this method, in the
            ' same order as Label72.
            T_TEXT(STR_Vnimanie(0), FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            TXTCRLF()
            T_TEXT(STR_Vnimanie(1), FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            TXTCRLF()
            T_TEXT(STR_Vnimanie(2), FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            TXTCRLF()
            T_TEXT(STR_Vnimanie(3), FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            TXTCRLF()
            T_TEXT(STR_Vnimanie(4), FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            ' The same condition as the row 0 override at the end of R_010.
            If IsFLoc = True And Form10.CMB_Class.Text <> "2-й или 3-й" And λw < 2.2 Then
                ' This sentence and its separator are the last text written before the closing
                ' resource is spliced on.
                T_TEXT("Т.к. ребра жесткости требуются только из-за локлаьного усилия, то их следует устанавливать только под этим усилием.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()
            End If

            ' Cuts the document at its last brace, then appends the closing resource and one final
            ' brace. It has to follow the last text written to the report, since anything added
            ' later would land outside the document.
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_010_02 & "}"
            ' Puts the caret at the start so the report opens at its top.
            .RtfRep.SelectionStart = 0
            ' Restores the read-only state released before the report was built, leaving the
            ' finished report readable but not editable in the box.
            .RtfRep.ReadOnly = True
        End With
    End Sub
End Module
