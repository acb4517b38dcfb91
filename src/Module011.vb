Imports System.Math
''' <summary>
''' Checks the local stability of a steel beam's compressed flange overhang and shows the result
''' both on Form11 and in an RTF report. R_011 reads the section, moments, strengths and options
''' from Form11 and converts them to t and cm. It then derives the overhang slenderness and the
''' limit for the chosen beam class, and reduces the check to one usage percentage that drives the
''' form's labels and progress bar. Zapolnenie_Otcheta_011 calls R_011 first, then prints the inputs
''' and the results from the shared module fields. Only small expressions such as 0.3·bef and the
''' 2.2 floor are evaluated again for display. The five notes are written into STR_Vnimanie by R_011
''' and read back by the report loop.
''' </summary>
Module Module011

    ''' <summary>
    ''' Module fields persist between calls, keeping previous-run values until overwritten.
    ''' </summary>
    Private H As Single, Tw As Single, Tf1 As Single, Tf2 As Single, Bf1 As Single, Bf2 As Single
    ''' <summary>
    ''' CC and RR are lengths in cm. H - CC is used as the distance from the bending axis to the
    ''' compressed top face. RR is the fillet radius, taken off both the web height and the overhang
    ''' width.
    ''' </summary>
    Private CC As Single, RR As Single, Ix As Single, γc As Single, Lef As Single, Mx As Single
    ''' <summary>
    ''' Ryw, Ryf and E hold t/cm² after the division by 98.1. Aef and t describe the lip and are
    ''' read on every run, but only the lip branch uses them.
    ''' </summary>
    Private M_y As Single, Ryw As Single, Ryf As Single, E As Single, Aef As Single, t As Single
    ''' <summary>
    ''' Every slenderness here is dimensionless: a width-to-thickness ratio multiplied by √(Ry/E).
    ''' </summary>
    Private H_ef As Single, Bef As Single, λw As Single, λf As Single, λf1 As Single, λuf As Single
    ''' <summary>
    ''' Wx and Wy are in cm³. λuff is the overhang limit after the lip factor α, and λuf1 is the
    ''' lip's own limit of 0.5.
    ''' </summary>
    Private λuf1 As Single, λuff As Single, λuff1 As Single, Wx As Single, Wy As Single
    ''' <summary>
    ''' Upper bound 4 gives five elements, indices 0 to 4.
    ''' </summary>
    Private α As Single, σс As Single, STR_Vnimanie(4) As String
    ''' <summary>
    ''' Usage in per cent: the largest ratio of a checked value to its limit (the overhang slenderness
    ''' and, with a lip, the lip's slenderness and the required lip width).
    ''' </summary>
    Private Δλ As Single

    '    <<< Проверка местной устойчивости свеса сжатого пояса балки (пп. 8.5.18 - 8.5.20 СП 16.13330.2017) >>>
    Sub R_011()
        ' Every input is read afresh from the form on each call, so the results depend only on the
        ' controls' current values.
        With Form11
            ' Lengths are used as entered in cm, with no further scaling anywhere below.
            H = CSng(.N_h.Value)   '   см
            Tw = CSng(.N_Tw.Value)   '   см
            Tf1 = CSng(.N_Tf1.Value)   '   см
            Tf2 = CSng(.N_Tf2.Value)   '   см
            Bf1 = CSng(.N_Bf1.Value)   '   см
            CC = CSng(.N_C.Value)   '   см
            RR = CSng(.N_R.Value)   '   см
            Ix = CSng(.N_Ix.Value)   '   см4
            ' Both moments are in t·m and become t·cm through the factor 100 in the stress line
            ' below.
            Mx = CSng(.N_Mx.Value)  '  тм
            M_y = CSng(.N_My.Value)  '  тм
            ' MPa to t/cm², as in Module010: Ry/E does not depend on it, the stress from Mx and My
            ' in t·m does.
            Ryw = CSng(.NDN_Ryw.Value / 98.1)   '   т/см2
            Ryf = CSng(.NDN_Ryf.Value / 98.1)   '   т/см2
            E = CSng(.N_E.Value / 98.1)  '  т/см2
            γc = CSng(.N_γc.Value)
            Aef = CSng(.N_Aef.Value)   '   см
            t = CSng(.N_t.Value)   '   см

            ' For example, h = 50, tf1 = tf2 = 1.2 and R = 0 give hef = 47.6 cm. For a welded
            ' section R is 0, so only the two flange thicknesses are removed.
            H_ef = H - Tf1 - Tf2 - 2 * RR   '   см
            '   ширина свеса: от грани стенки (у прокатных - от начала закругления R) до края пояса
            Bef = (Bf1 - Tw) / 2 - RR   '   см
            '   момент сопротивления для верхней (сжатой) грани и момент сопротивления сжатого пояса, воспринимающего My
            Wx = Ix / (H - CC)  '   см3
            ' The top flange plate tf1 × bf1 bends about its vertical axis. For example, 1.2·20²/6
            ' = 80 cm³, and no other part of the section takes My.
            Wy = Tf1 * Bf1 ^ 2 / 6  '   см3
            ' The stress is divided by γc as in the √(Ry/σ) terms of Module007 and Module010.
            σс = (Mx * 100 / Wx + M_y * 100 / Wy) / γc  '   т/см2
            λw = CSng(H_ef / Tw * Sqrt(Ryw / E))
            λf = CSng(Bef / Tf1 * Sqrt(Ryf / E))
            ' The class is matched by its exact combo text: only "1-й" takes the stress-based
            ' limit, and any other text, even an empty box, gets the class 2/3 formula. Worked
            ' class 2/3 case: Ryf = Ryw = 245 MPa and E = 206000 MPa give √(Ry/E) ≈ 0.0345. Then
            ' λw = 47.6/0.8·0.0345 ≈ 2.05, raised to 2.2, so λuf = 0.17 + 0.132 = 0.302. With λf =
            ' 9.6/1.2·0.0345 ≈ 0.276, Δλ ≈ 91.4 %.
            Select Case .CMB_Class.Text
                ' Class 1 example: Ryf = 2.4975 and σc = 2.0 t/cm² give λuf = 0.5·√1.249 ≈ 0.559.
                ' If σc is zero the square root is infinite, so λuff is infinite and Δλ becomes 0.
                Case "1-й"
                    λuf = CSng(0.5 * Sqrt(Ryf / σс))
                ' For class 2 or 3, λw below 2.2 is taken as 2.2.
                Case Else
                    λuf = CSng(0.17 + 0.06 * My_Max(λw, 2.2))
            End Select
            '   свес, окаймленный отгибом: предельная гибкость увеличивается в 1,5 раза
            α = IIf(.CHK_Ugolok.Checked = True, 1.5, 1)
            λuff = α * λuf
            Δλ = λf / λuff * 100
            ' With a lip, Δλ is the largest of three ratios, so any single term over its limit
            ' fails the check. Example: λf = 0.276 against 1.5·0.302 = 0.453 gives 60.9 %. Then
            ' aef = 3 and t = 1 give λf1 ≈ 0.103, which is 20.7 %, and 0.3·9.6/3 gives 96 %. The
            ' result is 96 %, governed by the lip width.
            If .CHK_Ugolok.Checked = True Then
                '   отгиб: aef >= 0,3·bef и t >= 2·aef·√(Ry/E), т.е. aef/t·√(Ry/E) <= 0,5
                λf1 = CSng(Aef / t * Sqrt(Ryf / E))
                λuf1 = 0.5
                Δλ = CSng(My_Max(Δλ, My_Max(λf1 / λuf1 * 100, 0.3 * Bef / Aef * 100)))
            End If

            ' The pass test is Δλ <= 100, so exactly 100 % still passes. The same test sets both
            ' label colours here and the verdict and percentage colours in the report.
            .Label57.ForeColor = IIf(Δλ <= 100, Color.DarkGreen, Color.Red)
            ' ProgressBar throws if Value exceeds Maximum, so the maximum is raised to Δλ on failure.
            .ProgressBar1.Maximum = IIf(Δλ <= 100, 100, Δλ)
            ' Value receives Δλ through the same implicit conversion to Integer as Maximum, so on
            ' failure both round to the same whole number. A passing 91.4 shows as 91 on the bar.
            .ProgressBar1.Value = Δλ
            ' The rounding to one decimal is for display only; Δλ keeps full precision for the
            ' pass tests.
            .Label57.Text = Math.Round(Δλ, 1) & " %"
            ' The verdict text and its colour both follow the Δλ <= 100 test used just above.
            .Label56.Text = IIf(Δλ <= 100, "Устойчивость сжатого пояса обеспечена", "Устойчивость сжатого пояса НЕ обеспечена")
            .Label56.ForeColor = IIf(Δλ <= 100, Color.DarkGreen, Color.Red)
        End With

        ' The notes are rewritten on every run with the same text. They are kept in a module field
        ' so the report can print them after R_011 has returned.
        STR_Vnimanie(0) = "* Данный расчет является правомочным, если выполняется требование расчета балки на прочность."
        STR_Vnimanie(1) = "* Ширина свеса пояса принята от грани стенки до края пояса, для прокатных профилей - от начала внутреннего закругления."
        STR_Vnimanie(2) = "* Момент My считается воспринимаемым только сжатым (верхним) поясом балки."
        STR_Vnimanie(3) = "* Для балок 2-го и 3-го классов при условной гибкости стенки менее 2,2 она принимается равной 2,2."
        ' The five notes fill indices 0 to 4, which the report loop reads. Adding a note needs
        ' both a larger array bound and a new loop bound.
        STR_Vnimanie(4) = "* Ширина отгиба проверена по требованию 0,3bef для элементов, не укрепленных ребрами жесткости; при укреплении ребрами достаточно 0,2bef."
    End Sub

    ''' <summary>
    ''' Builds the report. R_011 runs first, so the fields printed below are current. There is no
    ''' txt_011 resource: the document is opened with the program's RTF header Str_newCYR2 and closed
    ''' with the list of references written here.
    ''' </summary>
    Sub Zapolnenie_Otcheta_011()
        ' The call also refreshes the form's labels and progress bar, so building the report
        ' updates the form as well.
        R_011()
        With frmReport
            ' The box is unlocked for the edits below and locked again at the end, so the user can
            ' only read the finished report.
            .RtfRep.ReadOnly = False
            ' Clearing and then assigning the header restarts the document each time, so nothing
            ' from an earlier report remains.
            .RtfRep.Clear()
            .RtfRep.Rtf = Str_newCYR2 & "}"
            ' The title goes straight into the empty document and is formatted afterwards: T_TEXT
            ' first selects as many characters as its string has, which an empty document does
            ' not hold.
            .RtfRep.SelectedText = "011. Проверка устойчивости сжатого пояса балки"
            ' The document holds only the title at this point, so SelectAll formats just the
            ' title: 14 pt bold, centred.
            .RtfRep.SelectAll()
            .RtfRep.SelectionFont = New Font("times", 14, FontStyle.Bold)
            .RtfRep.SelectionAlignment = HorizontalAlignment.Center
            ' TXTCRLF ends each printed line; everything between two calls is built up piece by
            ' piece from the T_ helpers.
            TXTCRLF()
            T_TEXT("Расчет выполнен по СП 16.13330.2017 [1]", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' The section description is whatever Label10 on the form currently shows.
            T_TEXT("Расчетное сечение: " & Form11.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Класс балки: " & Form11.CMB_Class.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' Each input is printed as an italic symbol, an optional 10 pt subscript through
            ' T_SUB, then " = value" with its unit. The values are the fields R_011 just read,
            ' printed unrounded with ToString.
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & H.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Tf1.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f2", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Tf2.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Bf1.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & CC.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & RR.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Ix.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            ' The exponent of cm⁴ is raised with T_UP, the superscript counterpart of T_SUB.
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' The lip inputs appear only when the lip box is ticked, the same condition that
            ' enables the lip branch in R_011.
            If Form11.CHK_Ugolok.Checked = True Then
                T_TEXT("Верхний пояс балки имеет отгиб:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("a", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & Aef.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" = " & t.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Mx.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_y.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            ' Each strength is printed twice: the MPa value straight from the form, then the
            ' converted field through OKRUGLENIE, so a reader can follow the division by 98.1.
            T_TEXT(" = " & Form11.NDN_Ryw.Value.ToString & " МПа = " & OKRUGLENIE(Ryw).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yf", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Form11.NDN_Ryf.Value.ToString & " МПа = " & OKRUGLENIE(Ryf).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("E", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & Form11.N_E.Value.ToString & " МПа = " & OKRUGLENIE(E).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γc.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Расчет", FontStyle.Bold + FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Согласно п. 7.3.1 [1] рабочая высота стенки ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            T_TEXT(" = h - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            T_TEXT(" - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f2", 10, FontStyle.Italic, -4)
            ' The numbers are concatenated straight from Single fields, so they appear in the
            ' current culture's number format.
            T_TEXT(" - 2R = " & H & " - " & Tf1 & " - " & Tf2 & " - 2∙" & RR & " = " & OKRUGLENIE(H_ef) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Ширина свеса сжатого пояса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            T_TEXT(" = (b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            T_TEXT(" - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(")/2 - R = (" & Bf1 & " - " & Tw & ")/2 - " & RR & " = " & OKRUGLENIE(Bef) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Момент сопротивления сечения для верхней (сжатой) грани пояса: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            ' Only the result passes through OKRUGLENIE; Ix and h - c are not substituted into the
            ' printed formula.
            T_TEXT("/(h - c) = " & OKRUGLENIE(Wx) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("Момент сопротивления сжатого пояса относительно оси y: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            T_TEXT("∙b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Italic, -4)
            T_UP("2", 10, FontStyle.Italic, 6)
            T_TEXT("/6 = " & OKRUGLENIE(Wy) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("Напряжение в сжатом поясе: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = (M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT("/W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" + M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT("/W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(")/γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("c", 10, FontStyle.Italic, -4)
            ' σc is printed after the division by γc, which is the same value the class 1 limit
            ' uses.
            T_TEXT(" = " & OKRUGLENIE(σс) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Условная гибкость стенки: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Italic, -4)
            T_TEXT("/t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT("∙√(R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yw", 10, FontStyle.Italic, -4)
            T_TEXT("/E) = " & OKRUGLENIE(λw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Условная гибкость свеса сжатого пояса (п. 8.5.18 [1]): ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Bold + FontStyle.Italic, -4)
            T_TEXT(" = b", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ef", 10, FontStyle.Bold + FontStyle.Italic, -4)
            T_TEXT("/t", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f1", 10, FontStyle.Bold + FontStyle.Italic, -4)
            T_TEXT("∙√(R", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yf", 10, FontStyle.Bold + FontStyle.Italic, -4)
            ' λf is printed bold as the checked quantity; it is compared with λuff further down.
            T_TEXT("/E) = " & OKRUGLENIE(λf), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' The same branch as in R_011.
            If Form11.CMB_Class.Text = "1-й" Then
                T_TEXT("Для балки 1-го класса предельная условная гибкость свеса пояса (п. 8.5.18 [1]): ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("uf", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,5∙√(R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Italic, -4)
                T_TEXT("/σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(") = " & OKRUGLENIE(λuf), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                ' This branch matches R_011's Case Else, so any class text other than "1-й" is
                ' reported as class 2 or 3.
                T_TEXT("Для балки 2-го или 3-го класса предельная условная гибкость свеса пояса (п. 8.5.19 [1]), где при ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" < 2,2", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" принимается ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = 2,2: ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("uf", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,17 + 0,06∙λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                ' My_Max(λw, 2.2) is evaluated again here only to print the substituted value. It
                ' matches the value used for λuf only while both calls keep the same arguments.
                T_TEXT(" = 0,17 + 0,06∙" & OKRUGLENIE(My_Max(λw, 2.2)) & " = " & OKRUGLENIE(λuf), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If
            If Form11.CHK_Ugolok.Checked = True Then
                ' The 1,5 in this text is a literal, while R_011 holds it in α. Changing the
                ' factor there means changing this text too.
                T_TEXT("Поскольку свес пояса окаймлен отгибом, предельная условная гибкость увеличивается в 1,5 раза (п. 8.5.20 [1]): ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("uf", 10, FontStyle.Italic, -4)
                T_TEXT(" = 1,5∙" & OKRUGLENIE(λuf) & " = " & OKRUGLENIE(λuff), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("λ", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Bold + FontStyle.Italic, -4)
            ' The sign is chosen by the same λf ≤ λuff test that keeps the first term of Δλ at or
            ' below 100.
            T_TEXT(IIf(λf <= λuff, " = " & OKRUGLENIE(λf) & " ≤ λ", " = " & OKRUGLENIE(λf) & " > λ"), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
            T_SUB("uf", 10, FontStyle.Bold + FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(λuff), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
            TXTCRLF()
            If Form11.CHK_Ugolok.Checked = True Then
                T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()
                T_TEXT("Ширина отгиба, измеряемая от оси пояса, должна быть не менее 0,3", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Italic, -4)
                T_TEXT(", а его толщина - не менее ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("2a", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Italic, -4)
                T_TEXT("∙√(R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Italic, -4)
                T_TEXT("/E)", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", т.е. условная гибкость отгиба не более 0,5 (п. 8.5.20 [1]):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("a", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Bold + FontStyle.Italic, -4)
                ' For a positive Aef, aef ≥ 0.3·bef is the same condition as the 0.3·Bef/Aef·100 ≤
                ' 100 term of Δλ. For example, 3 ≥ 2.88 passes, matching 96 %.
                T_TEXT(IIf(Aef >= 0.3 * Bef, " = " & Aef & " ≥ 0,3∙b", " = " & Aef & " < 0,3∙b"), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(0.3 * Bef) & " см", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("λ", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                T_SUB("f1", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = a", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT("/t∙√(R", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                T_SUB("yf", 10, FontStyle.Bold + FontStyle.Italic, -4)
                ' This compares λf1 with λuf1, the lip-thickness term of Δλ, but writes the limit
                ' as the literal 0,5.
                T_TEXT(IIf(λf1 <= λuf1, "/E) = " & OKRUGLENIE(λf1) & " ≤ ", "/E) = " & OKRUGLENIE(λf1) & " > ") & "0,5", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            ' The same verdict, colour and usage as Label56 and Label57 on the form.
            If Δλ <= 100 Then
                ' The verdict is printed at 14 pt bold, in the same colours as the form's Label56.
                T_TEXTCOLOR("Устойчивость сжатого пояса обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
            Else
                T_TEXTCOLOR("Устойчивость сжатого пояса НЕ обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
            End If
            TXTCRLF()
            ' The percentage has the same rounding and colour rule as Label57 on the form.
            T_TEXTCOLOR("Процент использования: " & Math.Round(Δλ, 1) & " %", IIf(Δλ <= 100, Color.DarkGreen, Color.Red), FontStyle.Bold, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Следует помнить следующее:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' The upper bound 4 must match the upper bound of STR_Vnimanie; a Byte counter is
            ' enough for five notes.
            For i As Byte = 0 To 4
                T_TEXT(STR_Vnimanie(i), FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            Next
            T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
            TXTCRLF()
            T_TEXT("Список литературы", FontStyle.Bold, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' The report cites only reference [1], which all the clause numbers printed above
            ' point to.
            T_TEXT("[1] СП 16.13330.2017 «Стальные конструкции. Актуализированная редакция СНиП II-23-81*».", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' Puts the caret at the start so the report opens at its top.
            .RtfRep.SelectionStart = 0
            ' The report is relocked so the user cannot edit the computed text.
            .RtfRep.ReadOnly = True
        End With
    End Sub
    
End Module
