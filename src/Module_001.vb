''' <summary>
''' Computes the warping bimoment Bw of a beam for one of thirteen numbered loading schemes and
''' writes a formatted RTF report of the calculation into frmReport. R_001_Bimoment reads stiffness,
''' span, load and eccentricity from Form1 controls, derives the parameter kL, picks Alpha from a
''' piecewise polynomial in kL specific to the chosen scheme, and scales it into Bw, which it shows
''' in Form1.Label16. Zapolnenie_Otcheta_001 calls R_001_Bimoment first, then prints k, kL, Alpha
''' and Bw from the module-level fields. Those fields are the only state the two subs share, so the
''' report is correct only when that calculation has run immediately before it.
''' </summary>
Module Module_001

    ''' <summary>
    ''' Module-level fields hold both inputs and intermediate results, so the report sub can print
    ''' the values left by the last R_001_Bimoment call; they are Single, giving about seven
    ''' significant digits.
    ''' </summary>
    Private It As Single
    Private Iw As Single
    Private L As Single
    Private N_Skhemy As Integer
    Private P As Single
    Private e0 As Single
    Private k As Single
    Private kL As Single
    Private Alpha As Single
    Private Bw As Single

    ''' <summary>
    ''' Bw is reached in three steps: k from the ratio G/E times It/Iw, then the dimensionless kL,
    ''' then Alpha from the scheme's polynomial times P, e0 and a power of L. Each scheme has its
    ''' own Alpha bands, its own constant for kL beyond the last band, and its own leading factor
    ''' and power of L.
    ''' </summary>
    Public Sub R_001_Bimoment()

        'Step_R: формулы переведены для точек (не для процентов) для расчета от э0 в точках.

        It = Form1.NumericUpDown4.Value           'ввод: It, см4            !!! для пользователя - в см4
        Iw = Form1.NumericUpDown3.Value           'ввод: Iw, см6            !!! для пользователя - в см6
        L = Form1.NumericUpDown6.Value            'ввод: L, м               !!! для пользователя - в м
        N_Skhemy = Form1.NumericUpDown1.Value     'ввод: N_skhemy, ед.      !!! помогает вывод в файл отчета. Не нужен формулам (w/o)
        P = Form1.NumericUpDown2.Value            'ввод: P, т               !!! для пользователя - в т
        e0 = Form1.NumericUpDown5.Value           'ввод: e0, см             !!! для пользователя - в см

        'промежуточный расчет. Не вводимая величина.
        k = Math.Sqrt(0.79 / 2.06 * It / Iw)  'промежуточный расчет ***** Напоминание неуменее 4 знаков

        ' k comes out in cm⁻¹ while L is entered in metres, so L is multiplied by 100 to make kL
        ' dimensionless. Example: It = 100 and Iw = 100000 give k = √(0.3835·0.001) ≈ 0.019583,
        ' and L = 5 m then gives kL ≈ 0.019583·500 ≈ 9.79, which falls in the second band of most
        ' schemes.
        kL = k * L * 100                            'ввод: kL, г/у              !!! для пользователя - в г/у

        ' There is no Case Else, so a scheme number outside 1–13 leaves Alpha and Bw unchanged
        ' from the previous call (zero on the first call), and Label16 shows that old value.
        Select Case N_Skhemy
            Case 1                                   '1 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 3 Then
                    ' The first band covers 0 ≤ kL ≤ 3; at kL = 0 only the constant term remains,
                    ' so Alpha = 12.5. At exactly kL = 3 this branch wins, because the test uses
                    ' <=.
                    Alpha = (0.050255976770131 * kL ^ 5 - 0.238950440427288 * kL ^ 4 + 0.378506439097691 * kL ^ 3 - 0.869077342620585 * kL ^ 2 - 0.018396577303065 * kL + 12.5)
                ElseIf kL > 3 And kL <= 20 Then
                    ' The second band covers 3 < kL ≤ 20. Its polynomial is fitted separately, so
                    ' the two bands need not meet exactly at kL = 3.
                    Alpha = (-0.000014286096414 * kL ^ 5 + 0.001092612238124 * kL ^ 4 - 0.032803045403313 * kL ^ 3 + 0.495357137704533 * kL ^ 2 - 3.97146364813339 * kL + 15.9784972613838)
                Else
                    ' This branch is taken for kL above 20. It is also taken when Iw is zero,
                    ' because kL becomes infinite, or when It/Iw is negative or 0/0, because
                    ' Math.Sqrt then returns NaN and every comparison with NaN is false. Example:
                    ' P = 10 t, e0 = 5 cm, L = 5 m give Bw = 0.02·10·5/100·5·1.35 = 0.0675 t·m²,
                    ' with e0/100 turning centimetres into metres.
                    Alpha = 1.35
                End If

                'Расчет
                Bw = 0.02 * P * e0 / 100 * L * Alpha      'ввод: L, м, т, см; вывод: Bw, т м2 
            ' Scheme 2 repeats the Alpha bands, the 1.35 tail and the 0.02·P·e0·L formula of
            ' scheme 1, so both schemes give the same Bw for the same inputs.
            Case 2                                   '2 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 3 Then
                    Alpha = (0.050255976770131 * kL ^ 5 - 0.238950440427288 * kL ^ 4 + 0.378506439097691 * kL ^ 3 - 0.869077342620585 * kL ^ 2 - 0.018396577303065 * kL + 12.5)
                ElseIf kL > 3 And kL <= 20 Then
                    Alpha = (-0.000014286096414 * kL ^ 5 + 0.001092612238124 * kL ^ 4 - 0.032803045403313 * kL ^ 3 + 0.495357137704533 * kL ^ 2 - 3.97146364813339 * kL + 15.9784972613838)
                Else
                    Alpha = 1.35
                End If
                'Расчет
                Bw = 0.02 * P * e0 / 100 * L * Alpha      'ввод: L, м, т, см; вывод: Bw, т м2 

            ' Scheme 3 keeps the 3 and 20 band limits and the scheme-1 Bw formula but has its own
            ' polynomials; the first band starts at Alpha ≈ 16.678 when kL = 0.
            Case 3                                   '3 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 3 Then
                    Alpha = (-0.026832654564259 * kL ^ 4 + 0.483435524958622 * kL ^ 3 - 2.19129867795164 * kL ^ 2 + 0.621584957801133 * kL + 16.6782773275251)
                ElseIf kL > 3 And kL <= 20 Then
                    Alpha = (0.00000046692018 * kL ^ 6 - 0.000066142495255 * kL ^ 5 + 0.003254145120515 * kL ^ 4 - 0.077603021802304 * kL ^ 3 + 0.994836600592668 * kL ^ 2 - 6.8961837391869 * kL + 23.2782660567893)
                Else
                    Alpha = 1.35
                End If
                'Расчёт
                Bw = 0.02 * P * e0 / 100 * L * Alpha      'ввод: L, м, т, см; вывод: Bw, т м2 

            ' Scheme 4 uses the leading factor 0.03 and the tail value 0.8; at kL = 0 the cubic
            ' gives Alpha ≈ 16.696.
            Case 4
                If kL >= 0 And kL <= 3 Then
                    Alpha = (0.256546416977457 * kL ^ 3 - 1.72401862422896 * kL ^ 2 + 0.365310086272075 * kL + 16.6964247168033)
                ElseIf kL > 3 And kL <= 20 Then
                    Alpha = (-0.000035000138059 * kL ^ 5 + 0.00244333517357 * kL ^ 4 - 0.06780347722949 * kL ^ 3 + 0.947874796121939 * kL ^ 2 - 6.89045298090594 * kL + 22.9326621418117)

                Else
                    Alpha = 0.8
                End If

                'Расчет
                Bw = 0.03 * P * e0 / 100 * L * Alpha      'ввод: L, м, т, см; вывод: Bw, т м2 

            ' Scheme 5 uses the leading factor 0.04 and the tail value 0.52; at kL = 0, Alpha ≈
            ' 14.995.
            Case 5                                   '5 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 3 Then
                    Alpha = (0.02155348914971 * kL ^ 4 + 0.140012451400253 * kL ^ 3 - 1.37673974056088 * kL ^ 2 + 0.023160279434705 * kL + 14.9950862012784)
                ElseIf kL > 3 And kL <= 20 Then
                    Alpha = (-0.000018413631955 * kL ^ 5 + 0.001475215960501 * kL ^ 4 - 0.046119656132241 * kL ^ 3 + 0.713100278203298 * kL ^ 2 - 5.63414870486811 * kL + 19.8202857823654)
                Else
                    Alpha = 0.52
                End If
                'Расчёт
                Bw = 0.04 * P * e0 / 100 * L * Alpha      'ввод: L, м, т, см; вывод: Bw, т м2 

            ' Scheme 6 is the first scheme that multiplies by L squared instead of L, with factor
            ' 0.01 and tail value 0.35; at kL = 0, Alpha ≈ 12.481.
            Case 6
                If kL >= 0 And kL <= 3 Then
                    Alpha = (-0.148815249938252 * kL ^ 4 + 1.08361021306246 * kL ^ 3 - 2.80832069312601 * kL ^ 2 + 0.730236228622744 * kL + 12.4811947160509)
                ElseIf kL > 3 And kL <= 20 Then
                    Alpha = (-0.000027520355088 * kL ^ 5 + 0.001922449970027 * kL ^ 4 - 0.053277136220824 * kL ^ 3 + 0.744185948850083 * kL ^ 2 - 5.40261004531985 * kL + 17.4071715487725)
                Else
                    Alpha = 0.35
                End If
                'Расчет
                Bw = 0.01 * P * e0 / 100 * (L ^ 2) * Alpha 'ввод: L, м, т, см; вывод: Bw, т м2 

            ' Scheme 7 splits the bands at 0.5 and 15 instead of 3 and 20, and its Bw has no L
            ' term at all: with P = 10 and e0 = 5 it is 0.5·Alpha.
            Case 7                                   '7 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 0.5 Then
                    ' This parabola gives Alpha = 1.0 at kL = 0 and −0.06 + 0.01 + 1.0 = 0.95 at
                    ' kL = 0.5, where the sixth-degree fit takes over.
                    Alpha = (-0.24 * kL ^ 2 + 0.02 * kL + 1.0)
                ElseIf kL > 0.5 And kL <= 15 Then
                    Alpha = (0.000002732858768 * kL ^ 6 - 0.000155992069096 * kL ^ 5 + 0.003602342547177 * kL ^ 4 - 0.04307427935464 * kL ^ 3 + 0.281851028694148 * kL ^ 2 - 0.963205621383237 * kL + 1.36730446889451)
                Else
                    Alpha = 0.001
                End If

                'Расчет
                Bw = P * e0 / 100 * Alpha                  'ввод: L, м, т, см; вывод: Bw, т м2 

            Case 8                                   '8 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 0.5 Then
                    ' For scheme 8 the parabola gives Alpha = 1.0 at kL = 0 and 1 − 0.04 = 0.96 at
                    ' kL = 0.5. Bw is P·e0/100·L·Alpha, with no leading factor.
                    Alpha = (-0.16 * kL ^ 2 + 1.0)
                ElseIf kL > 0.5 And kL <= 15 Then
                    Alpha = (0.000001269850713 * kL ^ 6 - 0.000073210575691 * kL ^ 5 + 0.001725688799986 * kL ^ 4 - 0.021460153289717 * kL ^ 3 + 0.151299777171346 * kL ^ 2 - 0.600766319452868 * kL + 1.22959711267057)
                Else
                    Alpha = 0.065
                End If

                'Расчет
                Bw = P * e0 / 100 * L * Alpha

            Case 9                                   '9 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 0.5 Then
                    ' For scheme 9 the parabola gives Alpha = 0.5 at kL = 0 and 0.5 − 0.02 − 0.01
                    ' = 0.47 at kL = 0.5. Bw multiplies by L squared.
                    Alpha = (-0.08 * kL ^ 2 - 0.02 * kL + 0.5)
                ElseIf kL > 0.5 And kL <= 15 Then
                    Alpha = (-0.000000234870835 * kL ^ 6 + 0.000008321220233 * kL ^ 5 - 0.000050403055498 * kL ^ 4 - 0.001433329671209 * kL ^ 3 + 0.025755927955275 * kL ^ 2 - 0.169715932518569 * kL + 0.550936155296794)
                Else
                    Alpha = 0.055
                End If
                'Расчет
                Bw = P * e0 / 100 * L ^ 2 * Alpha          'ввод: L, м, т, см; вывод: Bw, т м2 

            Case 10
                If kL >= 0 And kL <= 2 Then
                    ' Scheme 10 splits its bands at kL = 2; the parabola gives 12.4 at kL = 0 and
                    ' 12.4 − 0.6 − 0.3 = 11.5 at kL = 2.
                    Alpha = (-0.15 * kL ^ 2 - 0.15 * kL + 12.4)
                ElseIf kL > 2 And kL <= 20 Then
                    Alpha = (-0.000001790364584 * kL ^ 6 + 0.000133588742057 * kL ^ 5 - 0.003914012421669 * kL ^ 4 + 0.055567772095518 * kL ^ 3 - 0.350309622709775 * kL ^ 2 - 0.061094117506038 * kL + 12.6416666862999)
                Else
                    Alpha = 2.5
                End If
                'Расчет
                Bw = 0.01 * P * e0 / 100 * L * Alpha       'ввод: L, м, т, см; вывод: Bw, т м2 

            ' Scheme 11 has a single polynomial across 0 ≤ kL ≤ 20 and the tail value 2.25; its Bw
            ' uses factor 0.01 and L squared.
            Case 11                                  '11 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 20 Then
                    Alpha = (-0.000001032802271 * kL ^ 6 + 0.000074891166305 * kL ^ 5 - 0.002141214422331 * kL ^ 4 + 0.03007004648191 * kL ^ 3 - 0.193798626535227 * kL ^ 2 - 0.005077454687125 * kL + 8.35322087779014)
                Else
                    Alpha = 2.25
                End If
                'Расчет
                Bw = 0.01 * P * e0 / 100 * L ^ 2 * Alpha   'ввод: L, м, т, см; вывод: Bw, т м2 

            Case 12                                  '12 Схема
                'Промежуточный расчет
                If kL >= 0 And kL <= 1 Then
                    ' Scheme 12 splits its bands at kL = 1; the parabola gives 18.7 at kL = 0 and
                    ' 18.7 + 0.1 − 0.6 = 18.2 at kL = 1.
                    Alpha = (-0.6 * kL ^ 2 + 0.1 * kL + 18.7)
                ElseIf kL > 1 And kL <= 20 Then
                    Alpha = (-0.000004493384075 * kL ^ 6 + 0.000311730257119 * kL ^ 5 - 0.008409950581762 * kL ^ 4 + 0.107530226286588 * kL ^ 3 - 0.567278448144138 * kL ^ 2 - 0.726296716568244 * kL + 19.4213478409159)
                Else
                    Alpha = 2.6
                End If

                'Расчет
                Bw = 0.01 * P * e0 / 100 * L * Alpha        'ввод: L, м, т, см; вывод: Bw, т м2 
            ' Scheme 13, like scheme 11, has one polynomial band up to kL = 20; it uses the tail
            ' value 2.4 and L squared.
            Case 13
                If kL >= 0 And kL <= 20 Then
                    Alpha = (-0.000003434130759 * kL ^ 6 + 0.0002365376098 * kL ^ 5 - 0.00633130516681 * kL ^ 4 + 0.080928687043411 * kL ^ 3 - 0.448928558495481 * kL ^ 2 - 0.107688162630438 * kL + 12.5644595929091)
                Else
                    Alpha = 2.4
                End If

                'Расчет
                Bw = 0.01 * P * e0 / 100 * L ^ 2 * Alpha    'ввод: L, м, т, см; вывод: Bw, т м2 
        End Select

        'Вывод
        Form1.Label16.Text = OKRUGLENIE(Bw)

    End Sub

    ''' <summary>
    ''' Builds the whole report in frmReport.RtfRep: an RTF header from resources, then the inputs,
    ''' the scheme picture, the k and kL derivation, the Alpha chart and the result, then an RTF
    ''' trailer.
    ''' </summary>
    Public Sub Zapolnenie_Otcheta_001()
        ' The calculation runs first so that k, kL, Alpha and Bw match the current form values;
        ' otherwise the report would print whatever the last calculation left in the fields.
        R_001_Bimoment()
        Dim IMG As Bitmap
        With frmReport

            ' The box is unlocked so that it can be written, and it is locked again once the
            ' report is finished.
            .RtfRep.ReadOnly = False
            .RtfRep.Clear()
            ' The closing brace is added so that the header resource forms a complete RTF document
            ' before any text is appended.
            .RtfRep.Rtf = My.Resources.Resource1.txt_001_01 & "}"

            TXTCRLF()
            T_TEXT(Form1.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            ' Input values are printed from the NumericUpDown controls themselves, not from the
            ' Single fields, so the report shows them exactly as they were entered.
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_SUB("ω", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Form1.NumericUpDown3.Value.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_UP("6", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_SUB("t", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Form1.NumericUpDown4.Value.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("e", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_SUB("0", 10, FontStyle.Italic, -4) : T_TEXT(" = " & Form1.NumericUpDown5.Value.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            T_TEXT("L = " & Form1.NumericUpDown6.Value.ToString & " м", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            T_TEXT("E = 2,06·10", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_UP("5", 10, FontStyle.Italic, 6) : T_TEXT(" МПа", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_TEXT(" (согласно табл. Б.1 [1])", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            T_TEXT("G = 0,79·10", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_UP("5", 10, FontStyle.Italic, 6) : T_TEXT(" МПа", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_TEXT(" (согласно табл. Б.1 [1])", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            T_TEXT("Расчет", FontStyle.Bold Or FontStyle.Underline, HorizontalAlignment.Left, 11)
            TXTCRLF()
            T_TEXT("Расчетная схема балки с указанием действующих нагрузок приведена на рис. 1.", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.DarkGray, FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            ' The ImageList is zero-based, so scheme 1 maps to image 0. The scheme number must
            ' therefore stay within the count of images in ImageList1.
            TXTImagePaste(Form1.ImageList1.Images.Item(CInt(Form1.NumericUpDown1.Value) - 1), HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Рис. 1 - Расчетная схема балки с указанием действующих нагрузок", FontStyle.Italic, HorizontalAlignment.Center, 9)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.DarkGray, FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            ' This picture is the same for every scheme and comes before the text that cites
            ' formula (1).
            TXTImagePaste(My.Resources.Resource1.png15, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("По формуле (1) имеем параметр", FontStyle.Regular, HorizontalAlignment.Left, 11)
            T_TEXT(" k =", FontStyle.Italic, HorizontalAlignment.Left, 12)
            T_TEXT(" √", FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, 19)
            ' k is printed rounded to five decimals, while It and Iw pass through OKRUGLENIE like
            ' the other results.
            T_TEXT("[(0,79·10", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_UP("5", 10, FontStyle.Italic, 6) : T_TEXT("/(2,06·10", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_UP("5", 10, FontStyle.Italic, 6) : T_TEXT("))·(" & OKRUGLENIE(It) & "/" & OKRUGLENIE(Iw) & ")] = " & Math.Round(k, 5) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_UP("-1", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' The printed expression repeats the ×100 step used to compute kL, so the reader can
            ' follow the metre-to-centimetre conversion.
            T_TEXT("Параметр", FontStyle.Regular, HorizontalAlignment.Left, 11) : T_TEXT(" kL = " & Math.Round(k, 5) & "·[" & L & "ˣ100] = " & OKRUGLENIE(kL), FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            T_TEXT("Для определения параметра ", FontStyle.Regular, HorizontalAlignment.Left, 11) : T_TEXT("α ", FontStyle.Italic, HorizontalAlignment.Left, 14) : T_TEXT("используются графики зависимости этого параметра от другого параметра - ", FontStyle.Regular, HorizontalAlignment.Left, 11) : T_TEXT("kL. ", FontStyle.Italic, HorizontalAlignment.Left, 12) : T_TEXT("Для каждой расчетной схемы балки используется индивидуальный график. ", FontStyle.Regular, HorizontalAlignment.Left, 11) : T_TEXT("Для схемы, приведенной на рис. 1, используется график, изображенный на рис. 2. Под графиком имеется формула, согласно которой для данной конкретной схемы балки с действующими на нее нагрузками вычисляется значение изгибно-крутящего бимомента.", FontStyle.Regular, HorizontalAlignment.Left, 11)
            TXTCRLF()

            ' Schemes 1–12 map to their own chart resources, and Case Else sends 13 and any other
            ' value to the thirteenth chart.
            Select Case Form1.NumericUpDown1.Value
                Case 1
                    IMG = My.Resources.Resource1._0_01
                Case 2
                    IMG = My.Resources.Resource1._0_02
                Case 3
                    IMG = My.Resources.Resource1._0_03
                Case 4
                    IMG = My.Resources.Resource1._0_04
                Case 5
                    IMG = My.Resources.Resource1._0_05
                Case 6
                    IMG = My.Resources.Resource1._0_06
                Case 7
                    IMG = My.Resources.Resource1._0_07
                Case 8
                    IMG = My.Resources.Resource1._0_08
                Case 9
                    IMG = My.Resources.Resource1._0_09
                Case 10
                    IMG = My.Resources.Resource1._0_010
                Case 11
                    IMG = My.Resources.Resource1._0_011
                Case 12
                    IMG = My.Resources.Resource1._0_012
                Case Else
                    IMG = My.Resources.Resource1._0_013
            End Select
            T_TEXTCOLOR("________________________________________________________", Color.DarkGray, FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            TXTImagePaste(IMG, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Рис. 2 - График зависимости ", FontStyle.Italic, HorizontalAlignment.Center, 9) : T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Center, 12) : T_TEXT(" от ", FontStyle.Italic, HorizontalAlignment.Center, 9) : T_TEXT("kL", FontStyle.Italic, HorizontalAlignment.Center, 10)
            TXTCRLF()
            T_TEXTCOLOR("________________________________________________________", Color.DarkGray, FontStyle.Regular, HorizontalAlignment.Center, 11)
            TXTCRLF()
            ' The Alpha printed here is the polynomial value computed by R_001_Bimoment for the
            ' current kL.
            T_TEXT("Из графика, изображенного на рис. 2, находим ", FontStyle.Regular, HorizontalAlignment.Left, 11) : T_TEXT("α = " & OKRUGLENIE(Alpha) & ".", FontStyle.Italic, HorizontalAlignment.Left, 12)
            TXTCRLF()
            T_TEXT("По формуле, приведенной к рис. 2, будем иметь ", FontStyle.Regular, HorizontalAlignment.Left, 11) : T_TEXTCOLOR("B", Color.Green, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, 14) : T_SUB("ω", 12, FontStyle.Bold Or FontStyle.Italic, -4) : T_TEXT(" = " & OKRUGLENIE(Bw) & " т·м", FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, 14) : T_UP("2", 12, FontStyle.Bold Or FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11)

            ' Everything after the last closing brace is cut off, the trailer resource is
            ' appended, and a new brace closes the document, so the trailer ends up inside the
            ' same RTF group as the text.
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_001_02 & "}"


            ' Places the caret at the start of the text before the box is made read-only again.
            .RtfRep.SelectionStart = 0
            .RtfRep.ReadOnly = True
        End With

    End Sub
End Module
