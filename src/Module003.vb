''' <summary>
''' Checks an I-beam section for strength under bending about both axes, shear, bimoment and a local
''' concentrated load, and writes a step-by-step report of that check. R_003 reads every input from
''' frm003 into module-level fields and derives the design resistances. It then works out the
''' coefficients cx, cy, cω and β, the stresses and four utilisation percentages, and shows the
''' results as coloured labels and progress bars on frm003. Zapolnenie_Otcheta_003 calls R_003 first
''' so the shared fields are current, then builds the report in frmReport.RtfRep from those fields,
''' recomputing a few printed values with the same formulas. The module fields are the only link
''' between the two subs, so any quantity the report prints must first be computed and stored by
''' R_003.
''' </summary>
Module Module003
    'Парметры формы
    Dim Ww As Single        'NDN_Ww	секториальный момент инерции сечения, ω						
    Dim Wx As Single        'NDN_Wx	момент сопротивления сечения нетто, относительно оси Х 						
    Dim Wy As Single        'NDN_Wy	момент сопротивления сечения нетто, относительно оси Y 						
    Dim Sum_Aw As Single    'NDN_Aw	площадь стенки (или нескольких стенок) сечения						
    Dim Af_min As Single    'NDN_Af	площадь наименьшего пояса						
    Dim Sum_tw As Single    'NDN_tw	сумма толщин стенок (если имеется более одной стенки)						
    ''' <summary>
    ''' Entered in t·m, the unit the report prints. R_003 multiplies it by 100 so that dividing by a
    ''' section modulus in cm³ gives t/cm²; for example 20 t·m over 1000 cm³ gives 2000/1000 = 2
    ''' before cx, β and δ2 are applied. A zero value also switches the shear limit used in Δτ_x and
    ''' the formula image the report shows.
    ''' </summary>
    Dim M_x As Single       'NDN_Mx	момент относительно оси Х (опорный момент)						
    ''' <summary>
    ''' Multiplied by 100 and divided by cy·Wy in σ_My. A zero value switches Δτ_y from the 0.5·Rs
    ''' limit to Rs·γc and picks a different formula image in the report.
    ''' </summary>
    Dim M_y As Single       'NDN_My	момент относительно оси Y 						
    ''' <summary>
    ''' An exact zero here counts as pure bending about X: R_003 then replaces cx by 0.5·(1+cx), and
    ''' the report prints that correction step. The value, sign included, goes straight into τ_x and
    ''' therefore into the choice of β band.
    ''' </summary>
    Dim Qx As Single        'NDN_Qx	поперечная сила в плоскости оси Х (Q_x)						
    ''' <summary>
    ''' Divided by twice or three times Af_min to give τ_y. An exact zero triggers the same
    ''' halfway-to-1 correction of cy that Qx triggers for cx.
    ''' </summary>
    Dim Qy As Single        'NDN_Qy	поперечная сила в плоскости оси Y (Q_y)						
    ''' <summary>
    ''' Entered in t·m², the unit the report prints. It is multiplied by 10000 before dividing by
    ''' cω·Ww in cm⁴, so σ_Bw comes out in t/cm².
    ''' </summary>
    Dim Bw As Single        'NDN_Bw	бимомент сечения						
    ''' <summary>
    ''' Kept in MPa. It is converted only through Ry, and the report prints this raw value next to
    ''' its t/cm² equivalent.
    ''' </summary>
    Dim Ryn As Single       'NDN_Ry	расчетное сопротивление проката, МПа						
    ''' <summary>
    ''' Computed, not read: Ryn in MPa divided by γm and by 98.1, since 1 t/cm² equals 98.1 MPa. For
    ''' Ryn = 245 and γm = 1.025 this gives 239.02/98.1 ≈ 2.437 t/cm². Every normal-stress
    ''' percentage divides by Ry·γc.
    ''' </summary>
    Dim Ry As Single        'расчетное сопротивление проката, т/см								
    ''' <summary>
    ''' Always 0.58·Ry, so Ry ≈ 2.437 gives Rs ≈ 1.413 t/cm². The β bands, the 0.9 overshear test
    ''' and both shear percentages divide by this value, so a zero Ryn makes those ratios infinite
    ''' or NaN.
    ''' </summary>
    Dim Rs As Single        'расчетное сопротивление проката на срез, т/см								
    Dim γc As Single        'NDN_Gc	коэффициент условий работы							
    ''' <summary>
    ''' Divides Ryn when Ry is formed, so it must be non-zero. The report prints it rounded beside
    ''' Ryn/98.1 to show how Ry was obtained.
    ''' </summary>
    Dim γm As Single        'NumericUpDown1	коэффициент надежности по материалу 							
    ''' <summary>
    ''' Sets the cap 1.15·γf that both cx and cy are limited to after the pure-bending correction.
    ''' With γf = 1 the cap is 1.15, so the fixed cy of 1.47 is always cut to 1.15.
    ''' </summary>
    Dim γf As Single        'NDN_Gf	коэффициент надежности по нагрузке							
    Dim F As Single         'NDN_F	величина сосредоточенной силы, т							
    ''' <summary>
    ''' Together with h_ef it forms the spread length Lef + 2·h_ef over which F is divided, times
    ''' the wall thickness Sum_tw. It matters only when CheckBox1 on frm003 is ticked.
    ''' </summary>
    Dim Lef As Single       'NDN_Lef	размер участка приложения нагрузки, см 							
    Dim h_ef As Single      'NDN_h	расстояние от опорной плоскости до расчетного сечения, см							
    ''' <summary>
    ''' With d_w it forms α_w = s_w/(s_w − d_w) when CheckBox2 is ticked; for s_w = 10 and d_w = 2
    ''' that is 10/8 = 1.25. Equal values make the denominator zero.
    ''' </summary>
    Dim s_w As Single       'NDN_sw	расстояние между отверстиями в стенке, см							
    Dim s_f As Single       'NDN_sf	расстояние между отверстиями в полках, см							
    Dim d_w As Single       'NDN_dw	диаметр отверстия в стенке, см							
    Dim d_f As Single       'NDN_df	диаметр отверстия в полке, см							
    ''' <summary>
    ''' Multiplies σ_My and also the σ' value from which cω is built. The report prints it as the
    ''' ratio of net to gross section modulus about Y.
    ''' </summary>
    Dim δ1 As Single        'NDN_δ1	коэффициент учёта ослабления отверстиями в полках						
    ''' <summary>
    ''' Multiplies only σ_Mx; cω and σ' use δ1 instead.
    ''' </summary>
    Dim δ2 As Single        'NDN_δ2	коэффициент учёта ослабления отверстиями в стенке						
    ''' <summary>
    ''' Set in R_003 from the first 34 characters of frm003.Label10 and, for a welded section, from
    ''' frmSechenie.CheckBox1; any other caption gives 4. Value 3 uses 2·Af_min in the cx table and
    ''' 3·Af_min in τ_y, and only value 4 reads cy from the ratio table.
    ''' </summary>
    Dim Tip_Secheniya As Byte   '1 - прокатное сечение, 2 - свариваемое симметричное, 3 - свариваемое несимметричное (2 сечения)						

    'Промежуточные величины
    Dim α_w As Single       'коэффициент увеличения касательных напряжений ввиду ослабления стенки отверстиями 						
    ''' <summary>
    ''' Follows the same rule as α_w but for the flanges, gated by CheckBox3, and it scales only
    ''' τ_y. The report compares it with 1 to decide whether to list flange holes.
    ''' </summary>
    Dim α_f As Single       'коэффициент увеличения касательных напряжений ввиду ослабления полки отверстиями 						
    ''' <summary>
    ''' Goes through three stages in R_003: the table value, the correction when Qx = 0, then the
    ''' 1.15·γf cap. Only the final value feeds σ', cω and σ_Mx; the stages are copied to cx_Temp1
    ''' to cx_Temp3 for the report.
    ''' </summary>
    Dim cx As Single        'коэффициент (по ТАБЛИЦА Е.1)								
    ''' <summary>
    ''' Goes through the same three stages as cx, with Qy deciding the correction. The final value
    ''' divides σ_My.
    ''' </summary>
    Dim cy As Single        'коэффициент (по ТАБЛИЦА Е.1)								
    ''' <summary>
    ''' A straight-line function of σ', so it depends on the final cx and must be computed after cx
    ''' is capped. It divides σ_Bw.
    ''' </summary>
    Dim cω As Single        'коэффициент (по ТАБЛИЦА 10а)								
    ''' <summary>
    ''' Equals 1 for τ_x up to 0.5·Rs, is reduced by a fourth-power term up to 0.9·Rs, and is 0
    ''' beyond that. The zero case is never used as a divisor because σ_Mx is skipped then.
    ''' </summary>
    Dim β As Single         'коэффициент								
    ''' <summary>
    ''' Holds the marker value 1.0E+08 instead of a stress when τ_x/Rs &gt; 0.9. Δσ and the report
    ''' check that same condition, so the marker is neither printed nor used in a percentage.
    ''' </summary>
    Dim σ_Mx As Single      'напряжения											
    Dim σ_My As Single      'напряжения											
    Dim σ_Bw As Single      'напряжения											
    ''' <summary>
    ''' Zero both when CheckBox1 is unticked and when F is zero. The report uses σ_loc &lt;&gt; 0 as
    ''' its only test for whether a local load exists.
    ''' </summary>
    Dim σ_loc As Single     'местные напряжения											
    ''' <summary>
    ''' Units are t/cm². The sign follows Qx, so a negative shear always falls in the β = 1 band.
    ''' </summary>
    Dim τ_x As Single       'касательные напряжения											
    ''' <summary>
    ''' Units are t/cm². The divisor is 3·Af_min for section type 3 and 2·Af_min otherwise.
    ''' </summary>
    Dim τ_y As Single       'касательные напряжения											
    'Величины для проверки на пользователя
    Dim Δσ As Single    'окончательный коэффициент для проверки на пользователя								
    ''' <summary>
    ''' These values, and Δσ above, are percentages of the permitted stress: below 100 passes and
    ''' 100 or more fails. They set the label colours, the progress bar ranges, the verdict on
    ''' frm003 and every pass/fail sentence in the report. Δσ is forced to 999999 when τ_x/Rs
    ''' exceeds 0.9.
    ''' </summary>
    Dim Δτ_x As Single  'окончательный коэффициент для проверки на пользователя								
    Dim Δτ_y As Single  'окончательный коэффициент для проверки на пользователя								
    Dim Δσ_loc As Single  'окончательный коэффициент для проверки на пользователя								
    'Величины для отчета
    Dim cx_Temp1 As Single      'коэффициент до округл x
    Dim cx_Temp2 As Single      'коэффициент до округл
    Dim cx_Temp3 As Single      'коэффициент до округл
    Dim cy_Temp1 As Single      'коэффициент до округл y
    Dim cy_Temp2 As Single      'коэффициент до округл
    Dim cy_Temp3 As Single      'коэффициент до округл


    ''' <summary>
    ''' Runs the whole check with no parameters and no return value; the results live in module
    ''' fields and on frm003 controls. The order of steps matters: cω needs the final cx, β needs
    ''' τ_x, σ_Mx needs β, and every percentage needs Ry and Rs from the first block.
    ''' Zapolnenie_Otcheta_003 calls it before each report, so the report never reads old fields.
    ''' </summary>
    Sub R_003()
        ' Every reference starting with a dot below is a control of frm003. The only outside
        ' control read is frmSechenie.CheckBox1.
        With frm003
            'Вычитка переменных
            Ww = CType(.NDN_Ww.Value, Single)               'NDN_Ww	секториальный момент инерции сечения, ω						
            Wx = CType(.NDN_Wx.Value, Single)               'NDN_Wx	момент сопротивления сечения нетто, относительно оси Х 						
            Wy = CType(.NDN_Wy.Value, Single)               'NDN_Wy	момент сопротивления сечения нетто, относительно оси Y 						
            Sum_Aw = CType(.NDN_Aw.Value, Single)           'NDN_Aw	площадь стенки (или нескольких стенок) сечения						
            Af_min = CType(.NDN_Af.Value, Single)           'NDN_Af	площадь наименьшего пояса						
            Sum_tw = CType(.NDN_tw.Value, Single)           'NDN_tw	сумма толщин стенок (если имеется более одной стенки)						
            M_x = CType(.NDN_Mx.Value, Single)              'NDN_Mx	момент относительно оси Х (опорный момент)						
            M_y = CType(.NDN_My.Value, Single)             'NDN_My	момент относительно оси Y 						
            Qx = CType(.NDN_Qx.Value, Single)               'NDN_Qx	поперечная сила в плоскости оси Х (Q_x)						
            Qy = CType(.NDN_Qy.Value, Single)               'NDN_Qy	поперечная сила в плоскости оси Y (Q_y)						
            Bw = CType(.NDN_Bw.Value, Single)               'NDN_Bw	бимомент сечения						
            ' Read before γm, but Ry is formed only after γm is read as well.
            Ryn = CType(.NDN_Ry.Value, Single)              'NDN_Ry	расчетное сопротивление проката, МПа						
            γc = CType(.NDN_Gc.Value, Single)               'NDN_Gc	коэффициент условий работы							
            γm = CType(.NumericUpDown1.Value, Single)       'NumericUpDown1	коэффициент надежности по материалу 							
            γf = CType(.NDN_Gf.Value, Single)               'NDN_Gf	коэффициент надежности по нагрузке							
            ' Placed after the γm read on purpose; moved any earlier, it would divide by the γm
            ' left over from the previous run.
            Ry = CType((Ryn / γm) / 98.1, Single)           'расчетное сопротивление проката, т/см							
            ' Depends on the Ry just computed, so these two lines must stay in this order.
            Rs = CType(0.58 * Ry, Single)                   'расчетное сопротивление проката на срез, т/см								
            ' F, Lef, h_ef and Sum_tw are read even when CheckBox1 is off; they are used only
            ' inside σ_loc.
            F = CType(.NDN_F.Value, Single)                 'NDN_F	величина сосредоточенной силы, т							
            Lef = CType(.NDN_Lef.Value, Single)             'NDN_Lef	размер участка приложения нагрузки, см 							
            h_ef = CType(.NDN_h.Value, Single)              'NDN_h	расстояние от опорной плоскости до расчетного сечения, см							
            ' Hole data are always read, and CheckBox2 and CheckBox3 decide later whether α_w and
            ' α_f use them. IIf evaluates both of its arguments, so the ratio is computed even
            ' when a box is unticked. With Single operands a zero denominator yields infinity or
            ' NaN rather than an exception, and that result is discarded.
            s_w = CType(.NDN_sw.Value, Single)              'NDN_sw	расстояние между отверстиями в стенке, см							
            s_f = CType(.NDN_sf.Value, Single)              'NDN_sf	расстояние между отверстиями в полках, см							
            d_w = CType(.NDN_dw.Value, Single)              'NDN_dw	диаметр отверстия в стенке, см							
            d_f = CType(.NDN_df.Value, Single)              'NDN_df	диаметр отверстия в полке, см							
            δ1 = CType(.NDN_δ1.Value, Single)               'NDN_δ1	коэффициент учёта ослабления отверстиями в полках						
            δ2 = CType(.NDN_δ2.Value, Single)               'NDN_δ2	коэффициент учёта ослабления отверстиями в стенке						

            'Определение данных о сечении
            α_w = CType(IIf(.CheckBox2.Checked, s_w / (s_w - d_w), 1), Single)       'коэффициент увеличения касательных напряжений ввиду ослабления стенки отверстиями						
            α_f = CType(IIf(.CheckBox3.Checked, s_f / (s_f - d_f), 1), Single)       'коэффициент увеличения касательных напряжений ввиду ослабления полки отверстиями						

            'Ищем тип сечения Tip_Secheniya
            Select Case Left(.Label10.Text, 34)
                'прокатный двутавр
                Case "Расчетное сечение: прокатный двута"
                    ' The caption is matched on its first 34 characters only, so any caption that
                    ' begins with this exact text counts as a rolled I-beam, whatever follows.
                    Tip_Secheniya = 1
                    'свариваемый двутавр 
                    'определим симметричен ли он Af_max=Af_min
                Case "Расчетное сечение: сварной двутавр"
                    ' For the welded caption the asymmetry flag comes from the second form: ticked
                    ' gives 3, unticked gives 2. CType turns the Object that IIf returns back into
                    ' a Byte.
                    Tip_Secheniya = CType(IIf(frmSechenie.CheckBox1.Checked, 3, 2), Byte)

                ' Any caption matching neither prefix, including an empty one, ends up here with
                ' value 4. Later, 4 uses the symmetric cx table and the variable cy table.
                Case Else
                    Tip_Secheniya = 4
            End Select

            ' Chooses the cx table. Tip_Secheniya only ever holds 1 to 4, so Case Else here means
            ' 3. That case uses 2·Af_min as the larger flange area, matching the Af,max = 2·Af_min
            ' that the report prints.
            Select Case Tip_Secheniya
                Case 1, 2, 4
                    ' Each line tests one ratio band and, once it has set cx, jumps past the
                    ' remaining tests with GoTo. The bands chain so that each band's end value is
                    ' the next band's start value (1.19 at 0.25, 1.12 at 0.5, and so on). L_Interp
                    ' receives the ratio, the band bounds and the table values at those bounds. A
                    ' ratio exactly on a boundary, such as 0.5, falls in the band that starts
                    ' there, and a negative ratio falls in the first band.
                    If Af_min / Sum_Aw < 0.25 Then cx = L_Interp(Af_min / Sum_Aw, 0.0, 0.25, 1.4, 1.19) : GoTo Continue_Prim_sech_type_x
                    If Af_min / Sum_Aw >= 0.25 And Af_min / Sum_Aw < 0.5 Then cx = L_Interp(Af_min / Sum_Aw, 0.25, 0.5, 1.19, 1.12) : GoTo Continue_Prim_sech_type_x
                    If Af_min / Sum_Aw >= 0.5 And Af_min / Sum_Aw < 1.0 Then cx = L_Interp(Af_min / Sum_Aw, 0.5, 1.0, 1.12, 1.07) : GoTo Continue_Prim_sech_type_x
                    If Af_min / Sum_Aw >= 1.0 And Af_min / Sum_Aw < 2.0 Then cx = L_Interp(Af_min / Sum_Aw, 1.0, 2.0, 1.07, 1.04) : GoTo Continue_Prim_sech_type_x
                    If Af_min / Sum_Aw >= 2.0 And Af_min / Sum_Aw < 6.0 Then cx = L_Interp(Af_min / Sum_Aw, 2.0, 6.0, 1.04, 1.02) : GoTo Continue_Prim_sech_type_x
                    ' Reached only when no band matched, so ratios of 6 or more take the last
                    ' table value, 1.02. A zero Sum_Aw gives an infinite or NaN ratio, which fails
                    ' every band test and also ends here.
                    cx = 1.02
                Case Else
                    ' Unsymmetrical section: the band layout is the same as above, but the ratio
                    ' is 2·Af_min/Sum_Aw and the values run from 2.0 down to 1.12. For Af_min = 20
                    ' and Sum_Aw = 40 the ratio is 1.0, so the band from 1.0 to 2.0 that starts at
                    ' 1.28 is used.
                    If Af_min * 2 / Sum_Aw < 0.25 Then cx = L_Interp(Af_min * 2 / Sum_Aw, 0.0, 0.25, 2.0, 1.57) : GoTo Continue_Prim_sech_type_x
                    If Af_min * 2 / Sum_Aw >= 0.25 And Af_min * 2 / Sum_Aw < 0.5 Then cx = L_Interp(Af_min * 2 / Sum_Aw, 0.25, 0.5, 1.57, 1.4) : GoTo Continue_Prim_sech_type_x
                    If Af_min * 2 / Sum_Aw >= 0.5 And Af_min * 2 / Sum_Aw < 1.0 Then cx = L_Interp(Af_min * 2 / Sum_Aw, 0.5, 1.0, 1.4, 1.28) : GoTo Continue_Prim_sech_type_x
                    If Af_min * 2 / Sum_Aw >= 1.0 And Af_min * 2 / Sum_Aw < 2.0 Then cx = L_Interp(Af_min * 2 / Sum_Aw, 1.0, 2.0, 1.28, 1.18) : GoTo Continue_Prim_sech_type_x
                    If Af_min * 2 / Sum_Aw >= 2.0 And Af_min * 2 / Sum_Aw < 6.0 Then cx = L_Interp(Af_min * 2 / Sum_Aw, 2.0, 6.0, 1.18, 1.12) : GoTo Continue_Prim_sech_type_x
                    ' Fallback for ratios of 6 or more, or a non-finite ratio, matching the
                    ' symmetric table.
                    cx = 1.12
            End Select

' Both the band lines and the fallback arrive here. The label exists only so the band lines can
' skip the tests that follow them.
Continue_Prim_sech_type_x:
            'Требуется упрощенная проверка коэффициента "cx" для отчета
            cx_Temp1 = cx
            ' Types 1, 2 and 3 all take a fixed cy of 1.47; only type 4 uses the ratio table.
            Select Case Tip_Secheniya
                Case 1, 2, 3
                    cy = 1.47
                Case Else
                    ' For type 4 the values rise with the ratio, from 1.01 at 0 to 1.32 at 6,
                    ' using Af_min/Sum_Aw without doubling. The same GoTo pattern skips the
                    ' remaining bands.
                    If Af_min / Sum_Aw < 0.25 Then cy = L_Interp(Af_min / Sum_Aw, 0.0, 0.25, 1.01, 1.07) : GoTo Continue_Prim_sech_type_y
                    If Af_min / Sum_Aw >= 0.25 And Af_min / Sum_Aw < 0.5 Then cy = L_Interp(Af_min / Sum_Aw, 0.25, 0.5, 1.07, 1.12) : GoTo Continue_Prim_sech_type_y
                    If Af_min / Sum_Aw >= 0.5 And Af_min / Sum_Aw < 1.0 Then cy = L_Interp(Af_min / Sum_Aw, 0.5, 1.0, 1.12, 1.19) : GoTo Continue_Prim_sech_type_y
                    If Af_min / Sum_Aw >= 1.0 And Af_min / Sum_Aw < 2.0 Then cy = L_Interp(Af_min / Sum_Aw, 1.0, 2.0, 1.19, 1.26) : GoTo Continue_Prim_sech_type_y
                    If Af_min / Sum_Aw >= 2.0 And Af_min / Sum_Aw < 6.0 Then cy = L_Interp(Af_min / Sum_Aw, 2.0, 6.0, 1.26, 1.32) : GoTo Continue_Prim_sech_type_y
                    ' Fallback for ratios of 6 or more, or a non-finite ratio.
                    cy = 1.32
            End Select
            'Требуется упрощенная проверка коэффициента "cу" для отчета
Continue_Prim_sech_type_y:
            ' Reached both from the band lines and by falling through the Select, so cy is always
            ' set before this snapshot is taken.
            cy_Temp1 = cy
            '
            If Qx = 0.0 Then cx = 0.5 * (1.0 + cx)
            ' This correction and the matching one for cx move the coefficient halfway towards 1;
            ' for example 1.47 becomes 1.235. The test is for exact equality with 0.0, so any
            ' non-zero shear, however small, skips it.
            If Qy = 0.0 Then cy = 0.5 * (1.0 + cy)
            'Требуется проверка коэффициентов на пользователя для Cx
            cx_Temp2 = CType(IIf(Qx = 0.0, 0.5 * (1.0 + cx_Temp1), cx_Temp1), Single)
            'Требуется проверка коэффициентов на пользователя для Cу
            cy_Temp2 = CType(IIf(Qy = 0.0, 0.5 * (1.0 + cy_Temp1), cy_Temp1), Single)

            ' Caps the coefficient at 1.15·γf after the correction, which is why the correction
            ' must come first. With γf = 1, a cx of 1.12 corrected to 1.06 stays 1.06, and a cy of
            ' 1.47 becomes 1.15 whether or not it was corrected. The Object from IIf is assigned
            ' back into the Single field.
            cx = IIf(cx > 1.15 * γf, 1.15 * γf, cx)
            cy = IIf(cy > 1.15 * γf, 1.15 * γf, cy)
            '
            'Требуется проверка коэффициентов на пользователя
            cx_Temp3 = IIf(cx_Temp2 > 1.15 * γf, 1.15 * γf, cx_Temp2)
            ' The Temp chain repeats the same correction and cap starting from cx_Temp1 and
            ' cy_Temp1, so cx_Temp3 and cy_Temp3 always match the final cx and cy.
            cy_Temp3 = IIf(cy_Temp2 > 1.15 * γf, 1.15 * γf, cy_Temp2)

            ' Turns σ' = δ1·M_x·100/(cx·Wx·Ry·γc) into cω with a fixed straight line; for σ' = 0.5
            ' this gives about 1.030 + 1.444 = 2.474. The report prints the same σ' expression
            ' next to this cω, so both must use the final cx computed above.
            cω = CType(2.06090909 * (δ1 * M_x * 100 / (cx * Wx * Ry * γc)) + 1.44354545, Single)                                '(для двутаврового симметричного сечения) - опр "cω" по "σ'", "Ry"							
            τ_x = CType(α_w * Qx / Sum_Aw, Single)
            τ_y = CType(IIf(Tip_Secheniya = 3, α_f * Qy / (3 * Af_min), α_f * Qy / (2 * Af_min)), Single) '2 - для всех остальных случаев

            ' τ_x is α_w·Qx/Sum_Aw, so 10 t over 40 cm² with α_w = 1 gives 0.25 t/cm². τ_y is
            ' α_f·Qy divided by 3·Af_min for type 3 and by 2·Af_min otherwise. A τ_x up to half of
            ' Rs leaves β at 1, and the GoTo skips the other bands.
            If τ_x <= 0.5 * Rs Then β = 1.0 : GoTo Continue_prim_001
            ' Between 0.5·Rs and 0.9·Rs, β = 1 − 0.2/(Af_min/Sum_Aw + 0.25)·(τ_x/Rs)^4. With a
            ' ratio of 0.5 and τ_x/Rs = 0.8 this is 1 − 0.2667·0.4096 ≈ 0.891.
            If τ_x > 0.5 * Rs And τ_x <= 0.9 * Rs Then β = CType(1.0 - (0.2 / (Af_min / Sum_Aw + 0.25)) * (τ_x / Rs) ^ 4, Single) : GoTo Continue_prim_001
            β = 0.0

' β is 0 only when τ_x is beyond 0.9·Rs. The next test catches that case, so σ_Mx never divides by
' a zero β.
Continue_prim_001:
            ' Stores the 1.0E+08 marker and jumps over the division by β. The Δσ line and the
            ' report test the same τ_x/Rs > 0.9 condition and set their own outcome for this case.
            If τ_x / Rs > 0.9 Then σ_Mx = 1.0E+08 : GoTo Continue_prim_002
            σ_Mx = CType(δ2 * M_x * 100 / (cx * β * Wx), Single)
' The remaining stresses do not depend on the τ_x branch: σ_My uses δ1 and cy, σ_Bw uses the
' ×10000 factor and cω, and σ_loc is computed only when CheckBox1 is ticked. For F = 5 t, Lef =
' 10, h_ef = 2 and Sum_tw = 1, σ_loc = 5/(14·1) ≈ 0.357 t/cm².
Continue_prim_002:
            σ_My = CType(δ1 * M_y * 100 / (cy * Wy), Single)                                                'σ_y		напряжения						
            σ_Bw = CType(Bw * 10000 / (cω * Ww), Single)                                                    'σ_ω		напряжения			
            σ_loc = CType(IIf(.CheckBox1.Checked, F / ((Lef + 2 * h_ef) * Sum_tw), 0), Single)          'σ_loc		местные напряжения						

            Δσ = CType(IIf(τ_x / Rs > 0.9, 999999, (σ_Mx + σ_My + σ_Bw) * 100 / Ry / γc), Single)
            Δτ_x = CType(IIf(M_x = 0.0, τ_x * 100 / Rs / γc, τ_x * 100 / (0.9 * Rs)), Single)
            Δτ_y = CType(IIf(M_y = 0.0, τ_y * 100 / Rs / γc, τ_y * 100 / (0.5 * Rs)), Single)
            Δσ_loc = CType(σ_loc * 100 / Ry / γc, Single)

            ' The percentages above are stress divided by allowed stress, times 100. Δσ and Δσ_loc
            ' divide by Ry·γc, so a sum of 2.0 with Ry 2.437 and γc 1 gives ≈ 82.1. Δτ_x uses
            ' Rs·γc when M_x = 0 and 0.9·Rs otherwise; Δτ_y uses Rs·γc when M_y = 0 and 0.5·Rs
            ' otherwise. When τ_x/Rs exceeds 0.9, the bending bar is just shown full with "> 100
            ' %" instead of the 999999 value.
            If τ_x / Rs > 0.9 Then
                .Label57.ForeColor = Color.Red
                .ProgressBar1.Maximum = 100
                .ProgressBar1.Value = 100
                .Label57.Text = "> 100 %"
            Else
                .Label57.ForeColor = IIf(Δσ < 100, Color.DarkGreen, Color.Red)
                ' Maximum is raised to the percentage before Value is set, because a ProgressBar
                ' rejects a Value above its Maximum. Both go through the same Integer conversion,
                ' which rounds half to even (82.6 gives 83, 82.5 gives 82), so Value never exceeds
                ' Maximum.
                .ProgressBar1.Maximum = CType(IIf(Δσ < 100, 100, Δσ), Integer)
                .ProgressBar1.Value = CType(Δσ, Integer)
                ' The label rounds to one decimal with Math.Round while the bar uses a whole
                ' number, so the two can differ slightly.
                .Label57.Text = CType(System.Math.Round(Δσ, 1), String) & " %"
            End If

            ' Same colour, range and text pattern for the X shear check; 100 and above shows red.
            .Label58.ForeColor = IIf(Δτ_x < 100, Color.DarkGreen, Color.Red)
            .ProgressBar2.Maximum = CType(IIf(Δτ_x < 100, 100, Δτ_x), Integer)
            .ProgressBar2.Value = CType(Δτ_x, Integer)
            .Label58.Text = CType(System.Math.Round(Δτ_x, 1), String) & " %"

            ' Same pattern for the Y shear percentage.
            .Label59.ForeColor = IIf(Δτ_y < 100, Color.DarkGreen, Color.Red)
            .ProgressBar3.Maximum = CType(IIf(Δτ_y < 100, 100, Δτ_y), Integer)
            .ProgressBar3.Value = CType(Δτ_y, Integer)
            .Label59.Text = CType(System.Math.Round(Δτ_y, 1), String) & " %"

            ' Local-load check. With CheckBox1 off, σ_loc and therefore Δσ_loc are 0, which leaves
            ' an empty green bar showing 0 %.
            .Label62.ForeColor = IIf(Δσ_loc < 100, Color.DarkGreen, Color.Red)
            .ProgressBar6.Maximum = CType(IIf(Δσ_loc < 100, 100, Δσ_loc), Integer)
            .ProgressBar6.Value = CType(Δσ_loc, Integer)
            .Label62.Text = CType(System.Math.Round(Δσ_loc, 1), String) & " %"

            ' The overall verdict needs all four percentages below 100. When τ_x/Rs > 0.9, Δσ
            ' holds 999999, so this also reports failure.
            .Label56.Text = CType(IIf(Δσ < 100 And Δτ_x < 100 And Δτ_y < 100 And Δσ_loc < 100, "Сечение удовлетворяет условию прочности", "Сечение НЕ удовлетворяет условию прочности"), String)
            .Label56.ForeColor = IIf(Δσ < 100 And Δτ_x < 100 And Δτ_y < 100 And Δσ_loc < 100, Color.DarkGreen, Color.Red)
        End With
    End Sub

    ''' <summary>
    ''' Builds the report from the shared module fields, so it starts by rerunning R_003, which also
    ''' refreshes the labels on frm003. The output goes into frmReport.RtfRep: first the opening RTF
    ''' resource, then a long fixed sequence of helper calls, each section drawn from one group of
    ''' fields, then the closing resource spliced in before the final brace. The branches inside
    ''' repeat R_003's own decisions (type 3, Qx = 0, the τ_x/Rs bands, M_x = 0), so the printed
    ''' reasoning matches the computed numbers.
    ''' </summary>
    Sub Zapolnenie_Otcheta_003()
        'Обновим значения на форме
        R_003()
        'Запись отчета

        With frmReport
            'Делаем rich text box, в которую пишем отчет, доступными для записи
            .RtfRep.ReadOnly = False
            'Очищаем его перед записью
            .RtfRep.Clear()
            'Начальный заголовок
            .RtfRep.Rtf = My.Resources.Resource1.txt_003_01 & "}"

            ' From here on the report is built by T_TEXT, T_SUB, T_UP, T_TEXTCOLOR, TXTCRLF and
            ' TXTImagePaste calls in a fixed order, so moving a call moves its text. The first
            ' line repeats the frm003.Label10 caption, the same caption that chose Tip_Secheniya.
            TXTCRLF()
            T_TEXT(frm003.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            ' The background colour of the bimoment control serves as the flag: only LightSalmon
            ' adds the warning that the section is not a symmetric I-beam. Whatever sets that
            ' colour on frm003 decides whether this sentence appears.
            If frm003.NDN_Bw.BackColor = Color.LightSalmon Then
                T_TEXT(frm003.Label10.Text & " - не является симметричным двутавром, поэтому расчет может быть некорректен, т.к. выходит за границы применимости [1] в части бимомента.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If

            ' Input summary: each quantity is written as a base letter, then a piece passed to
            ' T_SUB with size 10 and offset −4, then the value and unit, plus T_UP with offset 6
            ' for the unit's power. For example W, ω, " = … см", 4. The values are field contents
            ' formatted with ToString, so they follow the current culture's number format.
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ω", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Ww.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("4", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Wx.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Wy.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("3", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Af_min.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_Aw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' Moments and forces are printed in t·m and t, the units R_003 scales by 100 or 10000
            ' before dividing by the section properties in cm.
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_x.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & M_y.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qx.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Qy.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ω", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Bw.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("yn", 10, FontStyle.Italic, -4)
            ' Ryn is printed straight from the control and again after dividing by 98.1, the same
            ' conversion used for Ry but without γm; only the converted figure goes through
            ' OKRUGLENIE.
            T_TEXT(" = " & frm003.NDN_Ry.Value.ToString & " МПа = " & OKRUGLENIE(Ryn / 98.1).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("c", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γc.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("m", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γm.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & γf.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            ' The local-load block appears only when σ_loc is non-zero, so a ticked CheckBox1 with
            ' F = 0 is reported as having no local load.
            If σ_loc <> 0 Then
                T_TEXT("Имеются местные напряжения от локальной нагрузки", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" F:", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("F", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" = " & F.ToString & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("L", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("ef", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & Lef.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" = " & h_ef.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Местных напряжений от локальной нагрузки не имеется.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If

            ' Web holes are listed only when α_w differs from 1. A ticked CheckBox2 with d_w = 0
            ' gives α_w = 1, so the report then says the web has no holes.
            If α_w <> 1 Then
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

            ' Same rule for the flanges, using α_f.
            If α_f <> 1 Then
                T_TEXT("В полках балки имеются отверстия:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("s", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_f.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("d", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & d_f.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Полки балки не имеют отверстий.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If

            ' δ1 and δ2 are joined straight into the strings without ToString or rounding, using
            ' the language's default conversion of Single to String.
            T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("у", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличиваются на коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(", равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси Y: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & δ1, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличиваются на коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("2", 10, FontStyle.Italic, -4)
            T_TEXT(", равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси X: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("2", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & δ2, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Расчет", FontStyle.Bold + FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличения касательных напряжений ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("х", 10, FontStyle.Italic, -4)
            T_TEXT(" ввиду ослабления стенки отверстиями определяется по формуле (1).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' Formula images come from My.Resources.Resource1 and are pasted in the order they are
            ' numbered in the text, from (1) onward, so the numbering depends on keeping these
            ' pastes in sequence.
            TXTImagePaste(My.Resources.Resource1.png75, HorizontalAlignment.Center)
            TXTCRLF()
            If α_w <> 1 Then
                T_TEXT("Подставляя значения, получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                ' Rebuilds α_w as text from s_w and d_w and shows the rounded field, so this
                ' printed expression has to stay in step with R_003's formula.
                T_TEXT(" = " & s_w & "/(" & s_w & "-" & d_w & ") = " & OKRUGLENIE(α_w), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку стенка балки не имеет отверстий, коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" принимаем равным 1.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" увеличения касательных напряжений ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("у", 10, FontStyle.Italic, -4)
            T_TEXT(" определяется по формуле (2).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png76, HorizontalAlignment.Center)
            TXTCRLF()
            If α_f <> 1 Then
                T_TEXT("Подставляя значения, получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & s_f & "/(" & s_f & "-" & d_f & ") = " & OKRUGLENIE(α_f), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку полки балки не имеют отверстий, коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" принимаем равным 1.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("Расчетное сопротивление проката ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(", исходя из табл. 2 [1], определяется по формуле (3).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png90, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            ' Shows Ryn/98.1 and γm, each rounded, then the rounded Ry field. Because each part is
            ' rounded on its own, the quotient of the printed numbers can differ in the last digit
            ' from the printed Ry.
            T_TEXT(" = " & OKRUGLENIE(Ryn / 98.1) & "/" & OKRUGLENIE(γm) & " = " & OKRUGLENIE(Ry) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()

            T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" согласно табл. 2 [1]: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0,58", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            ' Rs is printed as 0.58·Ry with the literal 0,58 in the text, matching the constant in
            ' R_003. The two have to be changed together.
            T_TEXT(" = 0,58·" & OKRUGLENIE(Ry) & " = " & OKRUGLENIE(Rs) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Площадь ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("меньшего", FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT(" пояса сечения: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f, min", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Af_min.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' For type 3 the larger flange is printed as 2·Af_min, the same doubling the
            ' unsymmetrical cx table uses; for every other type the larger flange equals the
            ' smaller one.
            If Tip_Secheniya = 3 Then   'несимметричный
                T_TEXT("Площадь ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("большего", FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" пояса (для несимметричного двутаврового сечения) принимается в два раза больше площади меньшего: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f, max", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & (Af_min * 2).ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
            Else
                T_TEXT("Площадь ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("большего", FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" пояса сечения равна площади меньшего пояса: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f, max", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & Af_min.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
            End If
            T_TEXT("Площадь стенки (или нескольких стенок) сечения: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Sum_Aw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("Частное от деления ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f, min", 10, FontStyle.Italic, -4)
            T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & Af_min & "/" & Sum_Aw & " = " & OKRUGLENIE(Af_min / Sum_Aw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' The ratio printed here is the one the cx table used: 2·Af_min/Sum_Aw for type 3 and
            ' Af_min/Sum_Aw otherwise. For type 4, cy also used Af_min/Sum_Aw.
            If Tip_Secheniya = 3 Then   'несимметричный сечением
                T_TEXT("Частное от деления ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f, max", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & Af_min * 2 & "/" & Sum_Aw & " = " & OKRUGLENIE(Af_min * 2 / Sum_Aw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Частное от деления ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f, max", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("w", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & Af_min & "/" & Sum_Aw & " = " & OKRUGLENIE(Af_min / Sum_Aw), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()

            T_TEXT("Проверим каждое из условий прочности и на основании результатов этих проверок сделаем вывод о прочности расчетного сечения.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Для этого найдем эмпирические коэффициенты ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(", c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(", c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("ω", 10, FontStyle.Italic, -4)
            T_TEXT(", β", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_TEXT(", учитывающие пластические свойства сечения.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" определяется по табл. Е.1 [1] в зависимости от типа сечения и отношения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f, max", 10, FontStyle.Italic, -4)
            T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            TXTCRLF()
            T_TEXT("Применяя интер- и, при необходимости, экстраполяцию, по табл. Е.1 [1] имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            ' Prints cx_Temp1, the table value before correction, so the three printed stages of
            ' cx show the table value, the Qx correction and the cap in turn.
            T_TEXT(" = " & OKRUGLENIE(cx_Temp1), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' Uses the same exact-zero test that R_003 applies, so the correction text appears
            ' exactly when cx was corrected.
            If Qx = 0.0 Then 'чистый изгиб
                T_TEXT("Поскольку относительно оси Х наблюдается чистый изгиб ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0)", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" требует корректировки по формуле: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,5·(1+", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(")", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("Имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp2), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку относительно оси Х чистый изгиб не наблюдается ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0)", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" не требует корректировки.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            ' The cap test uses cx_Temp2, the corrected value, just as R_003 capped cx after
            ' correcting it. When the value is not above the cap, the final value printed is
            ' cx_Temp3, which then equals cx_Temp2.
            If cx_Temp2 > 1.15 * γf Then ' cx>1.15*Gf
                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp2) & " > 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = 1,15·γ", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp3), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp2) & " < 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("x", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cx_Temp3), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If

            ' The cy section follows the same three stages. For types 1 to 3 the printed table
            ' value is the fixed 1.47 set in R_003.
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" определяется по табл. Е.1 [1] в зависимости от типа сечения и отношения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f, max", 10, FontStyle.Italic, -4)
            T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("w", 10, FontStyle.Italic, -4)
            TXTCRLF()

            T_TEXT("Применяя интер- и, при необходимости, экстраполяцию, по табл. Е.1 [1] имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(cy_Temp1), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' Same exact-zero test on Qy as in R_003, so the correction text matches cy_Temp2.
            If Qy = 0.0 Then 'чистый изгиб
                T_TEXT("Поскольку относительно оси Y наблюдается чистый изгиб ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0)", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" требует корректировки по формуле: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,5·(1+", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(")", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
                T_TEXT("Имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp2), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку относительно оси Y чистый изгиб не наблюдается ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("(Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0)", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" не требует корректировки.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            ' The cap test uses cy_Temp2, mirroring the order in R_003; cy_Temp3 is the value that
            ' actually divided σ_My.
            If cy_Temp2 > 1.15 * γf Then ' cy>1.15*Gf
                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp2) & " > 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = 1,15·γ", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp3), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp2) & " < 1,15γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(1.15 * γf), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то согласно прим. к табл. Е1. [1] окончательно принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("c", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_SUB("y", 10, FontStyle.Bold + FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(cy_Temp3), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            End If

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Найдем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ' ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("по формуле (4):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png91, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            ' Recomputes σ' from the fields with the same expression cω was built from, using the
            ' final cx, so the printed σ' and cω correspond to each other.
            T_TEXT("σ' = " & OKRUGLENIE(δ1 * M_x * 100 / (cx * Wx * Ry * γc)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("ω", 10, FontStyle.Italic, -4)
            T_TEXT(" выбирается из табл. 10а [1] в зависимости от ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("σ' ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(". Применяя интер- и, при необходимости, экстраполяцию имеем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("c", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
            T_SUB("ω", 10, FontStyle.Bold + FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(cω), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()

            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Касательные напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляются по формуле (5):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png92, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            ' Prints the τ_x field. The text never shows the expression with numbers, so any
            ' change to τ_x only needs updating in R_003.
            T_TEXT(" = " & OKRUGLENIE(τ_x) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("Касательные напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" вычисляются по формуле (6):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png93, HorizontalAlignment.Center)
            TXTCRLF()
            ' The divisor stated here, 3·Af_min for type 3 and 2·Af_min otherwise, matches the τ_y
            ' expression in R_003.
            If Tip_Secheniya = 3 Then
                T_TEXT("В данном случае ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = 3A", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" (три площади наименьшего пояса)", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("В данном случае ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("Σ", FontStyle.Italic, HorizontalAlignment.Left, 14, False, 0, 0)
                T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" = 2A", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_SUB("f", 10, FontStyle.Italic, -4)
                T_TEXT(" (две площади пояса)", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("y", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_y) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("β", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" вычисляется по формуле (7):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png94, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("s", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(τ_x / Rs), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            ' These three bands match R_003's β tests, written here as τ_x/Rs compared with 0.5
            ' and 0.9. The middle band recomputes β with the same expression rather than reading
            ' the β field, so any change to β's formula must be made in both places.
            If τ_x / Rs <= 0.5 Then
                T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x / Rs) & " ≤ 0,5", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" β = 1", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            ElseIf τ_x / Rs > 0.5 And τ_x / Rs <= 0.9 Then
                T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("0,5 < τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x / Rs) & " ≤ 0,9", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то значение", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" β", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" вычисляется по формуле (7).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("Имеем: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("β", FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" = " & OKRUGLENIE(1.0 - (0.2 / (Af_min / Sum_Aw + 0.25)) * (τ_x / Rs) ^ 4), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                ' Above 0.9 no β is printed; for this case R_003 set β to 0 and σ_Mx to its marker
                ' value.
                T_TEXT(" = " & OKRUGLENIE(τ_x / Rs) & " > 0,9", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то вычислять", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" β ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("не имеет смысла. Сечение ""срезается"" по пластическому шарниру и заведомо не удовлетворяет условию прочности.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            '-------------------------------------------------------------------------------------------------------------------------------
            'Проверка на прочность без M_y
            If M_x <> 0 Then
                ' The M_x ≠ 0 branch shows image png96 and the 0.9·Rs limit; the M_x = 0 branch
                ' shows png95 and Rs·γc. These mirror the two cases of Δτ_x.
                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (8).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTImagePaste(My.Resources.Resource1.png96, HorizontalAlignment.Center)
                TXTCRLF()
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("0,9R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,9∙" & OKRUGLENIE(Rs) & " = " & OKRUGLENIE(Rs * 0.9) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                ' The sign between the two numbers comes from Δτ_x < 100 rather than from
                ' comparing the printed values. IIf builds both strings before choosing one.
                T_TEXT(IIf(Δτ_x < 100, OKRUGLENIE(τ_x) & " < " & OKRUGLENIE(Rs * 0.9), OKRUGLENIE(τ_x) & " > " & OKRUGLENIE(Rs * 0.9)), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (8).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTImagePaste(My.Resources.Resource1.png95, HorizontalAlignment.Center)
                TXTCRLF()
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Rs) & "·" & γc & " = " & OKRUGLENIE(Rs * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT(IIf(Δτ_x < 100, OKRUGLENIE(τ_x) & " < " & OKRUGLENIE(Rs * γc), OKRUGLENIE(τ_x) & " > " & OKRUGLENIE(Rs * γc)), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
            End If

            ' The usage percentage is printed only when the check passes; a failure shows just the
            ' red line.
            If Δτ_x < 100 Then
                T_TEXTCOLOR("Условие (8) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()
                T_TEXT("Процент использования сечения " & CType(Math.Round(Δτ_x, 1), String) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Условие (8) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            '-----------
            'Проверка на прочность с M_y
            If M_y <> 0 Then
                ' Y shear: M_y ≠ 0 uses png98 and the 0.5·Rs limit, and M_y = 0 uses png97 and
                ' Rs·γc, the same split as Δτ_y.
                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" ≠ 0", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (9).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTImagePaste(My.Resources.Resource1.png98, HorizontalAlignment.Center)
                TXTCRLF()

                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_y) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT("Значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("0,5R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0,5∙" & OKRUGLENIE(Rs) & " = " & OKRUGLENIE(Rs * 0.5) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT(IIf(Δτ_y < 100, OKRUGLENIE(τ_y) & " < " & OKRUGLENIE(Rs * 0.5), OKRUGLENIE(τ_y) & " > " & OKRUGLENIE(Rs * 0.5)), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("При действии поперечной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                T_TEXT(" Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" при", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT(" M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = 0", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" условие прочности запишется в виде выражения (9).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
                TXTCRLF()
                T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTImagePaste(My.Resources.Resource1.png97, HorizontalAlignment.Center)
                TXTCRLF()
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_y) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Rs) & "·" & γc & " = " & OKRUGLENIE(Rs * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT(IIf(Δτ_y < 100, OKRUGLENIE(τ_y) & " < " & OKRUGLENIE(Rs * γc), OKRUGLENIE(τ_y) & " > " & OKRUGLENIE(Rs * γc)), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
            End If
            ' Pass or fail follows Δτ_y alone, with the percentage printed only on a pass.
            If Δτ_y < 100 Then
                T_TEXTCOLOR("Условие (9) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()
                T_TEXT("Процент использования сечения " & CType(Math.Round(Δτ_y, 1), String) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Условие (9) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            'Проверка на прочность в местах действия F
            T_TEXT("При действии местной сосредоточенной силы", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
            T_TEXT(" F", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" условие прочности стенки, не укрепленной ребрами жесткости, запишется в виде выражения (10).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
            TXTCRLF()
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTImagePaste(My.Resources.Resource1.png99, HorizontalAlignment.Center)
            TXTCRLF()

            ' σ_loc is compared with Ry·γc, the same denominator used for Δσ_loc.
            If σ_loc <> 0 Then
                T_TEXT("При подстановке численных данных в формулу (10) получим:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("loc,y", 11, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ_loc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Ry) & "·" & γc & " = " & OKRUGLENIE(Ry * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
                T_TEXT(IIf(Δσ_loc < 100, OKRUGLENIE(σ_loc) & " < " & OKRUGLENIE(Ry * γc), OKRUGLENIE(σ_loc) & " > " & OKRUGLENIE(Ry * γc)), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
                If Δσ_loc < 100 Then
                    T_TEXTCOLOR("Условие (10) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                    TXTCRLF()
                    T_TEXT("Процент использования сечения " & CType(Math.Round(Δσ_loc, 1), String) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                    TXTCRLF()
                Else
                    T_TEXTCOLOR("Условие (10) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                    TXTCRLF()
                End If
            Else
                ' With no local load the check is declared satisfied outright and no percentage is
                ' printed.
                T_TEXT("Поскольку местная нагрузка отсутствует, то ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("loc,y", 11, FontStyle.Italic, -4)
                T_TEXT(" = 0", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                T_TEXTCOLOR("Условие (10) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()
            End If
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            'Проверка на прочность при действии изгибающих моментов
            T_TEXT("При действии изгибающих моментов (в том числе бимомента) условие прочности сечения запишется в виде выражения (11).", FontStyle.Regular, HorizontalAlignment.Left, 11, True, 10, 0)
            TXTCRLF()
            T_TEXT("", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTImagePaste(My.Resources.Resource1.png100, HorizontalAlignment.Center)
            TXTCRLF()
            T_TEXT("Здесь каждое из слагаемых (условных напряжений) вычисляется по формулам (12), (13) и (14) соответственно.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png101, HorizontalAlignment.Center)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png102, HorizontalAlignment.Center)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png103, HorizontalAlignment.Center)
            TXTCRLF()

            T_TEXT("При подстановке численных данных получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            ' When τ_x/Rs > 0.9 the σ_Mx marker is not printed; a sentence about the model's limit
            ' appears instead. σ_y and σ_ω below are printed in both cases.
            If τ_x / Rs > 0.9 Then
                T_TEXT("Т.к. отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("τ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 10, FontStyle.Italic, -4)
                T_TEXT(" / ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("s", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(τ_x / Rs) & " > 0,9", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то напряжение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 11, FontStyle.Italic, -4)
                T_TEXT(" выходит за границы применимости теоретической модели пластического сечения; и условие прочности не выполняется.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
            Else
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("x", 11, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ_Mx) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()
            End If
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("у", 11, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_My) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ω", 11, FontStyle.Italic, -4)
            T_TEXT(" = " & OKRUGLENIE(σ_Bw) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            TXTCRLF()
            ' The same condition fails (11) without printing a sum. Otherwise the three terms are
            ' added and compared with Ry·γc, the divisor of Δσ.
            If τ_x / Rs > 0.9 Then
                T_TEXTCOLOR("Условие (11) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                TXTCRLF()
            Else
                T_TEXT("Суммируя, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("0", 11, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(σ_Mx) & " + " & OKRUGLENIE(σ_My) & " + " & OKRUGLENIE(σ_Bw) & " = " & OKRUGLENIE(σ_Mx + σ_My + σ_Bw) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()

                T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("y", 10, FontStyle.Italic, -4)
                T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
                T_SUB("c", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(Ry) & "·" & γc & " = " & OKRUGLENIE(Ry * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_UP("2", 10, FontStyle.Italic, 6)
                TXTCRLF()

                ' The sign comes from Δσ < 100, consistent with the pass or fail line that
                ' follows.
                T_TEXT(IIf(Δσ < 100, OKRUGLENIE(σ_Mx + σ_My + σ_Bw) & " < " & OKRUGLENIE(Ry * γc), OKRUGLENIE(σ_Mx + σ_My + σ_Bw) & " > " & OKRUGLENIE(Ry * γc)), FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)
                TXTCRLF()
                If Δσ < 100 Then
                    T_TEXTCOLOR("Условие (11) выполнено", Color.DarkGreen, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                    TXTCRLF()
                    T_TEXT("Процент использования сечения " & CType(Math.Round(Δσ, 1), String) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                    TXTCRLF()
                Else
                    T_TEXTCOLOR("Условие (11) не выполнено", Color.Red, FontStyle.Bold + FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)
                    TXTCRLF()
                End If
            End If
            '-----------------
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            '----------
            If τ_x / Rs > 0.9 Then
                T_TEXTCOLOR("Прочность сечения не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()
            ElseIf Δσ < 100 And Δτ_x < 100 And Δτ_y < 100 And Δσ_loc < 100 Then
                T_TEXTCOLOR("Все проверки прочности удовлетворены.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()
                T_TEXTCOLOR("Прочность сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()
                ' The usage figure is the four percentages folded pairwise through My_Max and
                ' rounded to one decimal.
                T_TEXTCOLOR("Процент использования сечения: " & CType(Math.Round(My_Max(My_Max(My_Max(Δσ, Δτ_x), Δτ_y), Δσ_loc), 1), String) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 11, False, 0)
                TXTCRLF()
            Else
                T_TEXTCOLOR("Прочность сечения не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
                TXTCRLF()
            End If
            ' After this last separator the closing resource is inserted. The text from the last
            ' closing brace of the control's Rtf onward is cut off, txt_003_02 is appended, and a
            ' new brace closes the document, so the closing resource ends up inside the document
            ' group.
            T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            'Конечный заголовок
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_003_02 & "}"
            'Выводим текстовый курсор в начало
            .RtfRep.SelectionStart = 0
            'Запрещаем запись, чтобы пользователь по ошибке ничего не изменил
            .RtfRep.ReadOnly = True
        End With

    End Sub

End Module
