''' <summary>
''' Checks the local stability of a beam web by SP 16.13330.2017 clause 8.5, showing the result on
''' Form8 and in an RTF report. R_008 reads the inputs from Form8 into module-level variables and
''' converts MPa to т/см². It then derives the web geometry, stresses and slenderness and checks
''' either a panel with transverse ribs only (scheme 1) or two subpanels split by a longitudinal rib
''' (schemes 2 and 3). The Tabl_ functions interpolate SP tables 12 and 14–17 through Interp and
''' Interp_δ. Zapolnenie_Otcheta_008 calls R_008 first and then prints the same shared variables
''' into frmReport through the helpers Stroka, Poyasnenie, Cherta and Uslovie.
''' </summary>
Module Module008

    ''' <summary>
    ''' Shared module state. R_008 fills it from Form8, and Zapolnenie_Otcheta_008 reads it
    ''' afterwards to write the report. Lengths are in cm, Ix in cm⁴, Mx in т·м, forces in т,
    ''' stresses and Ry, E in т/см².
    ''' </summary>
    Dim H, Tw, Tf, Bf1, Bf2, CC, RR, Ix, Mx, Qx As Single
    ''' <summary>
    ''' A and A1 are rib spacings and H1 the longitudinal rib's distance from the compressed edge. S
    ''' is the flange-angle leg, and F and B are the local load and its bearing width.
    ''' </summary>
    Dim Ry, Rs, E, γc, A, A1, H1, S, F, B, γd, γf, γf1 As Single
    ''' <summary>
    ''' Rail data (Ixp, Ap, Ycp) and the flange-plus-rail values derived from them, which are used
    ''' only in the crane-load case.
    ''' </summary>
    Dim Ixp, Ap, Ycp, Yc, I_f, I1f, ψ, Lef As Single
    Dim IsKranovaya, IsF, IsFrikcion, IsPrivarka, IsPlity, IsRastyan, IsOdnostor As Boolean
    ''' <summary>
    ''' 1 means transverse ribs only, 2 adds a longitudinal rib, and 3 also adds short transverse
    ''' ribs, as the report prints them.
    ''' </summary>
    Dim Shema As Integer
    Dim Otstup, H_ef, Hw, Y_sj, λw, λw_lim, λw_max As Single
    Dim σ, τ, σloc, β, δ, Ccr, C1, C2, Otn_a, Otn_lim, A_loc, λa, σcr, τcr, σloc_cr, Usl As Single
    ''' <summary>
    ''' 0 - no local stress (8.5.3); 1 - a/hef ≤ 0,8; 2 - a/hef &gt; 0,8 and σloc/σ above table 16;
    ''' 3 - a/hef &gt; 0,8 and σloc/σ not above table 16 (8.5.4 а, б, в).
    ''' </summary>
    Dim Sluchay As Integer
    ''' <summary>
    ''' Subpanels of the longitudinal-rib schemes: 1 between the compressed flange and the rib, 2
    ''' between the rib and the tensioned flange (8.5.6, 8.5.7).
    ''' </summary>
    Dim H2, A1p, λ1, μ1, σcr1, τcr1, σloc1, σloc_cr1, Usl1, σ2, σcr2, τcr2, σloc2, C1_2, σloc_cr2, Usl2 As Single
    ''' <summary>
    ''' Δλ1 is λw against λw_lim, Δλ2 is λw against 6 (0 unless scheme 1), and Δσ is the panel
    ''' condition against γc, all in percent.
    ''' </summary>
    Dim Δλ1, Δλ2, Δσ As Single
    Dim IsUstoichiva As Boolean
    ''' <summary>
    ''' Four footnotes. R_008 writes them to Form8 and the report prints the same array, so editing
    ''' one changes both.
    ''' </summary>
    Dim STR_Vnimanie(3) As String

    '    <<< Проверка местной устойчивости стенки балки 1-го класса (СП 16.13330.2017, п. 8.5) >>>
    Public Sub R_008()

        ' Each call overwrites the shared state from Form8's current values, so the report sees
        ' only the last run.
        With Form8
            H = CSng(.N_h.Value)
            Tw = CSng(.N_Tw.Value)
            Tf = CSng(.N_Tf.Value)
            Bf1 = CSng(.N_Bf1.Value)
            Bf2 = CSng(.N_Bf2.Value)
            ' CC is the distance from the bottom face to the centroid, so H − CC reaches the top
            ' (compressed) face.
            CC = CSng(.N_C.Value)
            RR = CSng(.N_R.Value)
            Ix = CSng(.N_Ix.Value)
            Mx = CSng(.N_Mx.Value)
            Qx = CSng(.N_Qx.Value)
            ' MPa to т/см², as in every module.
            Ry = CSng(.N_Ry.Value / 98.1)
            E = CSng(.N_E.Value / 98.1)
            ' The report prints the factor 0,58 as well; change both together.
            Rs = CSng(0.58 * Ry)
            γc = CSng(.N_γc.Value)
            A = CSng(.N_a.Value)
            A1 = CSng(.N_a1.Value)
            H1 = CSng(.N_h1.Value)
            S = CSng(.N_S.Value)
            ' Only 1 is tested as the transverse-rib case; any other value takes the
            ' longitudinal-rib branch, and 3 also switches the first subpanel to A1.
            Shema = CInt(.NumericUpDown1.Value)

            IsKranovaya = .CHK_Kranovaya.Checked
            IsF = .CHK_F.Checked
            ' Friction counts only when the box is both checked and enabled; frmSechenie disables
            ' it for rolled sections.
            IsFrikcion = .CHK_Frikcion.Checked And .CHK_Frikcion.Enabled
            IsPrivarka = .CHK_Privarka.Checked
            IsPlity = .CHK_Opiranie_plit.Checked
            IsRastyan = .CHK_Prilojenie_k_rastyanutomu.Checked
            ' A disabled weld list (rolled section or friction joints) counts as no one-sided welds.
            IsOdnostor = .CMB_Schvy_poyasa.Enabled And .CMB_Schvy_poyasa.Text = "Односторонние"

            F = CSng(.NDN_F.Value)
            B = CSng(.NDN_b.Value)
            γd = CSng(.N_γd.Value)
            γf = CSng(.N_γf.Value)
            Ixp = CSng(.NDN_Ixp.Value)
            Ap = CSng(.NDN_Ap.Value)
            Ycp = CSng(.NDN_ycr.Value)
            ' γf1 by the crane duty group: the first three as in Module005.
            Select Case .CMB_Rejim.Text
                Case "8К с жестким подвесом груза" : γf1 = 1.8
                Case "8К с гибким подвесом груза" : γf1 = 1.7
                Case "7К" : γf1 = 1.6
                Case "6К" : γf1 = 1.4
                ' Any other duty group, including an empty list, gives 1,1.
                Case Else : γf1 = 1.1
            End Select

            '   1   Геометрия стенки (п. 7.3.1 [1])
            ' The design height ends at the start of the root radius, or for friction joints at the
            ' edges of the flange angles, whose leg is S.
            Otstup = IIf(IsFrikcion, S, RR)
            Hw = H - 2 * Tf
            ' Hw is the whole web between the flanges and is used for τ; H_ef is the design height
            ' used for λw and the panel sides. Example: h = 100, tf = 2, R = 1,5 gives Hw = 96 and
            ' H_ef = 93 cm.
            H_ef = H - 2 * Tf - 2 * Otstup
            ' Distance from the neutral axis to the compressed design edge of the web.
            Y_sj = H - CC - Tf - Otstup
            λw = CSng(H_ef / Tw * Math.Sqrt(Ry / E))

            '   2   Напряжения (п. 8.5.1 [1])
            σ = Mx * 100 * Y_sj / Ix
            τ = Qx / (Tw * Hw)
            ' Three load cases: no local force, a crane wheel, or a concentrated force F spread
            ' over the bearing width b.
            If IsF = False Then
                σloc = 0
                ' A zero σloc is what later steps test. It selects λw_lim 3,5 or 3,2 and, in
                ' scheme 1, Sluchay 0.
                Lef = 0
            ElseIf IsKranovaya = True Then
                ' As in Module005: the wheel load spreads over ψ·∛(I1f/tw); with a welded rail the
                ' flange and the rail act together.
                ψ = IIf(IsFrikcion, 4.5, 3.25)
                ' The first moment of rail and flange is taken about the flange's inner face and
                ' Tf is then subtracted, so Yc is measured above the flange's outer face, with the
                ' rail centroid at Ycp above it.
                Yc = (Ap * (Ycp + Tf) + Bf1 * Tf ^ 2 / 2) / (Ap + Bf1 * Tf) - Tf
                I_f = Bf1 * Tf ^ 3 / 12
                ' With a welded rail this is the parallel-axis sum of rail and flange about Yc;
                ' otherwise their own inertias are simply added.
                I1f = IIf(IsPrivarka, Ixp + Ap * (Ycp - Yc) ^ 2 + I_f + Bf1 * Tf * (Tf / 2 + Yc) ^ 2, Ixp + I_f)
                ' Example: ψ = 3,25, I1f = 2000 см⁴, tw = 1 см gives Lef = 3,25·∛2000 ≈ 3,25·12,6
                ' ≈ 41 см.
                Lef = CSng(ψ * (I1f / Tw) ^ (1 / 3))
                σloc = γd * γf * γf1 * F / (Tw * Lef)
            Else
                ' 8.2.2 [1]: lef = b + 2tef, tef from the outer face of the flange to the web edge.
                Lef = B + 2 * (Tf + RR)
                σloc = F / (Tw * Lef)
            End If

            '   3   Условная гибкость стенки
            ' 8.5.1 [1]: no check is needed up to 3,5 (two-sided welds), 3,2 (one-sided welds),
            ' 2,5 (local stress).
            If σloc > 0 Then
                λw_lim = 2.5
            ElseIf IsOdnostor = True Then
                λw_lim = 3.2
            Else
                λw_lim = 3.5
            End If
            Δλ1 = λw / λw_lim * 100
            ' 8.5.3, 8.5.4 [1]: a web with transverse ribs only is checked for λw ≤ 6.
            λw_max = 6
            Δλ2 = IIf(Shema = 1, λw / λw_max * 100, 0)

            '   4   Коэффициенты β и δ (табл. 13, формула (84) [1])
            If IsKranovaya = True Then
                ' In a crane beam, a load on the tensioned flange gives 0,8, a welded rail gives
                ' infinity and anything else gives 2. An infinite β makes δ infinite, and the
                ' table lookups then return their last row (δ = 30).
                If IsRastyan = True Then
                    β = 0.8
                ElseIf IsPrivarka = True Then
                    β = Single.PositiveInfinity
                Else
                    β = 2
                End If
            ElseIf IsPlity = True Then
                β = Single.PositiveInfinity
            Else
                β = 0.8
            End If
            δ = β * (Bf1 / H_ef) * (Tf / Tw) ^ 3

            '   5   Проверка отсека
            If Shema = 1 Then
                ' a/hef chooses between 8.5.4 а and б/в below.
                Otn_a = A / H_ef
                τcr = Tau_kr(A, H_ef)
                ' Example: δ = 3 lies between 2 and 4 in table 12, so ccr = (33,3 + 34,6)/2 =
                ' 33,95.
                Ccr = IIf(IsFrikcion, 35.2, Tabl_12(δ))
                If σloc = 0 Then
                    Sluchay = 0
                    σcr = Ccr * Ry / λw ^ 2
                    Usl = CSng(Math.Sqrt((σ / σcr) ^ 2 + (τ / τcr) ^ 2))
                Else
                    If Otn_a <= 0.8 Then
                        Sluchay = 1
                        σcr = Ccr * Ry / λw ^ 2
                        A_loc = A
                    Else
                        Otn_lim = Tabl_16(δ, Otn_a)
                        ' OrElse sends a non-positive σ to case 2 before the ratio is formed, so
                        ' σloc/σ is never taken with σ ≤ 0 here.
                        If σ <= 0 OrElse σloc / σ > Otn_lim Then
                            Sluchay = 2
                            ' Example: a/hef = 1,1 lies between 1 (39,2) and 1,2 (45,2) in table
                            ' 17, so c2 = 42,2.
                            C2 = Tabl_17(Otn_a, Ccr)
                            σcr = C2 * Ry / λw ^ 2
                            ' Case б uses a, capped at 2hef, for the local critical stress.
                            A_loc = CSng(My_Min(A, 2 * H_ef))
                        Else
                            Sluchay = 3
                            σcr = Ccr * Ry / λw ^ 2
                            ' Case в uses half the spacing.
                            A_loc = A / 2
                        End If
                    End If
                    ' c1 is looked up at A_loc/hef, not at Otn_a, so cases 2 and 3 read a
                    ' different column from the one that chose the case.
                    C1 = IIf(IsFrikcion, Tabl_15(A_loc / H_ef), Tabl_14(δ, A_loc / H_ef))
                    λa = CSng(A_loc / Tw * Math.Sqrt(Ry / E))
                    σloc_cr = C1 * Ry / λa ^ 2
                    ' Formula (87): the bending and local ratios add linearly under the root, and
                    ' shear enters squared.
                    Usl = CSng(Math.Sqrt((σ / σcr + σloc / σloc_cr) ^ 2 + (τ / τcr) ^ 2))
                End If
            Else
                ' Scheme 3: the short ribs a1 bound the first subpanel instead of a.
                A1p = IIf(Shema = 3, A1, A)
                ' This needs 0 < H1 < H_ef. At H1 = 0, λ1 and μ1 divide by zero, and at H1 ≥ H_ef
                ' both H2 and 1 − H1/H_ef are not positive.
                H2 = H_ef - H1
                λ1 = CSng(H1 / Tw * Math.Sqrt(Ry / E))
                μ1 = A1p / H1
                σcr1 = 4.76 * Ry / ((1 - H1 / H_ef) * λ1 ^ 2)
                τcr1 = Tau_kr(A1p, H1)
                σloc_cr1 = (1.24 + 0.476 * μ1) * Ry / λ1 ^ 2
                ' The subpanel next to the loaded flange takes the full local stress, the other 0,4.
                σloc1 = IIf(IsRastyan, 0.4 * σloc, σloc)
                σloc2 = IIf(IsRastyan, σloc, 0.4 * σloc)
                ' The first subpanel's condition is a plain sum with shear squared and no square
                ' root, unlike the second subpanel's.
                Usl1 = σ / σcr1 + σloc1 / σloc_cr1 + (τ / τcr1) ^ 2

                σ2 = σ * (1 - 2 * H1 / H_ef)
                σcr2 = 5.43 * Ry / ((0.5 - H1 / H_ef) ^ 2 * λw ^ 2)
                τcr2 = Tau_kr(A, H2)
                ' The second subpanel reads table 14 at δ = 0,8 whatever δ was computed.
                C1_2 = IIf(IsFrikcion, Tabl_15(A / H2), Tabl_14(0.8, A / H2))
                λa = CSng(A / Tw * Math.Sqrt(Ry / E))
                σloc_cr2 = C1_2 * Ry / λa ^ 2
                Usl2 = CSng(Math.Sqrt((σ2 / σcr2 + σloc2 / σloc_cr2) ^ 2 + (τ / τcr2) ^ 2))

                ' The worse subpanel governs, and Δσ is formed from this maximum.
                Usl = CSng(My_Max(Usl1, Usl2))
            End If
            Δσ = Usl / γc * 100

            ' Up to the limit of 8.5.1 the web needs no check; above it both the λw ≤ 6 condition
            ' (scheme 1) and the panel condition must hold.
            IsUstoichiva = Δλ1 <= 100 Or (Δλ2 <= 100 And Δσ <= 100)

            .Label65.ForeColor = IIf(Δλ1 <= 100, Color.DarkGreen, Color.Red)
            ' When a value passes 100 %, the bar's Maximum is raised to that value, so Value =
            ' CInt of the same number fits and the bar shows full.
            .ProgressBar1.Maximum = IIf(Δλ1 <= 100, 100, Δλ1)
            .ProgressBar1.Value = CInt(Δλ1)
            .Label65.Text = Math.Round(Δλ1, 1) & " %"

            .Label64.ForeColor = IIf(Δλ2 <= 100, Color.DarkGreen, Color.Red)
            .ProgressBar2.Maximum = IIf(Δλ2 <= 100, 100, Δλ2)
            .ProgressBar2.Value = CInt(Δλ2)
            ' Outside scheme 1 Δλ2 is 0, so the bar stays empty and the label shows a dash.
            .Label64.Text = IIf(Shema = 1, Math.Round(Δλ2, 1) & " %", "-")

            .Label75.ForeColor = IIf(Δσ <= 100, Color.DarkGreen, Color.Red)
            .ProgressBar3.Maximum = IIf(Δσ <= 100, 100, Δσ)
            .ProgressBar3.Value = CInt(Δσ)
            .Label75.Text = Math.Round(Δσ, 1) & " %"

            If IsUstoichiva = True Then
                .Label66.Text = "Сечение стенки удовлетворяет условию устойчивости"
            Else
                .Label66.Text = "Сечение стенки НЕ удовлетворяет условию устойчивости"
            End If
            .Label66.ForeColor = IIf(IsUstoichiva, Color.DarkGreen, Color.Red)

            ' These are rewritten on each run, and the report reprints them from this array.
            STR_Vnimanie(0) = "* Расчет не учитывает требования к размерам и расстановке ребер жесткости (п. 8.5.9 - 8.5.12 [1]); предполагается, что они выполнены."
            STR_Vnimanie(1) = "* Если условная гибкость стенки не превышает предельного значения (п. 8.5.1 [1]), устойчивость стенки обеспечена без проверки отсека при выполнении условия прочности стенки."
            STR_Vnimanie(2) = "* M и Q - средние значения в пределах отсека; при длине отсека больше hef - средние для более напряженного участка длиной hef (п. 8.5.1 [1])."
            STR_Vnimanie(3) = "* Для несимметричного сечения отсек проверяется по формулам для симметричного сечения с напряжением σ у сжатой расчетной границы стенки."
            .Label72.Text = STR_Vnimanie(0) & vbNewLine & STR_Vnimanie(1) & vbNewLine & STR_Vnimanie(2) & vbNewLine & STR_Vnimanie(3)
        End With
    End Sub

    ''' <summary>
    ''' τcr = 10,3·(1 + 0,76/μ²)·Rs/λef² (формула (85) [1]) for a panel of sides Dlina × Vysota:
    ''' μ is the larger side over the smaller, λef is taken on the smaller side d.
    ''' </summary>
    Private Function Tau_kr(ByVal Dlina As Single, ByVal Vysota As Single) As Single
        ' Example: a = 150, hef = 100 gives μ = 1,5 with λef on 100 cm; swapping the two sides
        ' gives the same τcr.
        Dim μ As Single = CSng(My_Max(Dlina, Vysota) / My_Min(Dlina, Vysota))
        Dim λef As Single = CSng(My_Min(Dlina, Vysota) / Tw * Math.Sqrt(Ry / E))
        ' Because μ ≥ 1, the bracket 1 + 0,76/μ² lies between 1 and 1,76.
        Return 10.3 * (1 + 0.76 / μ ^ 2) * Rs / λef ^ 2
    End Function

    ''' <summary>
    ''' Linear interpolation over a table row; outside the row the end value is held.
    ''' </summary>
    Private Function Interp(ByVal X As Single, ByVal XX() As Single, ByVal YY() As Single) As Single
        ' The abscissas must ascend for the loop to find the bracketing pair; below the first one
        ' the first value is returned.
        If X <= XX(0) Then Return YY(0)
        For I As Integer = 1 To XX.Length - 1
            If X <= XX(I) Then Return L_Interp(X, XX(I - 1), XX(I), YY(I - 1), YY(I))
        Next
        ' Past the last abscissa, including an infinite δ, the last value is held.
        Return YY(YY.Length - 1)
    End Function

    ''' <summary>
    ''' Interpolation in δ between the rows of a table, each row interpolated in X first.
    ''' </summary>
    Private Function Interp_δ(ByVal D As Single, ByVal X As Single, ByVal DD() As Single, ByVal XX() As Single, ByVal RR_ As Single()()) As Single
        If D <= DD(0) Then Return Interp(X, XX, RR_(0))
        For I As Integer = 1 To DD.Length - 1
            ' Example: δ = 3 and a/hef = 1 give 20,4 from row δ = 2 and 21,6 from row δ = 4,
            ' interpolated to 21,0.
            If D <= DD(I) Then Return L_Interp(D, DD(I - 1), DD(I), Interp(X, XX, RR_(I - 1)), Interp(X, XX, RR_(I)))
        Next
        Return Interp(X, XX, RR_(RR_.Length - 1))
    End Function

    ' Таблица 12 [1]: ccr по δ.
    Private Function Tabl_12(ByVal D As Single) As Single
        Return Interp(D, New Single() {0.8, 1, 2, 4, 6, 10, 30}, New Single() {30, 31.5, 33.3, 34.6, 34.8, 35.1, 35.5})
    End Function

    ' Таблица 14 [1]: c1 сварных балок по δ и a/hef.
    Private Function Tabl_14(ByVal D As Single, ByVal X As Single) As Single
        Return Interp_δ(D, X, New Single() {1, 2, 4, 6, 10, 30}, New Single() {0.5, 0.6, 0.8, 1, 1.2, 1.4, 1.6, 1.8, 2}, New Single()() {
            New Single() {11.5, 12.4, 14.8, 18.0, 22.1, 27.1, 32.6, 38.9, 45.6},
            New Single() {12.0, 13.0, 16.1, 20.4, 25.7, 32.1, 39.2, 46.5, 55.7},
            New Single() {12.3, 13.3, 16.6, 21.6, 28.1, 36.3, 45.2, 54.9, 65.1},
            New Single() {12.4, 13.5, 16.8, 22.1, 29.1, 38.3, 48.7, 59.4, 70.4},
            New Single() {12.4, 13.6, 16.9, 22.5, 30.0, 39.7, 51.0, 63.3, 76.5},
            New Single() {12.5, 13.7, 17.0, 22.9, 31.0, 41.6, 53.8, 68.2, 83.6}})
    End Function

    ' Таблица 15 [1]: c1 балок с поясными соединениями на высокопрочных болтах по a/hef.
    Private Function Tabl_15(ByVal X As Single) As Single
        Return Interp(X, New Single() {0.5, 0.6, 0.8, 1, 1.2, 1.4, 1.6, 1.8, 2}, New Single() {13.7, 15.9, 20.8, 28.4, 38.7, 51.0, 64.2, 79.8, 94.9})
    End Function

    ' Таблица 16 [1]: предельные значения σloc/σ по δ и a/hef.
    Private Function Tabl_16(ByVal D As Single, ByVal X As Single) As Single
        Dim XX() As Single = {0.8, 0.9, 1, 1.2, 1.4, 1.6, 1.8, 2}
        ' This reads the module's IsFrikcion, so R_008 must have set it first. With friction
        ' joints the limit depends on a/hef only.
        If IsFrikcion = True Then Return Interp(X, XX, New Single() {0, 0.121, 0.184, 0.378, 0.643, 1.131, 1.614, 2.347})
        Return Interp_δ(D, X, New Single() {1, 2, 4, 6, 10, 30}, XX, New Single()() {
            New Single() {0, 0.146, 0.183, 0.267, 0.359, 0.445, 0.54, 0.618},
            New Single() {0, 0.109, 0.169, 0.277, 0.406, 0.543, 0.652, 0.799},
            New Single() {0, 0.072, 0.129, 0.281, 0.479, 0.711, 0.93, 1.132},
            New Single() {0, 0.066, 0.127, 0.288, 0.536, 0.874, 1.192, 1.468},
            New Single() {0, 0.059, 0.122, 0.296, 0.574, 1.002, 1.539, 2.154},
            New Single() {0, 0.047, 0.112, 0.3, 0.633, 1.283, 2.249, 3.939}})
    End Function

    ' Таблица 17 [1]: c2 по a/hef; при a/hef ≤ 0,8 c2 = ccr.
    Private Function Tabl_17(ByVal X As Single, ByVal C_cr As Single) As Single
        ' The first entry is ccr itself, so c2 runs continuously from ccr at a/hef = 0,8.
        Return Interp(X, New Single() {0.8, 0.9, 1, 1.2, 1.4, 1.6, 1.8, 2}, New Single() {C_cr, 37.0, 39.2, 45.2, 52.8, 62.0, 72.6, 84.7})
    End Function
    '==========================================================================================

    ''' <summary>
    ''' Prints one line "Обозначение_индекс = текст" in the report's italic style.
    ''' </summary>
    Private Sub Stroka(ByVal Oboznach As String, ByVal Index As String, ByVal Tekst As String)
        T_TEXT(Oboznach, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        ' An empty Index skips the subscript, which is printed in a smaller size (10 against 12).
        If Index <> "" Then T_SUB(Index, 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Tekst, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        TXTCRLF()
    End Sub

    Private Sub Poyasnenie(ByVal Tekst As String)
        T_TEXT(Tekst, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        TXTCRLF()
    End Sub

    Private Sub Cherta()
        T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)
        TXTCRLF()
    End Sub

    ''' <summary>
    ''' Prints the condition value against γc with its verdict, as Zapolnenie_Otcheta_009 does.
    ''' </summary>
    Private Sub Uslovie(ByVal Imya As String, ByVal Znach As Single, ByVal Predel As Single)
        ' Equality counts as the condition being met.
        If Znach <= Predel Then
            T_TEXT(OKRUGLENIE(Znach) & " ≤ " & OKRUGLENIE(Predel), FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("Условие " & Imya & " выполнено", Color.DarkGreen, FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0)
        Else
            T_TEXT(OKRUGLENIE(Znach) & " > " & OKRUGLENIE(Predel), FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Left, 12, False, 0, 0)
            TXTCRLF()
            T_TEXTCOLOR("Условие " & Imya & " НЕ выполнено", Color.Red, FontStyle.Italic Or FontStyle.Bold, HorizontalAlignment.Center, 12, False, 0)
        End If
        TXTCRLF()
    End Sub

    Public Sub Zapolnenie_Otcheta_008()

        ' The calculation is rerun first, so the report matches the current inputs.
        R_008()

        With frmReport
            .RtfRep.ReadOnly = False
            .RtfRep.Clear()
            ' The header resource gets a closing brace so the control accepts it as a complete RTF
            ' document.
            .RtfRep.Rtf = My.Resources.Resource1.txt_008_01 & "}"

            TXTCRLF()
            Poyasnenie("Расчетное сечение: " & Form8.Label10.Text)
            ' In the nested IIf any value other than 1 or 2 is printed as scheme 3.
            Poyasnenie("Схема расстановки ребер жесткости: " & Shema & IIf(Shema = 1, " (только поперечные ребра)", IIf(Shema = 2, " (поперечные и продольное ребра)", " (поперечные, продольное и короткие поперечные ребра)")))
            Cherta()

            Stroka("h", "", H & " см")
            Stroka("t", "w", Tw & " см")
            Stroka("t", "f", Tf & " см")
            Stroka("b", "f1", Bf1 & " см")
            Stroka("b", "f2", Bf2 & " см")
            Stroka("c", "", CC & " см")
            Stroka("R", "", RR & " см")
            Stroka("I", "x", Ix & " см⁴")
            ' This follows R_008: IsFrikcion already requires the box to be enabled, and the weld
            ' type is printed only when its list is enabled.
            If IsFrikcion = True Then
                Poyasnenie("Поясные соединения - фрикционные (на высокопрочных болтах), ширина полки поясного уголка:")
                Stroka("s", "", S & " см")
            ElseIf Form8.CMB_Schvy_poyasa.Enabled = True Then
                Poyasnenie("Поясные швы: " & Form8.CMB_Schvy_poyasa.Text)
            End If
            Cherta()
            Stroka("M", "x", Mx & " т·м")
            Stroka("Q", "x", Qx & " т")
            Stroka("R", "y", Form8.N_Ry.Value & " МПа = " & OKRUGLENIE(Ry) & " т/см²")
            Stroka("R", "s", "0,58R = 0,58·" & OKRUGLENIE(Ry) & " = " & OKRUGLENIE(Rs) & " т/см² (табл. 2 [1])")
            Stroka("E", "", Form8.N_E.Value & " МПа = " & OKRUGLENIE(E) & " т/см²")
            Stroka("γ", "c", γc.ToString)
            Stroka("a", "", A & " см")
            ' h1 and a1 appear only for the schemes that use them.
            If Shema >= 2 Then Stroka("h", "1", H1 & " см")
            If Shema = 3 Then Stroka("a", "1", A1 & " см")
            If IsF = True Then
                Cherta()
                Stroka("F", "", F & " т")
                If IsKranovaya = True Then
                    Poyasnenie("Балка - крановая, режим работы крана: " & Form8.CMB_Rejim.Text & IIf(IsPrivarka, ", рельс приварен к поясу", ""))
                    Stroka("I", "xp", Ixp & " см⁴")
                    Stroka("A", "p", Ap & " см²")
                    Stroka("y", "cr", Ycp & " см")
                    Stroka("γ", "d", γd.ToString)
                    Stroka("γ", "f", γf.ToString)
                    Stroka("γ", "f1", γf1.ToString)
                Else
                    Stroka("b", "", B & " см")
                End If
                If IsRastyan = True Then Poyasnenie("Нагрузка приложена к растянутому поясу.")
            End If
            Cherta()

            '==================================================================
            T_TEXT("Расчет", FontStyle.Underline Or FontStyle.Bold, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            Poyasnenie("Полная высота стенки:")
            Stroka("h", "w", "h - 2t = " & H & " - 2·" & Tf & " = " & OKRUGLENIE(Hw) & " см")
            Poyasnenie("Расчетная высота стенки (п. 7.3.1 [1]):")
            Stroka("h", "ef", "h - 2t - 2" & IIf(IsFrikcion, "s", "R") & " = " & H & " - 2·" & Tf & " - 2·" & Otstup & " = " & OKRUGLENIE(H_ef) & " см")
            Poyasnenie("Расстояние от нейтральной оси до сжатой расчетной границы стенки:")
            Stroka("y", "", "h - c - t - " & IIf(IsFrikcion, "s", "R") & " = " & OKRUGLENIE(Y_sj) & " см")
            Poyasnenie("Условная гибкость стенки (п. 8.5.1 [1]):")
            Stroka("λ", "w", "(h/t)·√(R/E) = " & OKRUGLENIE(H_ef) & "/" & Tw & "·√(" & OKRUGLENIE(Ry) & "/" & OKRUGLENIE(E) & ") = " & OKRUGLENIE(λw))
            Cherta()

            Poyasnenie("Напряжения в отсеке (п. 8.5.1 [1]):")
            Stroka("σ", "", "M·y/I = " & Mx & "·100·" & OKRUGLENIE(Y_sj) & "/" & Ix & " = " & OKRUGLENIE(σ) & " т/см²")
            Stroka("τ", "", "Q/(t·h) = " & Qx & "/(" & Tw & "·" & OKRUGLENIE(Hw) & ") = " & OKRUGLENIE(τ) & " т/см²")
            If IsF = True Then
                If IsKranovaya = True Then
                    Stroka("I", "1f", OKRUGLENIE(I1f) & " см⁴")
                    Stroka("l", "ef", OKRUGLENIE(ψ) & "·∛(I/t) = " & OKRUGLENIE(Lef) & " см")
                    Stroka("σ", "loc", "γd·γf·γf1·F/(t·l) = " & γd & "·" & γf & "·" & γf1 & "·" & F & "/(" & Tw & "·" & OKRUGLENIE(Lef) & ") = " & OKRUGLENIE(σloc) & " т/см²")
                Else
                    Stroka("l", "ef", "b + 2t = " & OKRUGLENIE(Lef) & " см (п. 8.2.2 [1])")
                    Stroka("σ", "loc", "F/(t·l) = " & F & "/(" & Tw & "·" & OKRUGLENIE(Lef) & ") = " & OKRUGLENIE(σloc) & " т/см²")
                End If
            End If
            Cherta()

            ' The reason is chosen in the same order as λw_lim in R_008: local stress first, then
            ' one-sided welds.
            Poyasnenie("Предельная условная гибкость стенки, при которой проверка устойчивости не требуется (п. 8.5.1 [1]): " & IIf(σloc > 0, "при наличии местного напряжения", IIf(IsOdnostor, "при односторонних поясных швах", "при отсутствии местного напряжения")))
            Stroka("λ", "w,lim", λw_lim.ToString)
            Uslovie("λw ≤ λw,lim", λw, λw_lim)
            T_TEXT("Использование по основному условию " & Math.Round(Δλ1, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            If Shema = 1 Then
                Poyasnenie("Дополнительное условие применения формул п. 8.5.3, 8.5.4 [1] для стенки с поперечными ребрами:")
                Uslovie("λw ≤ 6", λw, λw_max)
                T_TEXT("Использование по дополнительному условию " & Math.Round(Δλ2, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
                TXTCRLF()
            End If
            Cherta()

            If Shema = 1 Then
                Poyasnenie("Коэффициент β по табл. 13 [1]:")
                ' An infinite β or δ is printed as ∞ instead of Single's infinity text.
                Stroka("β", "", IIf(Single.IsInfinity(β), "∞", β.ToString))
                Stroka("δ", "", "β·(b/h)·(t/t)³ = " & IIf(Single.IsInfinity(δ), "∞", OKRUGLENIE(δ).ToString) & " (формула (84) [1])")
                Stroka("a/h", "ef", OKRUGLENIE(Otn_a).ToString)
                If IsFrikcion = True Then
                    Stroka("c", "cr", "35,2 (для балок на высокопрочных болтах)")
                Else
                    Stroka("c", "cr", OKRUGLENIE(Ccr) & " (табл. 12 [1])")
                End If
                Select Case Sluchay
                    Case 0 : Poyasnenie("Местное напряжение отсутствует: проверка по формуле (82) п. 8.5.3 [1].")
                    Case 1 : Poyasnenie("a/hef ≤ 0,8: σcr по формуле (83), σloc,cr по формуле (88) (п. 8.5.4 а [1]).")
                    ' σ can be non-positive in case 2, so the ratio is then shown as 0 instead of
                    ' being divided.
                    Case 2 : Poyasnenie("a/hef > 0,8 и σloc/σ = " & OKRUGLENIE(IIf(σ > 0, σloc / σ, 0)) & " больше " & OKRUGLENIE(Otn_lim) & " (табл. 16 [1]): σcr = c2·Ry/λw² с c2 = " & OKRUGLENIE(C2) & " (табл. 17 [1]), σloc,cr при a = " & OKRUGLENIE(A_loc) & " см (п. 8.5.4 б [1]).")
                    ' Case 3 is reached only with σ > 0, so this division needs no guard.
                    Case 3 : Poyasnenie("a/hef > 0,8 и σloc/σ = " & OKRUGLENIE(σloc / σ) & " не больше " & OKRUGLENIE(Otn_lim) & " (табл. 16 [1]): σcr по формуле (83), σloc,cr при a/2 = " & OKRUGLENIE(A_loc) & " см (п. 8.5.4 в [1]).")
                End Select
                Stroka("σ", "cr", OKRUGLENIE(σcr) & " т/см²")
                Stroka("τ", "cr", "10,3·(1 + 0,76/μ²)·Rs/λef² = " & OKRUGLENIE(τcr) & " т/см² (формула (85) [1])")
                If Sluchay > 0 Then
                    Stroka("c", "1", OKRUGLENIE(C1) & IIf(IsFrikcion, " (табл. 15 [1])", " (табл. 14 [1])"))
                    Stroka("λ", "a", OKRUGLENIE(λa).ToString)
                    Stroka("σ", "loc,cr", "c1·Ry/λa² = " & OKRUGLENIE(σloc_cr) & " т/см² (формула (88) [1])")
                    Poyasnenie("Условие устойчивости отсека: √((σ/σcr + σloc/σloc,cr)² + (τ/τcr)²) ≤ γc (формула (87) [1])")
                Else
                    Poyasnenie("Условие устойчивости отсека: √((σ/σcr)² + (τ/τcr)²) ≤ γc (формула (82) [1])")
                End If
                Uslovie("устойчивости отсека", Usl, γc)
            Else
                Poyasnenie("Стенка укреплена продольным ребром на расстоянии h1 от сжатой границы отсека; каждая из пластинок проверяется отдельно (п. 8.5.6 [1])." & IIf(Shema = 3, " Первая пластинка ограничена короткими ребрами с шагом a1.", ""))
                Poyasnenie("Первая пластинка (между сжатым поясом и продольным ребром):")
                Stroka("λ", "1", "(h1/t)·√(R/E) = " & OKRUGLENIE(λ1))
                Stroka("σ", "cr1", "4,76·Ry/((1 - h1/hef)·λ1²) = " & OKRUGLENIE(σcr1) & " т/см²")
                Stroka("τ", "cr1", OKRUGLENIE(τcr1) & " т/см² (формула (85) [1] при сторонах " & OKRUGLENIE(A1p) & " и " & OKRUGLENIE(H1) & " см)")
                If σloc > 0 Then
                    Stroka("μ", "1", "a/h1 = " & OKRUGLENIE(μ1))
                    Stroka("σ", "loc,cr1", "(1,24 + 0,476μ1)·Ry/λ1² = " & OKRUGLENIE(σloc_cr1) & " т/см²")
                    Stroka("σ", "loc1", OKRUGLENIE(σloc1) & " т/см²")
                End If
                Poyasnenie("Условие: σ/σcr1 + σloc/σloc,cr1 + (τ/τcr1)² ≤ γc")
                Uslovie("устойчивости первой пластинки", Usl1, γc)
                Poyasnenie("Вторая пластинка (между продольным ребром и растянутым поясом):")
                Stroka("h", "2", "hef - h1 = " & OKRUGLENIE(H2) & " см")
                Stroka("σ", "2", "σ·(1 - 2h1/hef) = " & OKRUGLENIE(σ2) & " т/см²")
                Stroka("σ", "cr2", "5,43·Ry/((0,5 - h1/hef)²·λw²) = " & OKRUGLENIE(σcr2) & " т/см²")
                ' A is printed unrounded because it is an input.
                Stroka("τ", "cr2", OKRUGLENIE(τcr2) & " т/см² (формула (85) [1] при сторонах " & A & " и " & OKRUGLENIE(H2) & " см)")
                If σloc > 0 Then
                    Stroka("c", "1", OKRUGLENIE(C1_2) & " (при δ = 0,8 и a/h2 = " & OKRUGLENIE(A / H2) & ")")
                    Stroka("σ", "loc,cr2", "c1·Ry/λa² = " & OKRUGLENIE(σloc_cr2) & " т/см²")
                    Stroka("σ", "loc2", OKRUGLENIE(σloc2) & " т/см²")
                End If
                Poyasnenie("Условие: √((σ2/σcr2 + σloc2/σloc,cr2)² + (τ/τcr2)²) ≤ γc")
                Uslovie("устойчивости второй пластинки", Usl2, γc)
            End If
            T_TEXT("Использование стенки по напряжениям " & Math.Round(Δσ, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)
            TXTCRLF()
            Cherta()

            If IsUstoichiva = True Then
                T_TEXTCOLOR("Проверка устойчивости стенки удовлетворена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
            Else
                T_TEXTCOLOR("Устойчивость стенки не обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)
            End If
            TXTCRLF()
            Cherta()
            For I As Integer = 0 To STR_Vnimanie.Length - 1
                Poyasnenie(STR_Vnimanie(I))
            Next

            '==================================================================
            .RtfRep.Rtf = .RtfRep.Rtf.Substring(0, .RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_008_02 & "}"

            .RtfRep.SelectionStart = 0
            ' The caret goes back to the top and the box is locked again after filling.
            .RtfRep.ReadOnly = True
        End With

    End Sub

End Module
