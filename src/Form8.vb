Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub CMB_Marka_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CMB_Marka.SelectedIndexChanged
        ' The row of tmpArrayRELS is chosen by the combo's SelectedIndex, so the rows must stay in
        ' the same order as the combo items. The columns are not in the order the controls are
        ' filled: 0 Ixp, 1 br, 2 hr, 3 ycr, 4 Itp, 5 Ap. Each value must lie within the target
        ' control's Minimum..Maximum, or setting Value throws ArgumentOutOfRangeException.
        NDN_Ixp.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(0)
        NDN_Itp.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(4)
        NDN_br.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(1)
        NDN_hr.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(2)
        NDN_ycr.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(3)
        NDN_Ap.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(5)
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Inputs use the same focus colouring throughout the form: LightGreen while focused and
    ''' Cornsilk otherwise.
    ''' </summary>
    Private Sub N_h1_GotFocus(sender As System.Object, e As System.EventArgs)
        N_h1.BackColor = Color.LightGreen
    End Sub

    Private Sub N_h1_LostFocus(sender As System.Object, e As System.EventArgs)
        N_h1.BackColor = Color.Cornsilk
    End Sub

    Private Sub PictureBox30_Click(sender As System.Object, e As System.EventArgs)
        Dim tempVar As New System.Xml.Linq.XElement("Code")
        tempVar.Add("h₁ - расстояние от начала закругления стенки до" & ControlChars.Lf & "центра тяжести продольного ребра")
        MsgBox(tempVar, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs)
        ' The checks run in this order and only the first failing one is reported. R_008 runs only
        ' when every check passes. A check whose input is disabled is skipped, so a disabled field
        ' never blocks the calculation. VB's And evaluates both operands, even when the first is
        ' False.
        If N_h1.Value >= N_h.Value - N_C.Value - N_Tf.Value - N_R.Value And N_h1.Enabled = True Then
            MsgBox("Продольное ребро должно располагаться в сжатой (верхней) зоне сечения! Уменьшите расстояние h₁ или увеличьте высоту сечения.", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_h1.Value >= N_h.Value - N_C.Value - N_Tf.Value - N_S.Value And N_h1.Enabled = True And N_S.Enabled = True Then
            MsgBox("Продольное ребро должно располагаться в сжатой (верхней) зоне сечения и не пересекаться с полкой уголка фрикционного соединения! Уменьшите ширину полки указанного уголка, увеличьте расстояние h₁ или высоту сечения для размещения по высоте всех элементов.", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_a1.Value >= N_a.Value And N_a1.Enabled = True Then
            MsgBox("Шаг малых поперечных ребер не должен превышать шаг больших!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_S.Value >= N_h.Value - N_C.Value - N_Tf.Value And N_S.Enabled = True Then 'Проверка на непересечение полок стенок и балки
            MsgBox("Уменьшите ширину полки поясного уголка во фрикционном соединении, либо увеличьте высоту сечения!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_C.Value <= N_Tf.Value + N_S.Value And N_S.Enabled = True Then 'Проверка на непересечение полок стенок и балки
            MsgBox("Уменьшите ширину полки поясного уголка во фрикционном соединении или увеличьте высоту сечения!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf CMB_Rejim.Text = Nothing And GroupBox4.Enabled = True Then
            MsgBox("Выберите режим работы крана!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf CMB_Schvy_poyasa.Text = Nothing And CMB_Schvy_poyasa.Enabled = True Then
            MsgBox("Выберите тип швов, соединяющих пояс балки с ее стенкой!", MsgBoxStyle.Critical, "Ошибка!")
        Else
            R_008()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        ' These are the same checks in the same order as in Button5_Click. Keep both chains
        ' identical so the report and the on-screen calculation accept exactly the same inputs.
        If N_h1.Value >= N_h.Value - N_C.Value - N_Tf.Value - N_R.Value And N_h1.Enabled = True Then
            MsgBox("Продольное ребро должно располагаться в сжатой (верхней) зоне сечения! Уменьшите расстояние h₁ или увеличьте высоту сечения.", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_h1.Value >= N_h.Value - N_C.Value - N_Tf.Value - N_S.Value And N_h1.Enabled = True And N_S.Enabled = True Then
            MsgBox("Продольное ребро должно располагаться в сжатой (верхней) зоне сечения и не пересекаться с полкой уголка фрикционного соединения! Уменьшите ширину полки указанного уголка, увеличьте расстояние h₁ или высоту сечения для размещения по высоте всех элементов.", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_a1.Value >= N_a.Value And N_a1.Enabled = True Then
            MsgBox("Шаг малых поперечных ребер не должен превышать шаг больших!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_S.Value >= N_h.Value - N_C.Value - N_Tf.Value And N_S.Enabled = True Then 'Проверка на непересечение полок стенок и балки
            MsgBox("Уменьшите ширину полки поясного уголка во фрикционном соединении, либо увеличьте высоту сечения!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf N_C.Value <= N_Tf.Value + N_S.Value And N_S.Enabled = True Then 'Проверка на непересечение полок стенок и балки
            MsgBox("Уменьшите ширину полки поясного уголка во фрикционном соединении или увеличьте высоту сечения!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf CMB_Rejim.Text = Nothing And GroupBox4.Enabled = True Then
            MsgBox("Выберите режим работы крана!", MsgBoxStyle.Critical, "Ошибка!")
        ElseIf CMB_Schvy_poyasa.Text = Nothing And CMB_Schvy_poyasa.Enabled = True Then
            MsgBox("Выберите тип швов, соединяющих пояс балки с ее стенкой!", MsgBoxStyle.Critical, "Ошибка!")
        Else
            ' The report is filled and its title set before the dialog opens, so it shows the
            ' current inputs. ShowDialog blocks until the report window is closed.
            Zapolnenie_Otcheta_008()
            frmReport.Text = "008. Проверка устойчивости стенки балки 1-го класса"
            frmReport.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' PictureBox2 marks hover with a background colour instead of an icon swap. Leaving the
    ''' control restores White.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.BackColor = Color.LightGreen
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub

    Private Sub CMB_Rejim_GotFocus(sender As System.Object, e As System.EventArgs)
        CMB_Rejim.BackColor = Color.LightGreen
    End Sub

    Private Sub CMB_Rejim_LostFocus(sender As System.Object, e As System.EventArgs)
        CMB_Rejim.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' MouseLeave resets the colour even if the combo still has focus, so the focus highlight can
    ''' disappear while the combo is still focused.
    ''' </summary>
    Private Sub CMB_Rejim_MouseLeave(sender As System.Object, e As System.EventArgs)
        CMB_Rejim.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_F_GotFocus(sender As System.Object, e As System.EventArgs) Handles NDN_F.GotFocus
        NDN_F.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_F_LostFocus(sender As System.Object, e As System.EventArgs) Handles NDN_F.LostFocus
        NDN_F.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_b_GotFocus(sender As System.Object, e As System.EventArgs) Handles NDN_b.GotFocus
        NDN_b.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_b_LostFocus(sender As System.Object, e As System.EventArgs) Handles NDN_b.LostFocus
        NDN_b.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_Mx_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_Mx.GotFocus
        N_Mx.BackColor = Color.LightGreen
    End Sub

    Private Sub N_Mx_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_Mx.LostFocus
        N_Mx.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_Qx_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_Qx.GotFocus
        N_Qx.BackColor = Color.LightGreen
    End Sub

    Private Sub N_Qx_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_Qx.LostFocus
        N_Qx.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_Ry_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_Ry.GotFocus
        N_Ry.BackColor = Color.LightGreen
    End Sub

    Private Sub N_Ry_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_Ry.LostFocus
        N_Ry.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_E_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_E.GotFocus
        N_E.BackColor = Color.LightGreen
    End Sub

    Private Sub N_E_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_E.LostFocus
        N_E.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_γd_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_γd.GotFocus
        N_γd.BackColor = Color.LightGreen
    End Sub

    Private Sub N_γd_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_γd.LostFocus
        N_γd.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_Yf_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_γf.GotFocus
        N_γf.BackColor = Color.LightGreen
    End Sub

    Private Sub N_Yf_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_γf.LostFocus
        N_γf.BackColor = Color.Cornsilk
    End Sub

    Private Sub CMB_Schvy_poyasa_GotFocus(sender As System.Object, e As System.EventArgs) Handles CMB_Schvy_poyasa.GotFocus
        CMB_Schvy_poyasa.BackColor = Color.LightGreen
    End Sub

    Private Sub CMB_Schvy_poyasa_LostFocus(sender As System.Object, e As System.EventArgs) Handles CMB_Schvy_poyasa.LostFocus
        CMB_Schvy_poyasa.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' MouseLeave resets the colour even if the combo still has focus, so the green focus highlight
    ''' is lost while the combo is still focused.
    ''' </summary>
    Private Sub CMB_Schvy_poyasa_MouseLeave(sender As System.Object, e As System.EventArgs) Handles CMB_Schvy_poyasa.MouseLeave
        CMB_Schvy_poyasa.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_a_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_a.GotFocus
        N_a.BackColor = Color.LightGreen
    End Sub

    Private Sub N_a_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_a.LostFocus
        N_a.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_a1_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_a1.GotFocus
        N_a1.BackColor = Color.LightGreen
    End Sub

    Private Sub N_a1_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_a1.LostFocus
        N_a1.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_S_GotFocus(sender As System.Object, e As System.EventArgs)
        N_S.BackColor = Color.LightGreen
    End Sub

    Private Sub N_S_LostFocus(sender As System.Object, e As System.EventArgs)
        N_S.BackColor = Color.Cornsilk
    End Sub

    Private Sub PictureBox18_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox18.Click
        Show_Help_Form(My.Resources.Resource1._002_Ry, "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления при растяжении, сжатии и изгибе листового, широкополосного универсального, сортового проката и труб")
    End Sub

    Private Sub PictureBox27_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox27.Click
        Dim help_xml As New System.Xml.Linq.XElement("Code")
        help_xml.Add("Коэффициент динамичности γd рекомендуется" & ControlChars.Lf & "принимать равным 1,2 (согласно п. 9.10 СП20.13330.2016)")
        MsgBox(help_xml, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Dim help_xml As New System.Xml.Linq.XElement("Code")
        help_xml.Add("Коэффициент надежности по нагрузке γf рекомендуется" & ControlChars.Lf & "принимать равным 1,2 (согласно п. 9.8 СП20.13330.2016)")
        MsgBox(help_xml, MsgBoxStyle.Information, "Информация")
    End Sub

    ''' <summary>
    ''' The question icons switch to sign_question_icon2 on hover and back to sign_question_icon on
    ''' leave. Every help icon on the form follows this pair.
    ''' </summary>
    Private Sub PictureBox18_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox18.MouseEnter
        PictureBox18.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox18_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox18.MouseLeave
        PictureBox18.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox27_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox27.MouseEnter
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox27_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox27.MouseLeave
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox5_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox30_MouseEnter(sender As System.Object, e As System.EventArgs)
        PictureBox30.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox30_MouseLeave(sender As System.Object, e As System.EventArgs)
        PictureBox30.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox32_Click(sender As System.Object, e As System.EventArgs)
        Dim tempVar As New System.Xml.Linq.XElement("Code")
        tempVar.Add("М и Q - средние значения изгибающего момента и поперечной силы соответственно в пределах отсека; если длина отсека а (расстояние между осями поперечных ребер жесткости) больше его расчетной высоты (h-2tf-2R), то значения М и Q следует вычислять как средние для более напряжённого участка с длиной, равной (h-2tf-2R); если в пределах отсека момент или поперечная сила меняют знак, то их средние значения следует вычислять на участке отсека с одним знаком")
        MsgBox(tempVar, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox32_MouseEnter(sender As System.Object, e As System.EventArgs)
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox32_MouseLeave(sender As System.Object, e As System.EventArgs)
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    ''' <summary>
    ''' Button5 switches between forward22 and forward11, while Button2 uses forward2 and forward.
    ''' Each button keeps its own image pair.
    ''' </summary>
    Private Sub Button5_MouseEnter(sender As System.Object, e As System.EventArgs)
        Button5.Image = My.Resources.Resource1.forward22
    End Sub

    Private Sub Button5_MouseLeave(sender As System.Object, e As System.EventArgs)
        Button5.Image = My.Resources.Resource1.forward11
    End Sub

    Private Sub Button2_MouseEnter(sender As System.Object, e As System.EventArgs)
        Button2.Image = My.Resources.Resource1.forward2
    End Sub

    Private Sub Button2_MouseLeave(sender As System.Object, e As System.EventArgs)
        Button2.Image = My.Resources.Resource1.forward
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        If MsgBox("Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Переход к расчету") = MsgBoxResult.Yes Then
            ' Hide rather than Close keeps this form and its entered values alive, so the user can
            ' come back to this calculation, as the prompt says.
            Me.Hide()
            NomerRascheta = 6
            Form6.MdiParent = MDIParent1
            Form6.Show()
            frmSechenie.GroupBox4.Visible = False
            frmSechenie.GroupBox5.Visible = False
        End If
    End Sub

    Private Sub PictureBox33_Click(sender As System.Object, e As System.EventArgs)
        Show_Help_Form(My.Resources.Resource1._002_Gc, "СП16.13330.2017 - Таблица 1 - Коэффициенты условий работы элементов конструкций и соединений")
    End Sub

    Private Sub N_γc_GotFocus(sender As System.Object, e As System.EventArgs)
        N_γc.BackColor = Color.LightGreen
    End Sub

    Private Sub N_γc_LostFocus(sender As System.Object, e As System.EventArgs)
        N_γc.BackColor = Color.Cornsilk
    End Sub

    Private Sub PictureBox38_MouseEnter(sender As System.Object, e As System.EventArgs)
        PictureBox38.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox38_MouseLeave(sender As System.Object, e As System.EventArgs)
        PictureBox38.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox38_Click(sender As System.Object, e As System.EventArgs)
        Dim help_xml As New System.Xml.Linq.XElement("Code")
        help_xml.Add("Для балок, являющихся крановыми, для получения адекватного расчета следует указывать локальное усилие. При этом в качестве локального усилия в большинстве случаев выступает нагрузка от колеса крана")
        MsgBox(help_xml, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)
        If MsgBox("Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Переход к расчету") = MsgBoxResult.Yes Then
            ' As in Button3_Click, this form is only hidden, so its inputs survive the switch to
            ' the other calculation.
            Me.Hide()
            NomerRascheta = 10
            Form10.MdiParent = MDIParent1
            Form10.Show()
        End If
    End Sub

End Class
