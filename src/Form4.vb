' Input form for a strength check whose report is titled "004. Проверка прочности бистальной балки
' 2-го класса". It holds the numeric inputs, highlights them while edited, and lets three check
' boxes switch groups of inputs on and off. Help icons open image or text explanations, and a
' button opens a modal section form. Button5 and Button2 share one hole-pitch check before Button5
' runs R_004 or Button2 fills and shows frmReport. Timer1_Tick uses ibln and iTick to flash five
' section fields for a fixed number of ticks and then returns them to their resting colour.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach directly to these controls, so renaming or
    ''' removing one breaks the matching handler at compile time.
    ''' </summary>
    Friend WithEvents NDN_Mx As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' NDN_F, NDN_Lef and NDN_h, together with Label29 to Label34 and PictureBox13 to PictureBox15,
    ''' form the group that CheckBox1_CheckedChanged switches on and off as one unit.
    ''' </summary>
    Friend WithEvents NDN_Lef As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_F As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' NDN_tw, NDN_Aw, NDN_Af, NDN_Wy and NDN_Wx are the five fields that Timer1_Tick flashes and
    ''' then resets to Cornsilk.
    ''' </summary>
    Friend WithEvents NDN_tw As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Aw As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Af As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Wy As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Wx As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_Ryf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer1 only drives the flashing in Timer1_Tick, and that handler switches Timer1 off again
    ''' once the count reaches 10.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Activated fires each time the form regains focus, not only on first display, so any move the
    ''' user made is undone when they switch back to this window.
    ''' </summary>
    Private Sub Form4_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Размещение формы в левом верхнем углу экрана
        Left = 0 : Top = 0
    End Sub

    Private Sub Form4_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        ' Snaps the form to the screen edge when it is dragged within 20 px of it. For example,
        ' Left = 15 becomes 0, while Left = 25 is kept. Setting Left here raises LocationChanged
        ' again, but the second pass finds 0 and changes nothing.
        If Left < 20 Then Left = 0
        If Top < 20 Then Top = 0
    End Sub

    ' Переход к сечению
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' ShowDialog is modal, so this form waits until the section window is closed.
        frmSechenie.ShowDialog()
    End Sub
    Private Sub PictureBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        ' Hover feedback: green while the pointer is over the picture, white when it leaves.
        PictureBox2.BackColor = Color.LightGreen
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Every numeric field has a GotFocus/LostFocus pair like this one: LightGreen while it has
    ''' focus and Cornsilk afterwards. Cornsilk is also the colour Timer1_Tick restores, so changing
    ''' the resting colour means changing it in both places.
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
    Private Sub NDN_Ryw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ryw.GotFocus
        NDN_Ryw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Ryw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ryw.LostFocus
        NDN_Ryw.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Ryf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ryf.GotFocus
        NDN_Ryf.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Ryf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Ryf.LostFocus
        NDN_Ryf.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Gm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gm.GotFocus
        NDN_Gm.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Gm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gm.LostFocus
        NDN_Gm.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Gc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gc.GotFocus
        NDN_Gc.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Gc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gc.LostFocus
        NDN_Gc.BackColor = Color.Cornsilk
    End Sub
    Private Sub NDN_Gf_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gf.GotFocus
        NDN_Gf.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Gf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_Gf.LostFocus
        NDN_Gf.BackColor = Color.Cornsilk
    End Sub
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
    Private Sub NDN_δ1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ1.GotFocus
        NDN_δ1.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_δ1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ1.LostFocus
        NDN_δ1.BackColor = Color.Cornsilk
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
    Private Sub NDN_δ2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ2.GotFocus
        NDN_δ2.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_δ2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NDN_δ2.LostFocus
        NDN_δ2.BackColor = Color.Cornsilk
    End Sub
    ''' <summary>
    ''' Every member of the group is flipped with Not instead of being set from CheckBox1.Checked.
    ''' Each change therefore inverts the current state, and the group stays in step with the box
    ''' only if the designer's initial Enabled/Visible values match the box's initial Checked value.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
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
    ''' Flips the wall-hole inputs (NDN_sw, NDN_dw, their labels and pictures) the same way
    ''' CheckBox1 does, by inverting their current state.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        NDN_sw.Enabled = Not NDN_sw.Enabled
        NDN_dw.Enabled = Not NDN_dw.Enabled
        Label15.Enabled = Not Label15.Enabled
        Label41.Enabled = Not Label41.Enabled
        PictureBox7.Visible = Not PictureBox7.Visible
        PictureBox21.Visible = Not PictureBox21.Visible
        ' The shared hole-help icon is set from both boxes' actual state rather than flipped, so
        ' it shows while at least one hole group is active. For example, CheckBox2 on and
        ' CheckBox3 off makes it visible, and both off hides it.
        If CheckBox2.Checked = True Or CheckBox3.Checked = True Then
            PictureBox29.Visible = True
        Else
            PictureBox29.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Flange-hole counterpart of CheckBox2_CheckedChanged, for NDN_sf, NDN_df, their labels and
    ''' pictures.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        NDN_sf.Enabled = Not NDN_sf.Enabled
        NDN_df.Enabled = Not NDN_df.Enabled
        Label44.Enabled = Not Label44.Enabled
        Label43.Enabled = Not Label43.Enabled
        PictureBox23.Visible = Not PictureBox23.Visible
        PictureBox22.Visible = Not PictureBox22.Visible
        ' Repeats the CheckBox2 test so that whichever box changes last, PictureBox29 ends up
        ' matching the combined state.
        If CheckBox2.Checked = True Or CheckBox3.Checked = True Then
            PictureBox29.Visible = True
        Else
            PictureBox29.Visible = False
        End If
    End Sub

#Region "Знаки вопроса и диалоговые окна"
    ''' <summary>
    ''' Builds a one-off help window in code: a scrollable panel fills the form, the picture fills
    ''' the panel, and a button is placed inside the panel.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim Form As New Form
        Dim FormPan As New Panel
        Dim FormBtn As New Button
        Dim FormPic As New PictureBox
        ' The help image's size drives the window layout below: it sets the button position and
        ' the form width.
        Dim FormImg As Bitmap = My.Resources.Resource1._000_hlp
        With Form
            .FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
            .StartPosition = FormStartPosition.Manual
            .ShowInTaskbar = False
            With FormPan
                .Parent = Form
                .Dock = DockStyle.Fill
                .AutoScroll = True
            End With
            With FormPic
                .Parent = FormPan
                .Dock = DockStyle.Fill
                .Image = FormImg
                .SizeMode = PictureBoxSizeMode.CenterImage
            End With
            With FormBtn
                .Parent = FormPan
                ' The button sits just below the bottom edge of the image. Being the only undocked
                ' child of the AutoScroll panel, it sets how far the panel can scroll.
                .Top = FormImg.Height
            End With
            ' The width is the image width plus 20 px. The height is fixed at 900 whatever the
            ' image height, so taller images are reached by scrolling.
            .Width = FormImg.Width + 20
            .Height = 900
            ' Right-aligns the window with a 40 px gap from the screen's working area. For
            ' example, a 1920 px working area and an 800 px image give Width = 820 and Left = 1920
            ' − 860 = 1060.
            .Left = Screen.PrimaryScreen.WorkingArea.Width - (Form.Width + 40)
            .Top = 50
            .Text = "Метод определения расчетного изгибающего момента с учетом " + _
            "частичного перераспределения моментов в многопролетной балке"
            ' ShowDialog blocks until the user closes the window. A form shown this way is not
            ' disposed on closing, so Dispose releases it explicitly.
            .ShowDialog()
            .Dispose()
        End With
    End Sub
    ''' <summary>
    ''' Link-style hover: dark red under the pointer, back to royal blue when the pointer leaves.
    ''' </summary>
    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.ForeColor = Color.DarkRed
    End Sub
    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.ForeColor = Color.RoyalBlue
    End Sub

    ''' <summary>
    ''' Show_Help_Form receives a table image from the resources and the caption to display with it.
    ''' Each question-mark icon below follows this same pattern with its own table.
    ''' </summary>
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        Call Show_Help_Form(My.Resources.Resource1._002_Ry, "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления" + _
                            " при растяжении, сжатии и изгибе листового, широкополосного универсального," + " сортового проката и труб")
    End Sub
    ''' <summary>
    ''' Each help icon swaps to its highlighted variant on hover and back on leave. The same two
    ''' resource images are used for every icon.
    ''' </summary>
    Private Sub PictureBox27_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseEnter
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox27_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseLeave
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Call Show_Help_Form(My.Resources.Resource1._0030, "СП16.13330.2017 - Таблица 3 - Коэффициенты надежности по материалу")
    End Sub
    Private Sub PictureBox5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        Call Show_Help_Form(My.Resources.Resource1._002_Gc, "СП16.13330.2017 - Таблица 1 - Коэффициенты условий работы элементов конструкций" + _
            " и соединений")
    End Sub
    Private Sub PictureBox28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseEnter
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox28_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseLeave
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    ''' <summary>
    ''' Shows fixed explanatory text in an information box; nothing is calculated or changed on the
    ''' form.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Dim xCode As New XElement("Code")
        xCode.Add("Коэффициент надежности по нагрузке" + vbLf + _
                  "в данном случае допускается вычислять в виде отношения" + vbLf + _
                  "расчетного значения эквивалентной (по значению " + vbLf + _
                  "изгибающего момента) нагрузки к нормативному")
        MsgBox(xCode, MsgBoxStyle.Information, "Информация")
    End Sub
    Private Sub PictureBox8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    ''' <summary>
    ''' Explains the hole pitch and diameter inputs. The workaround it describes, entering the
    ''' flange or wall width as the pitch, also helps satisfy the pitch-greater-than-diameter check
    ''' in Button5_Click and Button2_Click.
    ''' </summary>
    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        Dim xCode As New XElement("Code")
        xCode.Add("Sw, Dw - шаг и диаметр отверстий в стенке (стенках)," + vbLf + _
                  "Sf, Df - шаг и диаметр отверстий в полке (полках)." + vbLf + _
                  "Если отверстия расположены не по всей ширине" + vbLf + _
                  "полки или стенки (например, при единственном отверстии), то " + vbLf + _
                  "в качестве шага отверстий допускается вводить ширину полки/стенки")
        MsgBox(xCode, MsgBoxStyle.Information, "Информация")
    End Sub
    Private Sub PictureBox29_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.MouseEnter
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox29_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.MouseLeave
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    ''' <summary>
    ''' Explains what the δ₁ and δ₂ inputs mean; the text is display only and no value on the form
    ''' is read or set.
    ''' </summary>
    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        Dim xCode As New XElement("Code")
        xCode.Add("Коэффициенты δ₁ и δ₂ показывают во сколько раз" + vbLf + _
                  "момент сопротивления сечения ""нетто"" (при наличии отверстий)" + vbLf + _
                  "меньше момента сопротивления сечения ""брутто"" соответственно" + vbLf + _
                  "относительно оси Y и оси X, т.е. δ₁ = Wy/Wyn, δ₂ = Wx/Wxn")
        MsgBox(xCode, MsgBoxStyle.Information, "Информация")
    End Sub
    Private Sub PictureBox32_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseEnter
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox32_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseLeave
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon
    End Sub
#End Region

    ''' <summary>
    ''' Or evaluates both comparisons, and either hole pair failing stops the calculation. Equality
    ''' also fails: sw = 20 with dw = 20 is rejected. The test reads the hole fields even while
    ''' CheckBox2 or CheckBox3 has them disabled, so their stored values must still pass.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If NDN_sw.Value <= NDN_dw.Value Or NDN_sf.Value <= NDN_df.Value Then
            MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.Critical, "Ошибка!")
        Else
            ' R_004 runs only after the hole check passes, so it never sees a pitch that is at or
            ' below its diameter.
            Call R_004()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same hole check as Button5_Click, so any change to the rule has to be made in both
    ''' handlers.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If NDN_sw.Value <= NDN_dw.Value Or NDN_sf.Value <= NDN_df.Value Then
            MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.Critical, "Ошибка!")
        Else
            ' The report is filled before it is shown, so the modal report window opens with the
            ' current inputs. Its caption is also set before ShowDialog.
            Call Zapolnenie_Otcheta_004()
            frmReport.Text = "004. Проверка прочности бистальной балки 2-го класса"
            frmReport.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Each tick flips ibln and counts one step in iTick, so the five fields alternate between
    ''' LightGreen and Yellow.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Подсветка
        ibln = Not ibln
        iTick = iTick + 1
        NDN_Wx.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        NDN_Wy.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        NDN_Af.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        NDN_Aw.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        NDN_tw.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        ' The flashing stops when iTick reaches 10. Because iTick is reset to 1, a later run lasts
        ' nine ticks, counting 2 through 10. ibln is not reset, so the first colour of the next
        ' run depends on where the last run ended.
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            ' Returns the five fields to Cornsilk, the same resting colour their LostFocus
            ' handlers use.
            NDN_Wx.BackColor = Color.Cornsilk
            NDN_Wy.BackColor = Color.Cornsilk
            NDN_Af.BackColor = Color.Cornsilk
            NDN_Aw.BackColor = Color.Cornsilk
            NDN_tw.BackColor = Color.Cornsilk
        End If
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub NDN_Wx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NDN_Wx.ValueChanged
    End Sub
    Private Sub NDN_Mx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NDN_Mx.ValueChanged
    End Sub

    ''' <summary>
    ''' Hover swaps the button image for its alternate resource and restores the original when the
    ''' pointer leaves.
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.Image = My.Resources.Resource1.forward22
    End Sub
    Private Sub Button5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.Image = My.Resources.Resource1.forward11
    End Sub
    ''' <summary>
    ''' Same hover swap for Button2, using its own pair of arrow images.
    ''' </summary>
    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.Image = My.Resources.Resource1.forward2
    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.Image = My.Resources.Resource1.forward
    End Sub
End Class
