' Input form for a beam strength check. Checkboxes switch groups of inputs, labels and pictures on
' and off, mostly by flipping their current state, so the form relies on the designer's starting
' state matching the unchecked boxes. CheckBox2 and CheckBox3 each gate a nested checkbox
' (CheckBox4, CheckBox5), and the two δ fields depend on both boxes of their pair. PictureBox32
' follows whichever δ field is enabled. Both action buttons reject hole spacing not greater than
' hole diameter before they calculate or build the report. Every numeric field turns LightGreen on
' focus and Cornsilk on leave, and typing into a section-property field marks the section as
' arbitrary.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typing into this field, or any of the other section-property fields that have a KeyPress
    ''' handler, resets the section picture and caption below.
    ''' </summary>
    Friend WithEvents NDN_Ww As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Enabled only while both CheckBox3 and CheckBox5 are checked; NDN_δ1 plays the same role for
    ''' CheckBox2 and CheckBox4.
    ''' </summary>
    Friend WithEvents NDN_δ2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_δ1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' No handler for this timer appears in this class.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox

    '======================== Контроль видимости полей рассчитываемых характеристик ========================

    ' Контроль видимости в зависимости от выбора конструктивного оформления
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Each state is flipped rather than set from CheckBox1.Checked, so each CheckedChanged
        ' reverses the previous one. If NDN_F starts disabled with the box unchecked, checking
        ' enables it and unchecking disables it again; a mismatched designer state would stay
        ' inverted.
        NDN_F.Enabled = Not NDN_F.Enabled
        NDN_Lef.Enabled = Not NDN_Lef.Enabled
        NDN_h.Enabled = Not NDN_h.Enabled
        Label29.Enabled = Not Label29.Enabled
        Label30.Enabled = Not Label30.Enabled
        Label31.Enabled = Not Label31.Enabled
        Label32.Enabled = Not Label32.Enabled
        Label33.Enabled = Not Label33.Enabled
        Label34.Enabled = Not Label34.Enabled
        PictureBox13.Visible = Not PictureBox13.Visible
        PictureBox14.Visible = Not PictureBox14.Visible
        PictureBox15.Visible = Not PictureBox15.Visible
    End Sub
    ''' <summary>
    ''' Toggles the web-hole inputs, then recomputes the dependent pictures and the δ1 field from
    ''' checkbox states instead of flipping them.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        NDN_sw.Enabled = Not NDN_sw.Enabled
        NDN_dw.Enabled = Not NDN_dw.Enabled
        Label15.Enabled = Not Label15.Enabled
        Label41.Enabled = Not Label41.Enabled
        PictureBox7.Visible = Not PictureBox7.Visible
        PictureBox21.Visible = Not PictureBox21.Visible
        ' CheckBox4 is only usable while the web-hole inputs are active; disabling it keeps its
        ' Checked value, which the test below still reads.
        CheckBox4.Enabled = Not CheckBox4.Enabled

        ' The hole help icon is derived from both hole checkboxes, so it stays visible while
        ' either one is checked.
        If CheckBox2.Checked Or CheckBox3.Checked Then PictureBox29.Visible = True Else PictureBox29.Visible = False
        ' δ1 needs both boxes. Unchecking CheckBox2 disables δ1 even if CheckBox4 is still
        ' checked, and re-checking CheckBox2 restores it because CheckBox4 kept its value.
        If CheckBox2.Checked And CheckBox4.Checked Then
            PictureBox30.Visible = True
            NDN_δ1.Enabled = True
        Else
            PictureBox30.Visible = False
            NDN_δ1.Enabled = False
        End If
        ' PictureBox32 is shared by both δ fields, so it is recomputed from both. It hides only
        ' when neither is enabled.
        If NDN_δ1.Enabled Or NDN_δ2.Enabled Then PictureBox32.Visible = True Else PictureBox32.Visible = False
    End Sub
    ''' <summary>
    ''' Mirror of the CheckBox2 handler for the flange-hole inputs, CheckBox5 and δ2.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        NDN_sf.Enabled = Not NDN_sf.Enabled
        NDN_df.Enabled = Not NDN_df.Enabled
        Label44.Enabled = Not Label44.Enabled
        Label43.Enabled = Not Label43.Enabled
        PictureBox23.Visible = Not PictureBox23.Visible
        PictureBox22.Visible = Not PictureBox22.Visible
        CheckBox5.Enabled = Not CheckBox5.Enabled

        ' Same shared rule as in the CheckBox2 handler, so the result does not depend on which box
        ' changed last.
        If CheckBox2.Checked Or CheckBox3.Checked Then PictureBox29.Visible = True Else PictureBox29.Visible = False
        ' δ2 is enabled only when flange holes and CheckBox5 are both checked; an unchecked
        ' CheckBox3 forces it off.
        If CheckBox3.Checked And CheckBox5.Checked Then
            PictureBox31.Visible = True
            NDN_δ2.Enabled = True
        Else
            PictureBox31.Visible = False
            NDN_δ2.Enabled = False
        End If
        If NDN_δ1.Enabled Or NDN_δ2.Enabled Then PictureBox32.Visible = True Else PictureBox32.Visible = False
    End Sub

    '======================== Переход к другому расчету ========================

    ' Переход к расчету бимомента
    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        ' Only a Yes answer switches forms. Any other result leaves this form as it is.
        If MsgBox("Перейти к расчету бимомента? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Переход к расчету") = vbYes Then
            ' The form is hidden, not closed, so its entered values survive for a later return.
            Me.Hide()
            ' The assignment comes before Form1.Show, so the value is already in place when Form1
            ' is displayed.
            NomerRascheta = 1
            ' Form1 is attached to MDIParent1 as an MDI child before being shown.
            Form1.MdiParent = MDIParent1 : Form1.Show()
        End If
    End Sub

    ' Вывод сообщений при нажатии кнопок "Вопрос"
    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        ' The help text is added as content of an XElement, and that element is passed as the
        ' message-box prompt; vbLf separators break the text into lines.
        Dim msg As New XElement("Code")
        msg.Add("Sw, Dw - шаг и диаметр отверстий в стенке (стенках)," & vbLf & "Sf, Df - шаг и диаметр отверстий в полке (полках)." & vbLf & "Если отверстия расположены не по всей ширине" & vbLf & "полки или стенки (например, при единственном отверстии), то " & vbLf & "в качестве шага отверстий допускается вводить ширину полки/стенки")
        MsgBox(msg, MsgBoxStyle.Information, "Информация")
    End Sub
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        ' Opens the shared help form with a table image from resources and a caption naming that
        ' table.
        Call Show_Help_Form(My.Resources.Resource1._002_Ry, "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления при растяжении, сжатии и изгибе листового, широкополосного универсального, сортового проката и труб")
    End Sub
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        ' Same help mechanism as PictureBox27, with a different resource image and caption.
        Call Show_Help_Form(My.Resources.Resource1._002_Gc, "СП16.13330.2017 - Таблица 1 - Коэффициенты условий работы элементов конструкций и соединений")
    End Sub
    ''' <summary>
    ''' Runs the calculation after validating hole geometry.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The check uses both hole pairs even when their inputs are disabled, since a disabled
        ' NumericUpDown still has a Value; the defaults must therefore pass. Equal values are
        ' rejected too: sw = 100 and dw = 100 gives 100 <= 100, so the message appears and nothing
        ' is calculated.
        If NDN_sw.Value <= NDN_dw.Value Or NDN_sf.Value <= NDN_df.Value Then
            MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Ошибка!")
            ' Leaving here means R_002 never sees an invalid spacing.
            Exit Sub
        End If
        ' Reached only when sw > dw and sf > df.
        Call R_002()
    End Sub
    ''' <summary>
    ''' Same validation as Button5, then report generation instead of the calculation.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If NDN_sw.Value <= NDN_dw.Value Or NDN_sf.Value <= NDN_df.Value Then
            MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Ошибка!")
            Exit Sub
        End If
        ' The report is filled before the caption is set and the dialog opens, so the dialog shows
        ' current results.
        Call Zapolnenie_Otcheta_002()
        frmReport.Text = "002. Проверка прочности балки 1-го класса"
        ' ShowDialog blocks this form until the report window closes.
        frmReport.ShowDialog()
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Opens the section form modally; this form waits until it closes.
        frmSechenie.ShowDialog()
    End Sub

    ' Смена картинок у кнопок-вопросов в зависимости от события "курсор наведен на картинку"
    Private Sub PictureBox28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseEnter
        ' Hover icons are swapped in pairs: the MouseLeave handler restores the plain icon, so
        ' both handlers must exist for each button.
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseLeave
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseEnter
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseLeave
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        ' PictureBox2 signals hover by background colour instead of an image swap, because its
        ' image shows the current section.
        PictureBox2.BackColor = Color.LightGreen
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub

    Private Sub PictureBox24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox24.MouseEnter
        ' PictureBox24 gets the question-icon hover effect even though its click navigates to
        ' another calculation.
        PictureBox24.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox24.MouseLeave
        PictureBox24.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox29_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox29.MouseEnter
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox29.MouseLeave
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    ' Выделение активного поля ввода
    Private Sub NDN_Ww_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ww.GotFocus
        ' LightGreen marks the field with focus; the matching LostFocus handler restores Cornsilk.
        NDN_Ww.BackColor = Color.LightGreen
    End Sub
    ''' <summary>
    ''' Any typed character means the user is editing section properties by hand, so the picture and
    ''' caption switch to the arbitrary-section state. Changes made with the spin arrows, arrow keys
    ''' or mouse wheel do not raise KeyPress and leave the picture unchanged.
    ''' </summary>
    Private Sub NDN_Ww_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Ww.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_Wx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Wx.GotFocus
        NDN_Wx.BackColor = Color.LightGreen
    End Sub
    ''' <summary>
    ''' Same reset as NDN_Ww; all nine section-property fields (W, I, S and the thicknesses) share
    ''' it.
    ''' </summary>
    Private Sub NDN_Wx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Wx.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_Wy_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Wy.GotFocus
        NDN_Wy.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Wy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Wy.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_Ix_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ix.GotFocus
        NDN_Ix.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Ix_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Ix.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_Iy_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Iy.GotFocus
        NDN_Iy.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Iy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Iy.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_Sx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Sx.GotFocus
        NDN_Sx.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Sx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Sx.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_Sy_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Sy.GotFocus
        NDN_Sy.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Sy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Sy.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_tf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_tf.GotFocus
        NDN_tf.BackColor = Color.LightGreen
    End Sub
    ''' <summary>
    ''' Thickness fields also reset the section display, because changing a thickness no longer
    ''' matches a predefined section.
    ''' </summary>
    Private Sub NDN_tf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_tf.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub
    Private Sub NDN_tw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_tw.GotFocus
        NDN_tw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_tw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_tw.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
    End Sub

    ''' <summary>
    ''' Cornsilk is the resting colour for every input, so the GotFocus highlight is undone when
    ''' focus moves on.
    ''' </summary>
    Private Sub NDN_Ww_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ww.LostFocus
        NDN_Ww.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Wx_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Wx.LostFocus
        NDN_Wx.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Wy_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Wy.LostFocus
        NDN_Wy.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Ix_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ix.LostFocus
        NDN_Ix.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Iy_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Iy.LostFocus
        NDN_Iy.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Sx_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Sx.LostFocus
        NDN_Sx.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Sy_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Sy.LostFocus
        NDN_Sy.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_tf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_tf.LostFocus
        NDN_tf.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_tw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_tw.LostFocus
        NDN_tw.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' The load, material and hole fields from here on only get focus highlighting. Typing into
    ''' them does not reset the section picture, unlike the section-property fields above.
    ''' </summary>
    Private Sub NDN_Mx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Mx.GotFocus
        NDN_Mx.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Mx_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Mx.LostFocus
        NDN_Mx.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_My_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_My.GotFocus
        NDN_My.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_My_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_My.LostFocus
        NDN_My.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Qx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Qx.GotFocus
        NDN_Qx.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Qx_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Qx.LostFocus
        NDN_Qx.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Qy_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Qy.GotFocus
        NDN_Qy.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Qy_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Qy.LostFocus
        NDN_Qy.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Bw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Bw.GotFocus
        NDN_Bw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Bw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Bw.LostFocus
        NDN_Bw.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Ry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ry.GotFocus
        NDN_Ry.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Ry_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ry.LostFocus
        NDN_Ry.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Gc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gc.GotFocus
        NDN_Gc.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Gc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gc.LostFocus
        NDN_Gc.BackColor = Color.Cornsilk
    End Sub
    ''' <summary>
    ''' NDN_F, NDN_Lef and NDN_h can be disabled by CheckBox1. A disabled control cannot take focus,
    ''' so these colours change only while it is active.
    ''' </summary>
    Private Sub NDN_F_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_F.GotFocus
        NDN_F.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_F_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_F.LostFocus
        NDN_F.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Lef_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Lef.GotFocus
        NDN_Lef.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Lef_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Lef.LostFocus
        NDN_Lef.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_h_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_h.GotFocus
        NDN_h.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_h_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_h.LostFocus
        NDN_h.BackColor = Color.Cornsilk
    End Sub
    ''' <summary>
    ''' The hole fields below feed the spacing-versus-diameter check in Button5 and Button2.
    ''' </summary>
    Private Sub NDN_sw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_sw.GotFocus
        NDN_sw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_sw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_sw.LostFocus
        NDN_sw.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_dw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_dw.GotFocus
        NDN_dw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_dw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_dw.LostFocus
        NDN_dw.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_sf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_sf.GotFocus
        NDN_sf.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_sf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_sf.LostFocus
        NDN_sf.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_df_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_df.GotFocus
        NDN_df.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_df_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_df.LostFocus
        NDN_df.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Flips δ1 and its picture rather than deriving them. This stays consistent because CheckBox4
    ''' can only be clicked while CheckBox2 has enabled it, and δ1 then already equals
    ''' CheckBox4.Checked.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        PictureBox30.Visible = Not PictureBox30.Visible
        NDN_δ1.Enabled = Not NDN_δ1.Enabled
        ' Recomputed from both δ fields so PictureBox32 stays visible while the other δ field is
        ' still enabled.
        If NDN_δ1.Enabled Or NDN_δ2.Enabled Then PictureBox32.Visible = True Else PictureBox32.Visible = False
    End Sub

    ''' <summary>
    ''' Flange counterpart of the CheckBox4 handler; it relies on CheckBox3 having enabled CheckBox5
    ''' in the same way.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        PictureBox31.Visible = Not PictureBox31.Visible
        NDN_δ2.Enabled = Not NDN_δ2.Enabled
        ' Same shared visibility rule as in the other three checkbox handlers.
        If NDN_δ1.Enabled Or NDN_δ2.Enabled Then PictureBox32.Visible = True Else PictureBox32.Visible = False
    End Sub

    ''' <summary>
    ''' The δ fields use the same focus colours as the other inputs, though they are only focusable
    ''' while enabled by their checkbox pair.
    ''' </summary>
    Private Sub NDN_δ1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ1.GotFocus
        NDN_δ1.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_δ1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ1.LostFocus
        NDN_δ1.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_δ2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ2.GotFocus
        NDN_δ2.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_δ2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ2.LostFocus
        NDN_δ2.BackColor = Color.Cornsilk
    End Sub

End Class
