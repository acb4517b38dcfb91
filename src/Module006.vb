''' <summary>
''' Runs an overall-stability check of a bent beam section entered on Form6 and writes a matching
''' calculation report. R_006 reads every input and converts MPa to t/cm². It then derives λub, λb,
''' α, ψ, φ1, φb, σ0 and the bracing forces, and paints results and warnings on the form, leaving
''' every value in the module fields. Zapolnenie_Otcheta_006 calls R_006 first, then prints those
''' fields into frmReport's rich text box and picks formula images with the same branch tests. Both
''' methods key off Label10's text prefix, the two check boxes and the four combo boxes, so a change
''' to one branch rule must be made in both.
''' </summary>
Module Module006

#Region "Variables"
    ''' <summary>
    ''' These module-level fields are shared between R_006 and the report builder. The report only
    ''' prints the values left here by the most recent R_006 run. Lengths are in cm, moments in t·m
    ''' and Lef in m.
    ''' </summary>
    Dim Wcx, Wcy, Wcw, Ix, Iy, It, H, Tw, Tf, Bf, a, t, M_x, M_y, Bw As Single
    ''' <summary>
    ''' Ry and E hold t/cm² after conversion, while γc, δ1 and δ2 are plain multipliers read
    ''' unchanged. Lef stays in metres: every formula that compares it with section sizes multiplies
    ''' it by 100, and only Qfic_L divides by the metre value directly.
    ''' </summary>
    Dim Ry, E, γc, δ1, δ2, Lef As Single
    ''' <summary>
    ''' Raschet_po_ψ holds the combo-index key built in R_006. The report reads it again to pick
    ''' formula images and the key-specific note, so it must stay module-level and be set before the
    ''' report runs.
    ''' </summary>
    Dim Raschet_po_ψ As String
    ''' <summary>
    ''' h_schtrih is H − Tf, which the report prints as h' and calls the distance between flange
    ''' axes. Otn_BfTf is Bf/Tf raised to at least 15. γp is 1.2 with CheckBox1 ticked and 1
    ''' otherwise. Otn_BfTf and γp feed only the λub formulas.
    ''' </summary>
    Dim h_schtrih, Otn_BfTf, γp As Single
    ''' <summary>
    ''' λb, λub, α, ψ, φ1 and φb are the quantities of the beam check, in the order R_006 computes
    ''' them. σ0 is in t/cm², and Δσ0 and Δλ0 are utilisation percentages in which 100 marks the
    ''' limit.
    ''' </summary>
    Dim λb, λub, α, ψ, φ1, φb, σ0, Δσ0, Δλ0 As Single
    ''' <summary>
    ''' Is_λb_Vypolneno only steers the report's λb paragraph; the form's colours and pass text are
    ''' decided from Δλ0 instead.
    ''' </summary>
    Dim Is_λb_Vypolneno As Boolean
    ''' <summary>
    ''' N and Qfic are in tonnes and Qfic_L in t/m. They are computed at the end of R_006 whatever
    ''' the stability verdict, and the report prints them in its appendix.
    ''' </summary>
    Dim Qfic, N, Qfic_L As Single
    ''' <summary>
    ''' φ, λ and δ belong to the compressed flange treated as a strut for the bracing force. They
    ''' are separate from the φ1, φb, λb, δ1 and δ2 of the beam check.
    ''' </summary>
    Dim φ, λ, δ As Single
    ''' <summary>
    ''' The five warning texts are rebuilt on every call, and their indexes are referred to directly
    ''' below.
    ''' </summary>
    Dim STR_Vnimanie(4) As String
#End Region

#Region "SelfActions"

    ''' <summary>
    ''' Reads Form6, computes λub, λb, α, ψ, φ1, φb, σ0 and the bracing force, and updates the
    ''' result labels, progress bars and warnings. All intermediate results are left in the module
    ''' fields.
    ''' </summary>
    Sub R_006()
        ' Every input is re-read on each call, so the fields never keep geometry from an earlier
        ' form state. Each value is stored into a Single field, so all later arithmetic runs in
        ' single precision.
        With Form6
            ' The report prints Wcx and Wcy in cm³ and Wcw in cm⁴. Wcx also appears in λub through
            ' the stress M_x·100/Wcx, while Wcy and Wcw only divide in σ0.
            Wcx = .N_Wcx.Value
            Wcy = .N_Wcy.Value
            Wcw = .N_Wcw.Value
            ' Ix and Iy enter φ1 as the ratio Iy/Ix. It enters α only for sections whose Label10
            ' text starts with the 21-character rolled prefix, and Iy appears there too.
            Ix = .N_Ix.Value
            Iy = .N_Iy.Value
            It = .N_It.Value
            ' H is the full section height, and Tf and Tw are the flange and web thicknesses. Tw
            ' enters α only on the welded branch, but it always enters N.
            H = .N_h.Value
            Tw = .N_Tw.Value
            Tf = .N_Tf.Value
            Bf = .N_Bf.Value
            ' a and t are used only by the friction-joint α formula chosen when CheckBox1 is
            ' ticked. Without that box they are read but neither used nor printed.
            a = .N_a.Value
            t = .N_t.Value
            ' Moments arrive in t·m and are multiplied by 100 to t·cm before division by a modulus
            ' in cm³, which gives t/cm². For example, M_x = 20 t·m with Wcx = 1000 cm³ gives 2000
            ' / 1000 = 2 t/cm².
            M_x = .N_Mx.Value
            M_y = .N_My.Value
            ' Bw, printed as t·m², is multiplied by 10000 to t·cm² before division by Wcw in cm⁴,
            ' which again yields t/cm².
            Bw = .N_Bw.Value
            ' Dividing MPa by 98.1 gives t/cm², because 1 tf = 9.81 kN and 1 cm² = 100 mm². For
            ' example, 245 MPa becomes about 2.497 t/cm². All stresses below are in t/cm², so E
            ' must be converted the same way. The ratio E/Ry is then unchanged from the MPa
            ' values.
            Ry = .N_Ry.Value / 98.1
            E = .N_E.Value / 98.1
            γc = .N_Yc.Value
            δ1 = .N_δ1.Value
            δ2 = .N_δ2.Value
            ' Lef is the effective length in metres and feeds λb, α, φ1, the flange strut
            ' slenderness λ and Qfic_L. A zero Lef makes λb and α zero, and the divisions by Lef
            ' follow Single rules, giving infinities or NaN rather than exceptions.
            Lef = .N_Lef.Value

            ' Example: H = 50 cm and Tf = 1.5 cm give h_schtrih = 48.5 cm. The rolled-section
            ' branches of α and φ1 use the full H instead. λub, the welded α, the welded φ1 and
            ' the h'/Bf warning all use h_schtrih.
            h_schtrih = H - Tf
            γp = IIf(.CheckBox1.Checked = True, 1.2, 1)
            ' The floor at 15 affects only λub. Example: Bf = 20 and Tf = 1.5 give 13.33, so 15 is
            ' used, while Bf = 30 and Tf = 1.2 give 25, which is kept. The report prints the raw
            ' Bf/Tf and restates this floor in its own branch, so a change to the limit must be
            ' repeated there.
            Otn_BfTf = IIf(Bf / Tf < 15, 15, Bf / Tf)
            ' Pure bending (CheckBox2) is tested first and wins over the load position. All three
            ' λub formulas share the factor γp·√(Ry/(σ/γc)) with σ = M_x·100/Wcx and differ only
            ' in constants. Example for pure bending with Otn_BfTf = 15, Bf/h' = 20/48.5 = 0.412,
            ' σ = 2, Ry = 2.497 and γc = 1: 0.41 + 0.048 + 0.412·0.49 = 0.660, times √1.2485 =
            ' 1.117, gives λub ≈ 0.737. With M_x = 0 the root becomes Ry/0, which is infinite in
            ' Single, so λub is infinite and Δλ0 becomes 0.
            If .CheckBox2.Checked = True Then
                'Чистый изгиб
                λub = (0.41 + 0.0032 * Otn_BfTf + (Bf / (h_schtrih)) * (0.73 - 0.016 * Otn_BfTf)) * γp * Math.Sqrt(Ry / ((M_x * 100 / (Wcx)) / γc))
            ' The load position is matched by its displayed text, while ψ uses the SelectedIndex
            ' of the same combo. Renaming the item changes the λub formula but not the ψ key.
            ElseIf .CMB_Mesto_Nagruzki.Text = "К сжатому поясу" Then
                λub = (0.35 + 0.0032 * Otn_BfTf + (Bf / (h_schtrih)) * (0.76 - 0.02 * Otn_BfTf)) * γp * Math.Sqrt(Ry / ((M_x * 100 / (Wcx)) / γc))
            Else
                λub = (0.57 + 0.0032 * Otn_BfTf + (Bf / (h_schtrih)) * (0.92 - 0.02 * Otn_BfTf)) * γp * Math.Sqrt(Ry / ((M_x * 100 / (Wcx)) / γc))
            End If
            λb = Lef * 100 / Bf * Math.Sqrt(Ry / E)
            ' The check is inclusive, so λb equal to λub counts as satisfied.
            Is_λb_Vypolneno = IIf(λb <= λub, True, False)
            ' Friction joints (CheckBox1) take precedence over the section kind. Next, the
            ' 21-character prefix selects the rolled formula, which uses It/Iy and the full H. The
            ' welded formula is the friction one with a replaced by 0.5·h' and t by Tw. Example,
            ' welded, with Lef = 3, Tf = 1.5, h' = 48.5, Bf = 20 and Tw = 1: (300·1.5/48.5/20)² =
            ' 0.2152, times 8 = 1.722. Then 1 + 24.25/20/3.375 = 1.359, so α ≈ 2.34.
            If .CheckBox1.Checked = True Then
                α = 8 * ((Lef * 100 * Tf / h_schtrih / Bf) ^ 2) * (1 + a * (t ^ 3) / Bf / (Tf ^ 3))
            ElseIf Left(.Label10.Text, 21) = "Расчетное сечение: пр" Then
                α = 1.54 * It / Iy * (Lef * 100 / H) ^ 2
            Else
                α = 8 * ((Lef * 100 * Tf / (h_schtrih) / Bf) ^ 2) * (1 + 0.5 * (h_schtrih) * (Tw ^ 3) / Bf / (Tf ^ 3))
            End If
            ' The ψ key joins the four combo SelectedIndex values, so it is four digits only while
            ' every combo has a selection and fewer than ten items. An index of -1 produces "-1"
            ' and matches no Case, and ψ then keeps whatever value the module variable held from
            ' the previous call. Reordering combo items changes which formula is picked.
            Raschet_po_ψ = .CMB_Tip_Balki.SelectedIndex & .CMB_Tip_Zakrep.SelectedIndex & .CMB_Vid_Nagr.SelectedIndex & .CMB_Mesto_Nagruzki.SelectedIndex

            ' The α break point is 28 for keys starting with 0 and 40 for keys starting with 1.
            ' The two pieces of each pair nearly meet there. For key 0000 at α = 28: 6.2 + 0.08·28
            ' = 8.44, against 7.0 + 0.05·28 = 8.40. For key 1000 at α = 40: 1.75 + 3.6 = 5.35,
            ' against 3.3 + 2.12 − 0.072 = 5.348.
            Select Case Raschet_po_ψ
                ' The test is <=, so an α exactly on the break takes the first piece. With α ≈
                ' 2.34 and key 0000, ψ = 6.2 + 0.08·2.34 ≈ 6.39.
                Case "0000"
                    If α <= 28 Then
                        ψ = 6.2 + 0.08 * α
                    Else
                        ψ = 7.0 + 0.05 * α
                    End If
                ' Key 0001 has its own pair of pieces. At α = 28 they give 1.0 + 4.48 = 5.48 and
                ' 4.0 + 1.4 = 5.4. Key 0111 below repeats these coefficients.
                Case "0001"
                    If α <= 28 Then
                        ψ = 1.0 + 0.16 * α
                    Else
                        ψ = 4.0 + 0.05 * α
                    End If
                ' Keys 0010 and 0011 use one curve with no break; for example, α = 25 gives ψ =
                ' 1.42·5 = 7.1. Key 0010 also raises the first form warning and the report's key
                ' note.
                Case "0010", "0011"
                    ψ = 1.42 * Math.Sqrt(α)
                ' Keys 0100 and 0110 reuse the 0000 coefficients exactly, so all three cases must
                ' be edited together if the table values change.
                Case "0100"
                    If α <= 28 Then
                        ψ = 6.2 + 0.08 * α
                    Else
                        ψ = 7.0 + 0.05 * α
                    End If
                ' Key 0101 uses the same bracketed expressions as 1100 and 1101 but breaks at 28
                ' instead of 40. For α = 10: 1.75·(2.25 + 0.7) ≈ 5.16.
                Case "0101"
                    If α <= 28 Then
                        ψ = 1.75 * (2.25 + 0.07 * α)
                    Else
                        ψ = 1.75 * (3.6 + 0.04 * α - 0.000035 * (α ^ 2))
                    End If
                Case "0110"
                    If α <= 28 Then
                        ψ = 6.2 + 0.08 * α
                    Else
                        ψ = 7.0 + 0.05 * α
                    End If
                Case "0111"
                    If α <= 28 Then
                        ψ = 1.0 + 0.16 * α
                    Else
                        ψ = 4.0 + 0.05 * α
                    End If
                ' Keys 1000 and 1001 share slopes and differ only by a constant of 3.3 in each
                ' piece. At α = 20 they give 3.55 and 6.85, and at α ≈ 2.34 key 1000 gives ψ ≈
                ' 1.96.
                Case "1000"
                    If α <= 40 Then
                        ψ = 1.75 + 0.09 * α
                    Else
                        ψ = 3.3 + 0.053 * α - 0.000045 * (α ^ 2)
                    End If
                Case "1001"
                    If α <= 40 Then
                        ψ = 5.05 + 0.09 * α
                    Else
                        ψ = 6.6 + 0.053 * α - 0.000045 * (α ^ 2)
                    End If
                ' Keys 1010 and 1011 likewise differ by a constant of 2.2 in both pieces. At α =
                ' 40, key 1010 gives 1.6 + 3.2 = 4.8 from the first piece, and 3.15 + 1.6 − 0.0432
                ' ≈ 4.71 would come from the second.
                Case "1010"
                    If α <= 40 Then
                        ψ = 1.6 + 0.08 * α
                    Else
                        ψ = 3.15 + 0.04 * α - 0.000027 * (α ^ 2)
                    End If
                Case "1011"
                    If α <= 40 Then
                        ψ = 3.8 + 0.08 * α
                    Else
                        ψ = 5.35 + 0.04 * α - 0.000027 * (α ^ 2)
                    End If
                ' The remaining keys scale the common bracket, 2.25 + 0.07α or 3.6 + 0.04α −
                ' 0.000035α². The factor is 1.75 here, 1.14 for 1110 and 1120, 1.6 for 1111, 1.3
                ' for 1121 and 1 for 1200 and 1201. At α = 40 the bracket gives 5.05 below the
                ' break and 5.144 above it.
                Case "1100", "1101"
                    If α <= 40 Then
                        ψ = 1.75 * (2.25 + 0.07 * α)
                    Else
                        ψ = 1.75 * (3.6 + 0.04 * α - 0.000035 * (α ^ 2))
                    End If
                Case "1110"
                    If α <= 40 Then
                        ψ = 1.14 * (2.25 + 0.07 * α)
                    Else
                        ψ = 1.14 * (3.6 + 0.04 * α - 0.000035 * (α ^ 2))
                    End If
                Case "1111"
                    If α <= 40 Then
                        ψ = 1.6 * (2.25 + 0.07 * α)
                    Else
                        ψ = 1.6 * (3.6 + 0.04 * α - 0.000035 * (α ^ 2))
                    End If
                ' A third index of 2 appears only in keys 1120 and 1121, so that combo item yields
                ' a ψ only while the first two combos both sit at index 1. Any other key
                ' containing 2 leaves ψ unchanged.
                Case "1120"
                    If α <= 40 Then
                        ψ = 1.14 * (2.25 + 0.07 * α)
                    Else
                        ψ = 1.14 * (3.6 + 0.04 * α - 0.000035 * (α ^ 2))
                    End If
                Case "1121"
                    If α <= 40 Then
                        ψ = 1.3 * (2.25 + 0.07 * α)
                    Else
                        ψ = 1.3 * (3.6 + 0.04 * α - 0.000035 * (α ^ 2))
                    End If
                ' Keys 1200 and 1201 use the bracket unscaled; for α = 50 this gives 3.6 + 2 −
                ' 0.0875 ≈ 5.51.
                Case "1200", "1201"
                    If α <= 40 Then
                        ψ = 2.25 + 0.07 * α
                    Else
                        ψ = 3.6 + 0.04 * α - 0.000035 * (α ^ 2)
                    End If
            End Select
        End With

        ' The With block has ended, so Form6 is named in full from here on. Rolled sections use
        ' the full H and welded ones h'. Example, welded: ψ = 1.96, Iy/Ix = 2000/50000 = 0.04,
        ' (48.5/300)² = 0.02614 and E/Ry = 840.8 give φ1 ≈ 1.72. That is above 0.85, so φb =
        ' min(0.68 + 0.362, 1) = 1.
        If Left(Form6.Label10.Text, 21) = "Расчетное сечение: пр" Then
            φ1 = ψ * (Iy / Ix) * (H / (Lef * 100)) ^ 2 * E / Ry
        Else
            φ1 = ψ * (Iy / Ix) * (h_schtrih / (Lef * 100)) ^ 2 * E / Ry
        End If
        ' The 36-character prefix selects the channel rule. That branch takes 0.7·φ1 directly and
        ' does not use the 0.85 split or the cap at 1.
        If Left(Form6.Label10.Text, 36) = "Расчетное сечение: прокатный швеллер" Then
            φb = 0.7 * φ1
        ElseIf φ1 <= 0.85 Then
            φb = φ1
        Else
            φb = My_Min(0.68 + 0.21 * φ1, 1)
        End If
        σ0 = δ2 * M_x * 100 / φb / Wcx + δ1 * M_y * 100 / Wcy + Bw * 10000 / Wcw
        Δσ0 = σ0 / Ry / γc * 100
        Δλ0 = λb / λub * 100
        ' σ0 adds three stress terms, and only the x-bending term is divided by φb. Δσ0 is
        ' σ0/(Ry·γc) and Δλ0 is λb/λub, both in percent. Example: M_x = 20, Wcx = 1000, δ2 = 1, φb
        ' = 1 and no M_y or Bw give σ0 = 2 t/cm² and Δσ0 = 2/2.497·100 ≈ 80.1 %. With Lef = 3 and
        ' Bf = 20, λb = 15·√(245/206000) ≈ 0.517, so Δλ0 ≈ 0.517/0.737·100 ≈ 70.2 %. The colour
        ' turns red at exactly 100.
        Form6.Label57.ForeColor = IIf(Δσ0 < 100, Color.DarkGreen, Color.Red)
        ' ProgressBar raises an exception when Value exceeds Maximum. Maximum is therefore lifted
        ' to the value itself once it reaches 100, and both are rounded to the same Integer. The
        ' value must also not be negative, because the bar's minimum stays at its default.
        Form6.ProgressBar1.Maximum = IIf(Δσ0 < 100, 100, Δσ0)
        Form6.ProgressBar1.Value = Δσ0
        ' The label shows one decimal, so 80.09 becomes 80.1 %, while the bar holds only a whole
        ' number. The decimal separator follows the current culture.
        Form6.Label57.Text = Math.Round(Δσ0, 1) & " %"
        Form6.Label58.ForeColor = IIf(Δλ0 < 100, Color.DarkGreen, Color.Red)
        ' The slenderness bar uses the same order as the stress bar, Maximum first and Value
        ' second. Assigning Value first would fail whenever Δλ0 exceeded the Maximum left by the
        ' previous run.
        Form6.ProgressBar2.Maximum = IIf(Δλ0 < 100, 100, Δλ0)
        Form6.ProgressBar2.Value = Δλ0
        Form6.Label58.Text = Math.Round(Δλ0, 1) & " %"
        ' "Or" makes the section pass when either the flange-slenderness check or the stress check
        ' is under 100 %. The warning texts STR_Vnimanie(3) and (4) explain that case to the user.
        Form6.Label56.Text = IIf(Δλ0 < 100 Or Δσ0 < 100, "Сечение удовлетворяет условию устойчивости", "Сечение НЕ удовлетворяет условию устойчивости")
        ' The text and the colour use the same Or test. The warning blocks further down read back
        ' this text and the two percentage colours, so they must run after these assignments.
        Form6.Label56.ForeColor = IIf(Δλ0 < 100 Or Δσ0 < 100, Color.DarkGreen, Color.Red)

        ' The report repeats the substance of texts 0 to 2 with "[1]" in place of the code name,
        ' so a wording change here needs the matching change there.
        STR_Vnimanie(0) = "* При действии равномерно-распределенной нагрузки по сжатому поясу консольной балки " & _
        "расчет может быть некорректным, поскольку выходит за границы применимости табл. Ж.2 СП16.13330.2017."
        STR_Vnimanie(1) = "* Расчет может быть некорректным, т.к. расчетный коэффициент α не входит в " & _
        "допускаемые границы, определенные табл. Ж.1 и Ж.2 СП16.13330.2017. Коэффициент принят по краю " & _
        "границы применимости."
        STR_Vnimanie(2) = "* Расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к " & _
        "ширине ее пояса не входит в допускаемые границы, определенные табл. 11 СП16.13330.2017."
        STR_Vnimanie(3) = "* Несмотря на то, что использование сечения по сумме всех напряжений (σ) превышает 100%, " & _
        "устойчивость балки все равно считается обеспеченной, исходя из условия, оговоренного п. 8.4.4б СП16.13330.2017." & _
        " В этом случае, однако, прочность балки будет наверняка не обеспечена."
        STR_Vnimanie(4) = "* Несмотря на то, что использование сечения при проверке гибкости (λb) сжатого пояса " & _
        "превышает 100%, устойчивость балки все равно считается обеспеченной, исходя из условия, оговоренного п. 8.4.1 " & _
        "СП16.13330.2017. При этом элементы, раскрепляющие сжатый пояс, должны быть проверены на усилие Qfic, вычисляемое в пояснительной записке."

        ' The warning label is cleared on every run so that warnings from the previous calculation
        ' do not pile up. Each later block adds a line break only when text is already present.
        Form6.Label52.Text = ""
        ' Each block appends its text with a line break only when the label already holds
        ' something. The warnings therefore appear in index order with no blank first line.
        If Raschet_po_ψ = "0010" Then
            If Form6.Label52.Text = "" Then
                Form6.Label52.Text = STR_Vnimanie(0)
            Else
                Form6.Label52.Text = Form6.Label52.Text & vbNewLine & STR_Vnimanie(0)
            End If
        End If
        ' Cantilever detection compares the displayed text, while the ψ key uses indexes. The
        ' allowed α range is 4 to 100 for the cantilever item and 0.1 to 400 otherwise, with both
        ' ends allowed. An α of about 2.34 would warn only for the cantilever item.
        If Form6.CMB_Tip_Balki.Text = "Консольная" Then
            If α < 4 Or α > 100 Then
                If Form6.Label52.Text = "" Then
                    Form6.Label52.Text = STR_Vnimanie(1)
                Else
                    Form6.Label52.Text = Form6.Label52.Text & vbNewLine & STR_Vnimanie(1)
                End If
            End If
        Else
            If α < 0.1 Or α > 400 Then
                If Form6.Label52.Text = "" Then
                    Form6.Label52.Text = STR_Vnimanie(1)
                Else
                    Form6.Label52.Text = Form6.Label52.Text & vbNewLine & STR_Vnimanie(1)
                End If
            End If
        End If
        ' The allowed h'/Bf range is 1 to 6 with both ends allowed, so 48.5/20 = 2.43 raises no
        ' warning. The report tests the same bounds separately.
        If h_schtrih / Bf < 1 Or h_schtrih / Bf > 6 Then
            If Form6.Label52.Text = "" Then
                Form6.Label52.Text = STR_Vnimanie(2)
            Else
                Form6.Label52.Text = Form6.Label52.Text & vbNewLine & STR_Vnimanie(2)
            End If
        End If
        ' Label56 passes when either percentage is under 100, so a red stress colour here means
        ' the slenderness check carried the pass.
        If Form6.Label56.Text = "Сечение удовлетворяет условию устойчивости" And _
        Form6.Label57.ForeColor = Color.Red And Form6.Label58.ForeColor = Color.DarkGreen Then
            If Form6.Label52.Text = "" Then
                Form6.Label52.Text = STR_Vnimanie(3)
            Else
                Form6.Label52.Text = Form6.Label52.Text & vbNewLine & STR_Vnimanie(3)
            End If
        End If
        ' This is the mirrored case: stress green and slenderness red. Warnings 3 and 4 need
        ' opposite colour pairs, so at most one of them is added per run.
        If Form6.Label56.Text = "Сечение удовлетворяет условию устойчивости" And _
        Form6.Label57.ForeColor = Color.DarkGreen And Form6.Label58.ForeColor = Color.Red Then
            If Form6.Label52.Text = "" Then
                Form6.Label52.Text = STR_Vnimanie(4)
            Else
                Form6.Label52.Text = Form6.Label52.Text & vbNewLine & STR_Vnimanie(4)
            End If
        End If

        ' N is the flange area plus a quarter of the web area, times Ry, in tonnes. With Bf = 20,
        ' Tf = 1.5, H = 50 and Tw = 1: 30 + 0.25·47 = 41.75 cm², and 41.75 · 2.497 ≈ 104.3 t.
        N = (Bf * Tf + 0.25 * (H - 2 * Tf) * Tw) * Ry
        λ = Lef * 100 / Math.Sqrt(Tf * (Bf ^ 3) / 12 / Bf / Tf) * Math.Sqrt(Ry / E)
        δ = 9.87 * (0.96 + 0.09 * λ) + λ ^ 2
        φ = IIf(λ < 0.6, 1, 0.5 * (δ - Math.Sqrt(δ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2)
        φ = My_Min(IIf(λ > 4.4 And φ > 7.6 / (λ ^ 2), 7.6 / (λ ^ 2), φ), 1)
        ' E/Ry is a pure number and equals the MPa ratio, e.g. 206000 / 245 ≈ 840.8. With N =
        ' 104.3 t and φ = 0.857: 7.15e-6 · (2330 − 840.8) · 104.3 / 0.857 ≈ 1.30 t.
        Qfic = (0.00000715) * (2330 - (E / Ry)) * N / φ
        ' φ cancels here, so Qfic_L = 3 · 7.15e-6 · (2330 − E/Ry) · N / Lef. With the figures above
        ' the numerator is about 3.33 t, and dividing by Lef in m gives the t/m the report labels.
        Qfic_L = 3 * (Qfic * φ) / Lef

    End Sub

    ''' <summary>
    ''' Builds the RTF calculation report. R_006 runs first so that every module field matches the
    ''' current form.
    ''' </summary>
    Sub Zapolnenie_Otcheta_006()
        ' Without this call the report could print values from an earlier run or from another form
        ' state.
        R_006()
        ' frmReport refers to the default form instance, so every run writes into the same window
        ' and its rich text box.
        Dim fOtch As frmReport = frmReport

        ' The box is made writable only while the report is being built, and is locked again at
        ' the end.
        fOtch.RtfRep.ReadOnly = False
        ' Clearing first and then replacing Rtf with the header starts each report from an empty
        ' document.
        fOtch.RtfRep.Clear()

        ' The header resource is treated as an RTF body without its final brace, so one is added
        ' to keep the document valid while text is appended.
        fOtch.RtfRep.Rtf = My.Resources.Resource1.txt_006_01 & "}"

        TXTCRLF()

        ' Label10's text is printed as the section title. Its 21- and 36-character prefixes also
        ' decide the α, φ1 and φb branches, both here and in R_006.
        T_TEXT(Form6.Label10.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        ' Section properties are printed with Single.ToString, so they follow the current
        ' culture's decimal separator and show the stored value without passing through
        ' OKRUGLENIE.
        T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("cx", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Wcx.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("3", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("cy", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Wcy.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("3", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("W", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("cω", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Wcw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("4", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("x", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Ix.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("4", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("y", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Iy.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("4", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("I", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("t", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & It.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("4", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("h", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_TEXT(" = " & H.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("w", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Tw.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("f", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Tf.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("f", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Bf.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("f", 10, FontStyle.Italic, -4)
        ' A_f and A_w are derived only for display. The web area (H − 2Tf)·Tw is the same term of
        ' which a quarter enters N. Example: 20·1.5 = 30 cm² and 47·1 = 47 cm².
        T_TEXT(" = " & OKRUGLENIE(Bf * Tf) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("2", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("A", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("w", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & OKRUGLENIE((H - 2 * Tf) * Tw) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("2", 10, FontStyle.Italic, 6)

        TXTCRLF()

        ' This block appears only with CheckBox1 ticked, the same flag that set γp = 1.2 and chose
        ' the friction α formula.
        If Form6.CheckBox1.Checked Then

            T_TEXT("Пояс балки имеет фрикционные соединения на поясных уголках", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("a", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & a.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()

            T_TEXT("t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" = " & t.ToString & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
        End If

        T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("x", 10, FontStyle.Italic, -4)
        ' Moments and Bw are printed in the units entered, before the ×100 and ×10000 scaling
        ' applied in σ0.
        T_TEXT(" = " & M_x.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("M", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("y", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & M_y.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("B", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("ω", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Bw.ToString & " т·м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("2", 10, FontStyle.Italic, 6)

        TXTCRLF()

        ' CheckBox2 here describes the same choice that selected the pure-bending λub formula in
        ' R_006.
        If Form6.CheckBox2.Checked Then

            T_TEXT("Балка испытывает чистый изгиб (", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(")", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

        Else

            T_TEXT("Балка имеет поперечные усилия (", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" ≠ 0", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(")", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

        End If

        T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("y", 10, FontStyle.Italic, -4)
        ' Prints both the MPa value taken straight from the control and the converted t/cm² value
        ' the calculation uses.
        T_TEXT(" = " & Form6.N_Ry.Value.ToString & " МПа = " & OKRUGLENIE(Ry).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("2", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("E", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        ' E is printed both as entered and as the t/cm² value, so the E/Ry used in later formulas
        ' can be checked from either pair.
        T_TEXT(" = " & Form6.N_E.Value.ToString & " МПа = " & OKRUGLENIE(E).ToString & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("2", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
        T_SUB("c", 10, FontStyle.Italic, -4)
        ' γc is printed raw, while the calculation divides by it in λub and in Δσ0.
        T_TEXT(" = " & γc.ToString, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("L", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
        T_SUB("ef", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & Lef.ToString & " м", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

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
        ' δ2 multiplies only the x-bending term of σ0 and δ1 only the y term. Both are printed by
        ' implicit string conversion of the Single.
        T_TEXT(" = " & δ2, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("Напряжения ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("σ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("y", 10, FontStyle.Italic, -4)
        T_TEXT(" увеличиваются на коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("1", 10, FontStyle.Italic, -4)
        T_TEXT(", равный отношению момента сопротивления сечения нетто к моменту сопротивления сечения брутто относительно оси Y: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("1", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & δ1, FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("________________", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        ' These four lines print the combos' displayed texts. The ψ formula was chosen from their
        ' indexes, so text and formula agree only while each item keeps its position.
        T_TEXT("Тип балки: " & Form6.CMB_Tip_Balki.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Тип закрепления сжатого пояса балки: " & Form6.CMB_Tip_Zakrep.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Вид нагрузки в пролете: " & Form6.CMB_Vid_Nagr.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Место приложения нагрузки: " & Form6.CMB_Mesto_Nagruzki.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        ' The same key test as the form's first warning places this note under the beam
        ' description.
        If Raschet_po_ψ = "0010" Then
            T_TEXTCOLOR("При действии равномерно-распределенной нагрузки по сжатому поясу консольной балки " & _
            "расчет может быть некорректным, поскольку выходит за границы применимости табл. Ж.2 [1].", _
            Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)

            TXTCRLF()

        End If

        T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)

        TXTCRLF()

        T_TEXT("Расчет", FontStyle.Bold Or FontStyle.Underline, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Расстояние между осями поясов ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("h' = h - t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("f", 10, FontStyle.Italic, -4)
        ' CStr prints h_schtrih without rounding, for example 50 - 1.5 = 48.5 where the culture
        ' uses a point.
        T_TEXT(" = " & CStr(H) & " - " & CStr(Tf) & " = " & CStr(h_schtrih), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_TEXT(" см", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        ' These two notes use strict < 1 and > 6, matching the form's warning, so the values 1 and
        ' 6 print no note.
        If h_schtrih / Bf < 1 Then

            T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
            T_TEXTCOLOR("h' / b", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(h_schtrih) & " / " & CStr(Bf) & " = " & CStr(OKRUGLENIE(h_schtrih / Bf)) & " < 1", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            T_TEXT(", то расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к ширине ее пояса не входит " & _
            "в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)

            TXTCRLF()
        End If
        If h_schtrih / Bf > 6 Then
            T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
            T_TEXT("h' / b", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(h_schtrih) & " / " & CStr(Bf) & " = " & CStr(OKRUGLENIE(h_schtrih / Bf)) & " > 6", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            T_TEXT(", то расчет может быть некорректным, т.к. отношение расстояния между осями поясов балки к ширине ее пояса не входит " & _
            "в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)

            TXTCRLF()
        End If

        ' The printed γp is a literal, so it stays correct only while R_006 keeps 1.2 and 1 for
        ' the same check box.
        If Form6.CheckBox1.Checked Then
            T_TEXTCOLOR("Коэффициент, учитывающий наличие поясов с фрикционными соединениями, ", Color.Black, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0)
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("p", 10, FontStyle.Italic, -4)
            T_TEXT(" = 1.2", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" согласно прим. к табл. 11 [1].", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()
        Else
            T_TEXTCOLOR("Т.к. пояса с фрикционными соединениями отсутствуют, то коэффициент, учитывающий их наличие согласно " & _
            "прим. к табл. 11 [1], не применяется, т.е. ", Color.Black, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0)
            T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("p", 10, FontStyle.Italic, -4)
            T_TEXT(" = 1", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(".", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()
        End If

        T_TEXT("Отношение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("f", 10, FontStyle.Italic, -4)
        T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("f", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & CStr(Bf) & " / " & CStr(Tf) & " = " & CStr(OKRUGLENIE(Bf / Tf)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        ' This mirrors the floor in Otn_BfTf. In the ≥ 15 branch the printed Otn_BfTf equals
        ' Bf/Tf.
        If Bf / Tf < 15 Then

            T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(OKRUGLENIE(Bf / Tf)) & " < 15", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(", то, исходя из указаний прим. к табл. 11 [1], данное отношение принимаем равным 15.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

        Else

            T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(OKRUGLENIE(Bf / Tf)) & " ≥ 15", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(", то, исходя из указаний прим. к табл. 11 [1], данное отношение принимаем равным его фактическому значению, т.е. ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT(CStr(OKRUGLENIE(Otn_BfTf)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()

        End If

        ' The upper limit of 35 on Bf/Tf is checked only in the report, not on the form.
        If Bf / Tf > 35 Then

            T_TEXTCOLOR("Поскольку ", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
            T_TEXT("b", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" /t", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            T_SUB("f", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(OKRUGLENIE(Bf / Tf)) & " > 35", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
            T_TEXT(", то расчет может быть некорректным, т.к. данное отношение не входит в допускаемые границы, определенные прим. к табл. 11 [1].", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)

            TXTCRLF()

        End If

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Выполним проверку по обеспечению общей устойчивости балки, сравнив условную гибкость сжатого пояса ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("b", 10, FontStyle.Italic, -4)
        T_TEXT(" с ее предельным значением ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("ub", 10, FontStyle.Italic, -4)
        T_TEXT(".", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        ' The λub image follows R_006's branch order: pure bending first, then the load-position
        ' text. png154, png155 and png156 must stay paired with those three formulas in that
        ' order.
        If Form6.CheckBox2.Checked Then
            T_TEXT("Балка на расчетном участке имеет чистый изгиб (", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("Q", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("x", 10, FontStyle.Italic, -4)
            T_TEXT(" = 0", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("), поэтому предельное значение условной гибкости сжатого пояса вычисляем по формуле (1):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png154, HorizontalAlignment.Center)

            TXTCRLF()
        Else
            If Form6.CMB_Mesto_Nagruzki.Text = "К сжатому поясу" Then
                T_TEXT("Нагрузка приложена к сжатому поясу, чистого изгиба не наблюдается, поэтому " & _
                "предельное значение условной гибкости сжатого пояса вычисляем по формуле (1):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

                TXTImagePaste(My.Resources.Resource1.png155, HorizontalAlignment.Center)

                TXTCRLF()
            Else
                T_TEXT("Нагрузка приложена к растянутому поясу, чистого изгиба не наблюдается, поэтому " & _
                "предельное значение условной гибкости сжатого пояса вычисляем по формуле (1):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

                TXTCRLF()

                TXTImagePaste(My.Resources.Resource1.png156, HorizontalAlignment.Center)

                TXTCRLF()
            End If
        End If

        ' The comparison that follows was made on unrounded values, while the figures printed here
        ' pass through OKRUGLENIE.
        T_TEXT("Получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("ub", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & CStr(OKRUGLENIE(λub)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("Условная гибкость сжатого пояса определяется по формуле (2):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png157, HorizontalAlignment.Center)

        TXTCRLF()

        T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("b", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & CStr(OKRUGLENIE(λb)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        ' Is_λb_Vypolneno, set with <=, picks the passing text. Only this branch prints the Δλ0
        ' percentage, which is about 70.2 % for λb ≈ 0.517 and λub ≈ 0.737.
        If Is_λb_Vypolneno Then

            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("b", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(OKRUGLENIE(λb)) & " ≤ ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ub", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(OKRUGLENIE(λub)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()

            T_TEXTCOLOR("Условие по гибкости пояса выполнено", Color.DarkGreen, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)

            TXTCRLF()

            T_TEXT("Процент использования сечения " & Math.Round(Δλ0, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()

            T_TEXT("Условие выполнено, поэтому согласно п. 8.4.4б [1] общая " & _
            "устойчивость балки считается обеспеченной в не зависимости от иных проверок. " & _
            "На этом расчет может быть закончен, однако выполним проверку сечения, исходя " & _
            "из условия п. 8.4.1 [1].", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

        Else

            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("b", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(OKRUGLENIE(λb)) & " > ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT("λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("ub", 10, FontStyle.Italic, -4)
            T_TEXT(" = " & CStr(OKRUGLENIE(λub)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()

            T_TEXTCOLOR("Условие по гибкости пояса НЕ выполнено", Color.Red, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)

            TXTCRLF()

            T_TEXT("Условие НЕ выполнено, поэтому согласно п. 8.4.4б [1] общая " & _
            "устойчивость балки будет считаться обеспеченной, " & _
            "если только будет выполнено условие п. 8.4.1 [1].", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

        End If

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Определим вспомогательные коэффициенты, необходимые для расчета коэффициента устойчивости ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("b", 10, FontStyle.Italic, -4)

        TXTCRLF()

        ' The branch order matches α in R_006: friction joints first, then the rolled prefix, then
        ' welded. Each of png158 to png160 must show the formula evaluated on that branch.
        If Form6.CheckBox1.Checked Then
            T_TEXT("Балка имеет фрикционные поясные соединения, поэтому согласно прил. Ж [1] коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" вычисляется по формуле (3):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png158, HorizontalAlignment.Center)
            TXTCRLF()
        Else
            If Left(Form6.Label10.Text, 21) = "Расчетное сечение: пр" Then
                T_TEXT("Балка является прокатным профилем, поэтому согласно прил. Ж [1] коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" вычисляется по формуле (3):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png159, HorizontalAlignment.Center)
                TXTCRLF()
            Else
                T_TEXT("Балка является сварным составным профилем из листов, поэтому согласно прил. Ж [1] коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("α", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(" вычисляется по формуле (3):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png160, HorizontalAlignment.Center)
                TXTCRLF()
            End If
        End If

        T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("α = " & CStr(OKRUGLENIE(α)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        ' The cantilever limits are 4..100 and the others 0.1..400, the same as on the form.
        If Form6.CMB_Tip_Balki.Text = "Консольная" Then
            ' At most one line is printed per side of the range, and an α inside the range prints
            ' nothing.
            If α < 4 Then
                T_TEXTCOLOR("α = " & CStr(OKRUGLENIE(α)) & " < 4", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_TEXT(". Расчет может быть некорректным, т.к. расчетный коэффициент α не входит в " & _
                "допускаемые границы, определенные табл. Ж.1 и Ж.2 [1]. Коэффициент принят по краю " & _
                "границы применимости.", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            ElseIf α > 100 Then
                T_TEXTCOLOR("α = " & CStr(OKRUGLENIE(α)) & " > 100", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_TEXT(". Расчет может быть некорректным, т.к. расчетный коэффициент α не входит в " & _
                "допускаемые границы, определенные табл. Ж.1 и Ж.2 [1]. Коэффициент принят по краю " & _
                "границы применимости.", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            End If
        Else
            If α < 0.1 Then
                T_TEXTCOLOR("α = " & CStr(OKRUGLENIE(α)) & " < 0,1", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_TEXT(". Расчет может быть некорректным, т.к. расчетный коэффициент α не входит в " & _
                "допускаемые границы, определенные табл. Ж.1 и Ж.2 [1]. Коэффициент принят по краю " & _
                "границы применимости.", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            ElseIf α > 400 Then
                T_TEXTCOLOR("α = " & CStr(OKRUGLENIE(α)) & " > 400", Color.DarkRed, FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0)
                T_TEXT(". Расчет может быть некорректным, т.к. расчетный коэффициент α не входит в " & _
                "допускаемые границы, определенные табл. Ж.1 и Ж.2 [1]. Коэффициент принят по краю " & _
                "границы применимости.", FontStyle.Italic, HorizontalAlignment.Left, 10, False, 0, 0)
                TXTCRLF()
            End If
        End If

        T_TEXTCOLOR("________________________________________________________", Color.Black, FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0)

        TXTCRLF()

        T_TEXT("Для определения коэффициента ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("ψ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_TEXT(" выполним анализ параметров балки и, применяя его к данным таблиц Ж.1 и Ж.2 [1], " & _
        "определим формулу, при помощи которой следует вычислять этот коэффициент.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("1. Тип балки: " & Form6.CMB_Tip_Balki.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("2. Вид закрепления сжатого пояса: " & Form6.CMB_Tip_Zakrep.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("3. Вид нагрузки на балку: " & Form6.CMB_Vid_Nagr.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("4. Место приложения нагрузки: " & Form6.CMB_Mesto_Nagruzki.Text, FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Искомая формула, по которой следует определять коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("ψ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_TEXT(", - формула (4):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        ' This Select Case must list exactly the same keys and α thresholds as the one in R_006.
        ' Otherwise the pasted formula image will not match the ψ value printed just after it.
        Select Case Raschet_po_ψ

            Case "0000"

                If α <= 28 Then
                    TXTImagePaste(My.Resources.Resource1.png161, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png162, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "0001"

                If α <= 28 Then
                    TXTImagePaste(My.Resources.Resource1.png163, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png164, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "0010", "0011"

                TXTImagePaste(My.Resources.Resource1.png165, HorizontalAlignment.Center)
                TXTCRLF()

            Case "0100"

                If α <= 28 Then
                    TXTImagePaste(My.Resources.Resource1.png161, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png162, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "0101"

                If α <= 28 Then
                    TXTImagePaste(My.Resources.Resource1.png166, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png167, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "0110"

                If α <= 28 Then
                    TXTImagePaste(My.Resources.Resource1.png161, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png162, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "0111"

                If α <= 28 Then
                    TXTImagePaste(My.Resources.Resource1.png163, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png164, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1000"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png168, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png169, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1001"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png170, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png171, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1010"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png172, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png173, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1011"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png174, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png175, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1100", "1101"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png176, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png177, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1110"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png178, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png179, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1111"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png180, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png181, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1120"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png178, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png179, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1121"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png182, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png183, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

            Case "1200", "1201"

                If α <= 40 Then
                    TXTImagePaste(My.Resources.Resource1.png184, HorizontalAlignment.Center)
                    TXTCRLF()
                Else
                    TXTImagePaste(My.Resources.Resource1.png185, HorizontalAlignment.Center)
                    TXTCRLF()
                End If

        End Select

        ' ψ is printed as R_006 left it. If the key matched no Case above, no image was pasted and
        ' this shows the earlier value.
        T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("ψ = " & CStr(OKRUGLENIE(ψ)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        ' The φ1 image follows the same 21-character prefix that chose H or h' in R_006.
        If Left(Form6.Label10.Text, 21) = "Расчетное сечение: пр" Then
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(" для прокатного профиля вычисляется по формуле (5):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png186, HorizontalAlignment.Center)

            TXTCRLF()
        Else
            T_TEXT("Коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_SUB("1", 10, FontStyle.Italic, -4)
            T_TEXT(" для сварного составного профиля вычисляется по формуле (5):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png187, HorizontalAlignment.Center)

            TXTCRLF()
        End If

        T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("1", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & CStr(OKRUGLENIE(φ1)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Все данные для определения коэффициента устойчивости ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("b", 10, FontStyle.Italic, -4)
        T_TEXT(" подготовлены.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        ' The channel prefix is tested before φ1, as in R_006, so a channel never prints the 0.85
        ' comparison.
        If Left(Form6.Label10.Text, 36) = "Расчетное сечение: прокатный швеллер" Then
            T_TEXT("Т.к. расчетным сечением является швеллер, то согласно п. Ж.7 [1] коэффициент " & _
            "устойчивости определится по формуле (6):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            TXTCRLF()
            TXTImagePaste(My.Resources.Resource1.png188, HorizontalAlignment.Center)
            TXTCRLF()
        Else
            ' The 0.85 boundary falls on this side, matching the φb branch, so φ1 = 0.85 takes φb
            ' = φ1. The example φ1 ≈ 1.72 takes the other image.
            If φ1 <= 0.85 Then
                T_TEXT("Т.к. расчетным сечением является двутавр и ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(φ1) & " ≤ 0.85 ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то согласно п. Ж.2 [1] коэффициент устойчивости определится по формуле (6):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png189, HorizontalAlignment.Center)
                TXTCRLF()
            Else
                T_TEXT("Т.к. расчетным сечением является двутавр и ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_SUB("1", 10, FontStyle.Italic, -4)
                T_TEXT(" = " & OKRUGLENIE(φ1) & " > 0.85 ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", то согласно п. Ж.2 [1] коэффициент устойчивости определится по формуле (6):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                TXTCRLF()
                TXTImagePaste(My.Resources.Resource1.png190, HorizontalAlignment.Center)
                TXTCRLF()
            End If
        End If

        T_TEXT("Ограничим значение ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("b", 10, FontStyle.Italic, -4)
        T_TEXT(" верхним пределом - единицей.", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("b", 10, FontStyle.Italic, -4)
        T_TEXT(" = " & CStr(OKRUGLENIE(φb)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Выполним проверку условия (7) - основного условия общей устойчивости изгибаемого элемента:", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png191, HorizontalAlignment.Center)

        TXTCRLF()

        ' σ0 is printed as σ', and it already includes δ1, δ2 and φb.
        T_TEXT("σ' = " & CStr(OKRUGLENIE(σ0)) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("2", 10, FontStyle.Italic, 6)

        TXTCRLF()

        T_TEXT("R", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("y", 10, FontStyle.Italic, -4)
        T_TEXT("γ", FontStyle.Italic, HorizontalAlignment.Left, 13, False, 0, 0)
        T_SUB("c", 10, FontStyle.Italic, -4)
        ' Ry·γc is the limit for σ0, and Δσ0 used σ0/Ry/γc, which is the same ratio. Example:
        ' 2.497·1 = 2.497, and 2 < 2.497 gives 80.1 %.
        T_TEXT(" = " & OKRUGLENIE(Ry) & "·" & γc & " = " & OKRUGLENIE(Ry * γc) & " т/см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_UP("2", 10, FontStyle.Italic, 6)

        TXTCRLF()

        ' Only a ratio under 100 prints "<", so a σ0 exactly at Ry·γc is shown with ">".
        T_TEXT(IIf(Δσ0 < 100, CStr(OKRUGLENIE(σ0)) & " < " & CStr(OKRUGLENIE(Ry * γc)), CStr(OKRUGLENIE(σ0)) & " > " & CStr(OKRUGLENIE(Ry * γc))), FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0, 0)

        TXTCRLF()

        ' The test is a strict < 100, as on the form. The percentage is printed only when the
        ' condition holds.
        If Δσ0 < 100 Then

            T_TEXTCOLOR("Условие (7) выполнено", Color.DarkGreen, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)

            TXTCRLF()

            T_TEXT("Процент использования сечения " & Math.Round(Δσ0, 1) & " %", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

            TXTCRLF()
        Else
            T_TEXTCOLOR("Условие (7) не выполнено", Color.Red, FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Center, 12, False, 0)

            TXTCRLF()
        End If

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        ' A ratio of exactly 100 matches none of the first three branches and falls through to the
        ' final "not ensured" text.
        If Δλ0 < 100 And Δσ0 < 100 Then

            ' With Δλ0 ≈ 70.2 and Δσ0 ≈ 80.1, this branch is taken and prints 80.1 %.
            T_TEXTCOLOR("Все проверки удовлетворены.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)

            TXTCRLF()

            T_TEXTCOLOR("Устойчивость сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)

            TXTCRLF()

            ' When both checks pass, the reported utilisation is the larger of the two.
            T_TEXTCOLOR("Процент использования сечения: " & CStr(Math.Round(My_Max(Δλ0, Δσ0), 1)) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()

        ElseIf Δλ0 > 100 And Δσ0 < 100 Then

            ' Reaching this text needs Δλ0 strictly above 100 with Δσ0 below 100, the same case as
            ' form warning 4.
            T_TEXTCOLOR("Проверка по гибкости не удовлетворена, однако устойчивость сечения обеспечена, исходя из п. 8.4.1 [1].", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)

            TXTCRLF()

            T_TEXTCOLOR("Устойчивость сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)

            TXTCRLF()

            ' When only the stress check passes, only that ratio is reported as the utilisation.
            T_TEXTCOLOR("Процент использования сечения: " & CStr(Math.Round(Δσ0, 1)) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()

        ElseIf Δλ0 < 100 And Δσ0 > 100 Then

            ' This mirrors form warning 3: stress above 100 and slenderness below.
            T_TEXTCOLOR("Проверка по напряжениям не удовлетворена по из п. 8.4.1 [1], однако проверка " & _
                  "по гибкости выполнена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)

            TXTCRLF()

            T_TEXTCOLOR("Устойчивость сечения обеспечена.", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)

            TXTCRLF()

            ' When only the slenderness check passes, only λb/λub is reported as the utilisation.
            T_TEXTCOLOR("Процент использования сечения: " & CStr(Math.Round(Δλ0, 1)) & " %", Color.DarkGreen, FontStyle.Bold, HorizontalAlignment.Center, 11, False, 0)

            TXTCRLF()

        Else

            T_TEXTCOLOR("Устойчивость сечения НЕ обеспечена.", Color.Red, FontStyle.Bold, HorizontalAlignment.Center, 14, False, 0)

            TXTCRLF()

        End If

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("ПРИЛОЖЕНИЕ: ", FontStyle.Italic, HorizontalAlignment.Center, 13, False, 0, 0)

        TXTCRLF()

        ' The appendix is printed on every run, whatever the verdict; its own wording limits the
        ' bracing forces to the passing case.
        T_TEXT("Определим усилие, которое должно восприниматься поперечными связями, располагающимися " & _
        "в отдельных точках и раскрепляющими сжатый пояс от поперечных смещений (только при удовлетворении " & _
        "условия общей устойчивости балки).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Радиус инерции сечения сжатого пояса балки в горизонтальной плоскости вычисляется " & _
        "по формуле (8):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png192, HorizontalAlignment.Center)

        TXTCRLF()

        T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("i", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("y", 10, FontStyle.Italic, -4)
        ' i_y is recomputed from the expression that R_006 uses inside λ. Tf cancels, so it equals
        ' Bf/√12; for example, Bf = 20 gives 5.774 cm.
        T_TEXT(" = " & CStr(OKRUGLENIE(Math.Sqrt(Tf * (Bf ^ 3) / 12 / Bf / Tf))) & " см", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("Условная гибкость сжатого пояса в горизонтальной плоскости между точками закрепления " & _
        "вычисляется по формуле (9):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png193, HorizontalAlignment.Center)

        TXTCRLF()

        T_TEXT("Подставляя значения, получим: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        ' Example: λ = 300/5.774·√(245/206000) = 51.96·0.03449 ≈ 1.792.
        T_TEXT("λ = " & CStr(OKRUGLENIE(λ)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("Вспомогательный коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("δ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_TEXT(" вычисляется по формуле (10):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png194, HorizontalAlignment.Center)

        TXTCRLF()

        T_TEXT("Будем иметь: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        ' Example: δ = 9.87·(0.96 + 0.09·1.792) + 1.792² = 11.07 + 3.21 ≈ 14.28.
        T_TEXT("δ = " & CStr(OKRUGLENIE(δ)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        ' These thresholds mirror R_006: below 0.6 φ is 1, from 0.6 to 4.4 the formula stands, and
        ' above 4.4 the 7.6/λ² cap may apply. λ exactly 4.4 takes the middle branch here and is
        ' not capped in R_006 either. In R_006 IIf evaluates the formula even when λ < 0.6, but
        ' that result is discarded.
        If λ < 0.6 Then

            T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ = " & CStr(OKRUGLENIE(λ)) & " < 0,6", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("φ = 1", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()

        ElseIf λ >= 0.6 And λ <= 4.4 Then

            T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("0,6 ≤ λ = " & CStr(OKRUGLENIE(λ)) & " ≤ 4,4", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" вычисляется по формуле (11):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png195, HorizontalAlignment.Center)

            TXTCRLF()

            ' For λ = 1.792: 0.5·(14.28 − √(203.9 − 126.8))/3.211 ≈ 0.856. That is under 1, so the
            ' accepted φ is the same value.
            T_TEXT("Будем иметь: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            ' The raw formula is evaluated again here because φ already holds the clamped value.
            ' The report shows the unclamped figure first and the accepted one after it.
            T_TEXT("φ = " & CStr(OKRUGLENIE(0.5 * (δ - Math.Sqrt(δ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()
        Else

            T_TEXT("Поскольку ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("λ = " & CStr(OKRUGLENIE(λ)) & " > 4,4", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(", то коэффициент ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" вычисляется по формуле (11):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

            TXTCRLF()

            TXTImagePaste(My.Resources.Resource1.png195, HorizontalAlignment.Center)

            TXTCRLF()

            T_TEXT("Будем иметь: ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("φ = " & CStr(OKRUGLENIE(0.5 * (δ - Math.Sqrt(δ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()

            T_TEXT("Значение коэффициента ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("φ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_TEXT(" не должно превышать величины ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
            T_TEXT("7,6/λ", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
            T_UP("2", 10, FontStyle.Italic, 6)
            ' The cap is printed for every λ above 4.4; for example, λ = 5 gives 7.6/25 = 0.304.
            T_TEXT(" = " & CStr(OKRUGLENIE(7.6 / (λ ^ 2))), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

            TXTCRLF()

            ' φ is already capped in R_006, so the test uses the raw value that the first branch
            ' prints before the cap.
            If 0.5 * (δ - Math.Sqrt(δ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2 > 7.6 / (λ ^ 2) Then

                T_TEXT("φ = " & CStr(OKRUGLENIE(0.5 * (δ - Math.Sqrt(δ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2)) & " > " _
                & CStr(OKRUGLENIE(7.6 / (λ ^ 2))), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", поэтому принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                ' φ here is the module value, already limited by the 7.6/λ² cap and by 1 in R_006.
                T_TEXT("φ = " & CStr(OKRUGLENIE(φ)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

                TXTCRLF()

            Else

                T_TEXT("φ = " & CStr(OKRUGLENIE(0.5 * (δ - Math.Sqrt(δ ^ 2 - 39.48 * λ ^ 2)) / λ ^ 2)) & " ≤ " _
                       & CStr(OKRUGLENIE(7.6 / (λ ^ 2))), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
                T_TEXT(", поэтому принимаем ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
                T_TEXT("φ = " & CStr(OKRUGLENIE(φ)), FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

                TXTCRLF()
            End If
        End If

        T_TEXT("Определим условное продольное усилие в сжатом поясе по формуле (12):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png196, HorizontalAlignment.Center)

        TXTCRLF()

        T_TEXT("Получим ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        ' N is printed as R_006 left it, about 104.3 t for Bf = 20, Tf = 1.5, H = 50 and Tw = 1.
        T_TEXT("N = " & CStr(OKRUGLENIE(N)) & " т", FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("Условная поперечная сила, воспринимаемая элементом, закрепляющим сжатый пояс от " & _
        "поперечных смещений находится из выражения (13):", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png197, HorizontalAlignment.Center)

        TXTCRLF()

        T_TEXT("Будем иметь ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("Q", FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("fic", 10, FontStyle.Bold Or FontStyle.Italic, -4)
        ' With the figures above Qfic ≈ 1.30 t. Its sign follows 2330 − E/Ry, which is positive
        ' for E/Ry = 840.8.
        T_TEXT(" = " & CStr(OKRUGLENIE(Qfic)) & " т", FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        TXTCRLF()

        T_TEXT("Усилие, которое должно восприниматься поперечными связями, располагающимися по длине сжатого " & _
        "пояса и раскрепляющими его от поперечных смещений (только при удовлетворении условия общей устойчивости " & _
        "балки), можно определить по формуле (14).", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)

        TXTCRLF()

        TXTImagePaste(My.Resources.Resource1.png198, HorizontalAlignment.Center)

        TXTCRLF()

        T_TEXT("Будем иметь ", FontStyle.Regular, HorizontalAlignment.Left, 11, False, 0, 0)
        T_TEXT("Q", FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)
        T_SUB("ficL", 10, FontStyle.Bold Or FontStyle.Italic, -4)
        ' With Lef = 3 m, Qfic_L ≈ 3.33/3 ≈ 1.11 t/m.
        T_TEXT(" = " & CStr(OKRUGLENIE(Qfic_L)) & " т/м", FontStyle.Bold Or FontStyle.Italic, HorizontalAlignment.Left, 12, False, 0, 0)

        TXTCRLF()

        T_TEXT("________________________________________________________", FontStyle.Regular, HorizontalAlignment.Center, 11, False, 0, 0)

        ' After this last break the footer resource is spliced in. The text is cut at its final
        ' closing brace, the resource is appended and the brace is restored, so the footer lands
        ' after everything written above.
        TXTCRLF()

        'REFERENCES

        fOtch.RtfRep.Rtf = fOtch.RtfRep.Rtf.Substring(0, fOtch.RtfRep.Rtf.LastIndexOf("}")) & My.Resources.Resource1.txt_006_02 & "}"

        ' Places the caret at the beginning of the finished report.
        fOtch.RtfRep.SelectionStart = 0
        fOtch.RtfRep.ReadOnly = True

    End Sub

#End Region

End Module
