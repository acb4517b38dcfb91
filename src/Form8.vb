' Collects the input for a stability check of a first-class beam web with stiffening ribs,
' validates it, and then either runs R_008 or fills and shows the report for calculation 008. The
' scheme number picks the picture and decides which rib fields are active. The friction, crane and
' local-force checkboxes switch further fields on and off. The Enabled state of those fields then
' decides which geometry checks in the two action buttons apply. Two timers flash freshly filled
' fields and share the ibln and iTick counters, and the navigation buttons hide this form and open
' another calculation inside MDIParent1.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the selected rail's row of tmpArrayRELS into the six rail fields. The row is found by
    ''' the combo index, so the rows must stay in the same order as the combo items, and each row
    ''' must hold at least six values.
    ''' </summary>
    Private Sub CMB_Marka_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CMB_Marka.SelectedIndexChanged
        ' Columns are not taken in field order: column 0 goes to NDN_Ixp, column 4 to NDN_Itp,
        ' columns 1 to 3 to NDN_br, NDN_hr and NDN_ycr, and column 5 to NDN_Ap.
        NDN_Ixp.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(0)
        NDN_Itp.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(4)
        NDN_br.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(1)
        NDN_hr.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(2)
        NDN_ycr.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(3)
        NDN_Ap.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(5)
        ' Starts the flashing of these six fields, which Timer2_Tick runs and ends.
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Every focus handler in this form follows one pattern: LightGreen while the field has focus,
    ''' Cornsilk once it leaves.
    ''' </summary>
    Private Sub N_h1_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_h1.GotFocus
        N_h1.BackColor = Color.LightGreen
    End Sub

    Private Sub N_h1_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_h1.LostFocus
        N_h1.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Explains what h₁ means; the line feed splits the text over two lines in the message box.
    ''' </summary>
    Private Sub PictureBox30_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox30.Click
        Dim tempVar As New System.Xml.Linq.XElement("Code")
        tempVar.Add("h₁ - расстояние от начала закругления стенки до" & ControlChars.Lf & "центра тяжести продольного ребра")
        MsgBox(tempVar, MsgBoxStyle.Information, "Информация")
    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order and reports only the first one that fails; R_008 runs only
    ''' when none fails. Each check is guarded by the Enabled state of its field, so the scheme and
    ''' checkbox choices decide which checks apply. Button2_Click repeats the same chain, so a
    ''' change here must be mirrored there.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' h₁ must be less than h − C − Tf − R. Example: h = 1000, C = 500, Tf = 20 and R = 10 give
        ' 470, so h₁ = 470 is rejected and 469 passes. This check is skipped in scheme 1, where
        ' N_h1 is disabled.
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

    ''' <summary>
    ''' Uses the same validation chain as Button5_Click. On success it fills the report for
    ''' calculation 008 and shows it modally, so this form waits until the report is closed.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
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
            ' The report is filled before it is shown, so it reflects the current inputs.
            Zapolnenie_Otcheta_008()
            frmReport.Text = "008. Проверка устойчивости стенки балки 1-го класса"
            frmReport.ShowDialog()
        End If
    End Sub

    Private Sub PictureBox2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.BackColor = Color.LightGreen
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub

    Private Sub CMB_Rejim_GotFocus(sender As System.Object, e As System.EventArgs) Handles CMB_Rejim.GotFocus
        CMB_Rejim.BackColor = Color.LightGreen
    End Sub

    Private Sub CMB_Rejim_LostFocus(sender As System.Object, e As System.EventArgs) Handles CMB_Rejim.LostFocus
        CMB_Rejim.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Moving the mouse away resets the colour even while the combo still has focus.
    ''' </summary>
    Private Sub CMB_Rejim_MouseLeave(sender As System.Object, e As System.EventArgs) Handles CMB_Rejim.MouseLeave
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

    Private Sub N_S_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_S.GotFocus
        N_S.BackColor = Color.LightGreen
    End Sub

    Private Sub N_S_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_S.LostFocus
        N_S.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Opens the help form with a table image and its caption.
    ''' </summary>
    Private Sub PictureBox18_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox18.Click
        Show_Help_Form(My.Resources.Resource1._002_Ry, "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления при растяжении, сжатии и изгибе листового, широкополосного универсального, сортового проката и труб")
    End Sub

    Private Sub PictureBox27_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox27.Click
        Dim help_xml As New System.Xml.Linq.XElement("Code")
        ' The line feed splits the hint on the dynamic factor over two lines.
        help_xml.Add("Коэффициент динамичности γd рекомендуется" & ControlChars.Lf & "принимать равным 1,2 (согласно п. 9.10 СП20.13330.2016)")
        MsgBox(help_xml, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Dim help_xml As New System.Xml.Linq.XElement("Code")
        help_xml.Add("Коэффициент надежности по нагрузке γf рекомендуется" & ControlChars.Lf & "принимать равным 1,2 (согласно п. 9.8 СП20.13330.2016)")
        MsgBox(help_xml, MsgBoxStyle.Information, "Информация")
    End Sub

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

    Private Sub PictureBox30_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox30.MouseEnter
        PictureBox30.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox30_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox30.MouseLeave
        PictureBox30.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox32_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox32.Click
        Dim tempVar As New System.Xml.Linq.XElement("Code")
        ' The hint is one long line, with no line feed, explaining how the average M and Q over a
        ' panel are chosen.
        tempVar.Add("М и Q - средние значения изгибающего момента и поперечной силы соответственно в пределах отсека; если длина отсека а (расстояние между осями поперечных ребер жесткости) больше его расчетной высоты (h-2tf-2R), то значения М и Q следует вычислять как средние для более напряжённого участка с длиной, равной (h-2tf-2R); если в пределах отсека момент или поперечная сила меняют знак, то их средние значения следует вычислять на участке отсека с одним знаком")
        MsgBox(tempVar, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox32_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox32.MouseEnter
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox32_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox32.MouseLeave
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub Button5_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button5.MouseEnter
        Button5.Image = My.Resources.Resource1.forward22
    End Sub

    Private Sub Button5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button5.MouseLeave
        Button5.Image = My.Resources.Resource1.forward11
    End Sub

    Private Sub Button2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Button2.MouseEnter
        Button2.Image = My.Resources.Resource1.forward2
    End Sub

    Private Sub Button2_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Button2.MouseLeave
        Button2.Image = My.Resources.Resource1.forward
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Asks for confirmation, then hides rather than closes this form, so its inputs stay for a
        ' later return.
        If MsgBox("Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Переход к расчету") = MsgBoxResult.Yes Then
            Me.Hide()
            ' Sets the shared NomerRascheta to 6 and shows Form6 as a child of MDIParent1.
            NomerRascheta = 6
            Form6.MdiParent = MDIParent1
            Form6.Show()
            ' Also hides two group boxes on the shared section form frmSechenie; Button4 leaves
            ' them as they are.
            frmSechenie.GroupBox4.Visible = False
            frmSechenie.GroupBox5.Visible = False
        End If
    End Sub

    Private Sub PictureBox33_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox33.Click
        Show_Help_Form(My.Resources.Resource1._002_Gc, "СП16.13330.2017 - Таблица 1 - Коэффициенты условий работы элементов конструкций и соединений")
    End Sub

    Private Sub N_γc_GotFocus(sender As System.Object, e As System.EventArgs) Handles N_γc.GotFocus
        N_γc.BackColor = Color.LightGreen
    End Sub

    Private Sub N_γc_LostFocus(sender As System.Object, e As System.EventArgs) Handles N_γc.LostFocus
        N_γc.BackColor = Color.Cornsilk
    End Sub

    Private Sub PictureBox38_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox38.MouseEnter
        PictureBox38.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox38_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox38.MouseLeave
        PictureBox38.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox38_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox38.Click
        Dim help_xml As New System.Xml.Linq.XElement("Code")
        help_xml.Add("Для балок, являющихся крановыми, для получения адекватного расчета следует указывать локальное усилие. При этом в качестве локального усилия в большинстве случаев выступает нагрузка от колеса крана")
        MsgBox(help_xml, MsgBoxStyle.Information, "Информация")
    End Sub

    ''' <summary>
    ''' Does the same switch as Button3, but to calculation 10 and Form10, and leaves frmSechenie
    ''' untouched.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If MsgBox("Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Переход к расчету") = MsgBoxResult.Yes Then
            Me.Hide()
            NomerRascheta = 10
            Form10.MdiParent = MDIParent1
            Form10.Show()
        End If
    End Sub

    ''' <summary>
    ''' Each activation moves the form back to the top-left corner of its parent.
    ''' </summary>
    Private Sub Form8_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Me.Left = 0
        Me.Top = 0
    End Sub

    Private Sub Form8_LocationChanged(sender As System.Object, e As System.EventArgs) Handles Me.LocationChanged
        ' Snaps the form to an edge when it is moved within 20 pixels of it. Setting Left or Top
        ' raises this event again, but the value is then already 0, so nothing changes and the
        ' handler does not loop.
        If Me.Left < 20 Then Me.Left = 0
        If Me.Top < 20 Then Me.Top = 0
    End Sub

    Private Sub Form8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The picture and the rib fields are brought in line with the scheme number shown.
        Primenit_Schemu()
    End Sub

    ''' <summary>
    ''' Scheme 1: transverse ribs only; scheme 2: a longitudinal rib at h₁ as well; scheme 3: also
    ''' short transverse ribs at the step a₁ between the compressed flange and the longitudinal rib.
    ''' </summary>
    Private Sub Primenit_Schemu()
        ' Any value other than 1 or 2 shows the picture for scheme 3.
        Select Case NumericUpDown1.Value
            Case 1 : PictureBox22.Image = My.Resources.Resource1.ris_08_01
            Case 2 : PictureBox22.Image = My.Resources.Resource1.ris_08_02
            Case Else : PictureBox22.Image = My.Resources.Resource1.ris_08_03
        End Select
        ' Disabling a field also turns off its checks in Button5_Click and Button2_Click. For
        ' example, scheme 1 disables both h₁ and a₁ and so skips three checks.
        N_h1.Enabled = NumericUpDown1.Value >= 2
        N_a1.Enabled = NumericUpDown1.Value = 3
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Primenit_Schemu()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The list of schemes opens over the form; a click on a scheme closes it.
        ListView1.Visible = Not ListView1.Visible
        ' BringToFront keeps the list above the other controls it overlaps.
        ListView1.BringToFront()
    End Sub

    Private Sub ListView1_Click(sender As System.Object, e As System.EventArgs) Handles ListView1.Click
        ' Item index 0 maps to scheme 1. Setting Value raises ValueChanged and so calls
        ' Primenit_Schemu. The item count must stay within the NumericUpDown range, since an
        ' out-of-range Value throws. With no selection, only the list closes.
        If ListView1.SelectedItems.Count > 0 Then NumericUpDown1.Value = ListView1.SelectedItems(0).Index + 1
        ListView1.Visible = False
    End Sub

    Private Sub CHK_F_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CHK_F.CheckedChanged
        ' The local-force inputs in GroupBox5 are usable only while CHK_F is checked.
        GroupBox5.Enabled = CHK_F.Checked
    End Sub

    Private Sub CHK_Frikcion_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CHK_Frikcion.CheckedChanged
        ' Friction flange joints have no flange welds; the angle leg N_S bounds the web instead.
        N_S.Enabled = CHK_Frikcion.Checked
        ' Disabling the weld combo also drops the weld-type check. Enabling N_S turns on the three
        ' checks that involve S.
        CMB_Schvy_poyasa.Enabled = Not CHK_Frikcion.Checked
    End Sub

    Private Sub CHK_Kranovaya_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CHK_Kranovaya.CheckedChanged
        ' A crane beam always carries the wheel load, so the local force is switched on and held.
        GroupBox4.Enabled = CHK_Kranovaya.Checked
        ' Setting Checked raises CHK_F_CheckedChanged, which enables GroupBox5; this is done
        ' before CHK_F is disabled. Unchecking the crane box leaves CHK_F checked but lets the
        ' user change it again. Enabling GroupBox4 brings in the crane-mode check.
        If CHK_Kranovaya.Checked Then CHK_F.Checked = True
        CHK_F.Enabled = Not CHK_Kranovaya.Checked
    End Sub

    Private Sub CMB_Marka_GotFocus(sender As System.Object, e As System.EventArgs) Handles CMB_Marka.GotFocus
        CMB_Marka.BackColor = Color.LightGreen
    End Sub

    Private Sub CMB_Marka_LostFocus(sender As System.Object, e As System.EventArgs) Handles CMB_Marka.LostFocus
        CMB_Marka.BackColor = Color.Cornsilk
    End Sub

    Private Sub CMB_Marka_MouseLeave(sender As System.Object, e As System.EventArgs) Handles CMB_Marka.MouseLeave
        CMB_Marka.BackColor = Color.Cornsilk
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        ' Opens the section form modally; this form waits until it is closed.
        frmSechenie.ShowDialog()
    End Sub

    Private Sub PictureBox23_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox23.MouseEnter
        PictureBox23.Image = My.Resources.Resource1._01_2
    End Sub

    Private Sub PictureBox23_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox23.MouseLeave
        PictureBox23.Image = My.Resources.Resource1._01_1
    End Sub

    Private Sub PictureBox23_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox23.Click
        ' Each of the four controls flips on its own, and PictureBox24_Click hides all four
        ' together.
        PictureBox24.Visible = Not PictureBox24.Visible
        Label53.Visible = Not Label53.Visible
        Button3.Visible = Not Button3.Visible
        Button4.Visible = Not Button4.Visible
    End Sub

    Private Sub PictureBox24_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox24.Click
        Label53.Visible = False
        PictureBox24.Visible = False
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Flashes the section fields that frmSechenie has just filled, as Form5 does.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' ibln and iTick are shared with Timer2_Tick, so if both timers ran at once they would
        ' step one counter and alternate one flag.
        ibln = Not ibln
        iTick += 1

        ' The flag flips on each tick, so every field alternates between green and yellow.
        N_Ix.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_h.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Tf.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Tw.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Bf1.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Bf2.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_C.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_R.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)

        ' Stops when iTick reaches 10 and resets it to 1, so a later run that starts from 1 lasts
        ' nine ticks. The fields end in their normal Cornsilk.
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            N_Ix.BackColor = Color.Cornsilk
            N_h.BackColor = Color.Cornsilk
            N_Tf.BackColor = Color.Cornsilk
            N_Tw.BackColor = Color.Cornsilk
            N_Bf1.BackColor = Color.Cornsilk
            N_Bf2.BackColor = Color.Cornsilk
            N_C.BackColor = Color.Cornsilk
            N_R.BackColor = Color.Cornsilk
        End If
    End Sub

    ''' <summary>
    ''' Flashes the rail fields that CMB_Marka has just filled, as Form5 does.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Runs the same flashing as Timer1_Tick for the six rail fields filled by
        ' CMB_Marka_SelectedIndexChanged, using the same shared counters.
        ibln = Not ibln
        iTick += 1

        NDN_Ixp.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Itp.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_br.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_hr.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_ycr.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Ap.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)

        ' Stops on the same count of 10, resets iTick to 1 for the next run, and restores Cornsilk
        ' on all six fields.
        If iTick = 10 Then
            Timer2.Enabled = False
            iTick = 1
            NDN_Ixp.BackColor = Color.Cornsilk
            NDN_Itp.BackColor = Color.Cornsilk
            NDN_br.BackColor = Color.Cornsilk
            NDN_hr.BackColor = Color.Cornsilk
            NDN_ycr.BackColor = Color.Cornsilk
            NDN_Ap.BackColor = Color.Cornsilk
        End If
    End Sub

End Class
