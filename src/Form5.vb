' Runs a form where section properties, loads and hole data are entered for a crane-girder web
' strength check, and keeps the look of each input in step with where its value came from. Focus
' handlers tint each input LightGreen while it is focused and Cornsilk otherwise. The two timers
' reuse those colours to blink a group of inputs and then leave them Cornsilk. Picking an item in
' CMB_Marka copies six values from tmpArrayRELS into inputs and starts Timer2 to flag them, while
' typing into a section input relabels the section as arbitrary. Both buttons reject a hole pitch
' not greater than the hole diameter before calling R_005 or filling and showing frmReport.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PictureBox8, PictureBox28, PictureBox29 and PictureBox32 act as question marks: clicking one
    ''' shows a hint message, and hovering swaps its icon.
    ''' </summary>
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents NDN_γf As NumericUpDown
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents NDN_δ2 As NumericUpDown
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents NDN_γd As NumericUpDown
    Friend WithEvents NDN_dw As NumericUpDown
    Friend WithEvents Label41 As Label
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents NDN_sw As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents NDN_Qx As NumericUpDown
    Friend WithEvents NDN_Fn As NumericUpDown
    Friend WithEvents NDN_Mx As NumericUpDown
    Friend WithEvents NDN_tw As NumericUpDown
    Friend WithEvents NDN_Wx As NumericUpDown
    ''' <summary>
    ''' Shows the drawing of the current design section. Any typed key in the five section inputs
    ''' replaces it with the arbitrary-section image, and clicking it opens frmSechenie.
    ''' </summary>
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label10 As Label
    ''' <summary>
    ''' Blinks the five section inputs and is disabled by its own Tick handler, which shares the
    ''' ibln and iTick state with Timer2_Tick.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents NDN_hw As NumericUpDown
    Friend WithEvents NDN_bf As NumericUpDown
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents NDN_Ap As NumericUpDown
    Friend WithEvents Label34 As Label

#Region "Common actions"

    ''' <summary>
    ''' Every activation, not only the first, moves the form back to the top-left corner of the
    ''' screen, so a form dragged elsewhere jumps back when it regains focus.
    ''' </summary>
    Private Sub Form5_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Left = 0
        Top = 0
    End Sub

    ''' <summary>
    ''' Snaps the form to the left or top edge when it comes within 20 pixels of it, e.g. Left = 15
    ''' becomes 0; negative positions are also below 20 and snap to 0. The assignment raises
    ''' LocationChanged again, but the second pass finds 0 and changes nothing, so it does not
    ''' recurse further.
    ''' </summary>
    Private Sub Form5_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        If Me.Left < 20 Then Me.Left = 0
        If Me.Top < 20 Then Me.Top = 0
    End Sub

#Region "ToolTipes"

    ''' <summary>
    ''' Opens frmSechenie modally, so this form waits until that dialog closes.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        frmSechenie.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each control is flipped from its current state instead of being set from CheckBox2.Checked.
    ''' The hole inputs, their labels and the three pictures therefore match the check box only
    ''' while their starting states match its starting state, and any other code that sets one of
    ''' these properties would invert that pairing.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        NDN_sw.Enabled = Not NDN_sw.Enabled
        NDN_dw.Enabled = Not NDN_dw.Enabled
        Label15.Enabled = Not Label15.Enabled
        Label41.Enabled = Not Label41.Enabled
        PictureBox7.Visible = Not PictureBox7.Visible
        PictureBox21.Visible = Not PictureBox21.Visible
        PictureBox29.Visible = Not PictureBox29.Visible
    End Sub

    ''' <summary>
    ''' Hover feedback for the section picture: LightGreen on enter, and White again on leave.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.BackColor = Color.LightGreen
    End Sub
    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub

#End Region

#Region "Actions with controls"

    ''' <summary>
    ''' Each input uses the same pair of handlers: LightGreen while focused, then Cornsilk after
    ''' losing focus, which is also the colour the blink timers end on.
    ''' </summary>
    Private Sub NDN_Wx_GotFocus(sender As Object, e As EventArgs) Handles NDN_Wx.GotFocus
        NDN_Wx.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' Any typed character marks the section as entered by hand by switching the picture and
    ''' Label10 to the arbitrary section. Only key presses raise this event, so changing the value
    ''' with the spin buttons or the mouse wheel leaves the previous section picture in place. The
    ''' same body repeats for hw, tw, tf and bf.
    ''' </summary>
    Private Sub NDN_Wx_KeyPress(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_Wx.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv 'Изменение рисунка...
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"  'Изменение текста Расчетное сечение...
    End Sub

    Private Sub NDN_Wx_LostFocus(sender As Object, e As EventArgs) Handles NDN_Wx.LostFocus
        NDN_Wx.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_hw_GotFocus(sender As Object, e As EventArgs) Handles NDN_hw.GotFocus
        NDN_hw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_hw_KeyPress(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_hw.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv 'Изменение рисунка...
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"  'Изменение текста Расчетное сечение...
    End Sub
    Private Sub NDN_hw_LostFocus(sender As Object, e As EventArgs) Handles NDN_hw.LostFocus
        NDN_hw.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_tw_GotFocus(sender As Object, e As EventArgs) Handles NDN_tw.GotFocus
        NDN_tw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_tw_KeyPress(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_tw.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv 'Изменение рисунка...
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"  'Изменение текста Расчетное сечение...
    End Sub
    Private Sub NDN_tw_LostFocus(sender As Object, e As EventArgs) Handles NDN_tw.LostFocus
        NDN_tw.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_tf_GotFocus(sender As Object, e As EventArgs) Handles NDN_tf.GotFocus
        NDN_tf.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_tf_KeyPress(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_tf.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv 'Изменение рисунка...
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"  'Изменение текста Расчетное сечение...
    End Sub
    Private Sub NDN_tf_LostFocus(sender As Object, e As EventArgs) Handles NDN_tf.LostFocus
        NDN_tf.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_bf_GotFocus(sender As Object, e As EventArgs) Handles NDN_bf.GotFocus
        NDN_bf.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_bf_KeyPress(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NDN_bf.KeyPress
        PictureBox2.Image = My.Resources.Resource1._000_Proizv 'Изменение рисунка...
        Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"  'Изменение текста Расчетное сечение...
    End Sub
    Private Sub NDN_bf_LostFocus(sender As Object, e As EventArgs) Handles NDN_bf.LostFocus
        NDN_bf.BackColor = Color.Cornsilk
    End Sub

    Private Sub CMB_Marka_GotFocus(sender As Object, e As EventArgs) Handles CMB_Marka.GotFocus
        CMB_Marka.BackColor = Color.LightGreen
    End Sub
    Private Sub CMB_Marka_LostFocus(sender As Object, e As EventArgs) Handles CMB_Marka.LostFocus
        CMB_Marka.BackColor = Color.Cornsilk
    End Sub
    ''' <summary>
    ''' Copies one row of tmpArrayRELS, chosen by the selected index, into six inputs. The columns
    ''' do not follow control order: 0 goes to Ixp, 4 to Itp, 1 to br, 2 to hr, 3 to ycr and 5 to
    ''' Ap. Each row needs at least six entries, and each value must lie within its control's
    ''' Minimum and Maximum, because NumericUpDown.Value throws ArgumentOutOfRangeException
    ''' otherwise.
    ''' </summary>
    Private Sub CMB_Marka_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_Marka.SelectedIndexChanged
        NDN_Ixp.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(0)
        NDN_Itp.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(4)
        NDN_br.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(1)
        NDN_hr.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(2)
        NDN_ycr.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(3)
        NDN_Ap.Value = tmpArrayRELS(CMB_Marka.SelectedIndex)(5)

        ' Starts the blink that flags the six freshly filled inputs; Timer2_Tick stops it on its
        ' own.
        Timer2.Enabled = True
    End Sub

    Private Sub NDN_Mx_GotFocus(sender As Object, e As EventArgs) Handles NDN_Mx.GotFocus
        NDN_Mx.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Mx_LostFocus(sender As Object, e As EventArgs) Handles NDN_Mx.LostFocus
        NDN_Mx.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Fn_GotFocus(sender As Object, e As EventArgs) Handles NDN_Fn.GotFocus
        NDN_Fn.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Fn_LostFocus(sender As Object, e As EventArgs) Handles NDN_Fn.LostFocus
        NDN_Fn.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Qx_GotFocus(sender As Object, e As EventArgs) Handles NDN_Qx.GotFocus
        NDN_Qx.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Qx_LostFocus(sender As Object, e As EventArgs) Handles NDN_Qx.LostFocus
        NDN_Qx.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Ry_GotFocus(sender As Object, e As EventArgs) Handles NDN_Ry.GotFocus
        NDN_Ry.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_Ry_LostFocus(sender As Object, e As EventArgs) Handles NDN_Ry.LostFocus
        NDN_Ry.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_γd_GotFocus(sender As Object, e As EventArgs) Handles NDN_γd.GotFocus
        NDN_γd.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_γd_LostFocus(sender As Object, e As EventArgs) Handles NDN_γd.LostFocus
        NDN_γd.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_γf_GotFocus(sender As Object, e As EventArgs) Handles NDN_γf.GotFocus
        NDN_γf.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_γf_LostFocus(sender As Object, e As EventArgs) Handles NDN_γf.LostFocus
        NDN_γf.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_δ1_GotFocus(sender As Object, e As EventArgs) Handles NDN_δ2.GotFocus
        NDN_δ2.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_δ1_LostFocus(sender As Object, e As EventArgs) Handles NDN_δ2.LostFocus
        NDN_δ2.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_sw_GotFocus(sender As Object, e As EventArgs) Handles NDN_sw.GotFocus
        NDN_sw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_sw_LostFocus(sender As Object, e As EventArgs) Handles NDN_sw.LostFocus
        NDN_sw.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_dw_GotFocus(sender As Object, e As EventArgs) Handles NDN_dw.GotFocus
        NDN_dw.BackColor = Color.LightGreen
    End Sub
    Private Sub NDN_dw_LostFocus(sender As Object, e As EventArgs) Handles NDN_dw.LostFocus
        NDN_dw.BackColor = Color.Cornsilk
    End Sub

    Private Sub CMB_Rejim_GotFocus(sender As Object, e As EventArgs) Handles CMB_Rejim.GotFocus
        CMB_Rejim.BackColor = Color.LightGreen
    End Sub
    Private Sub CMB_Rejim_LostFocus(sender As Object, e As EventArgs) Handles CMB_Rejim.LostFocus
        CMB_Rejim.BackColor = Color.Cornsilk
    End Sub

#End Region

#Region "ToolTipes 18"
    ''' <summary>
    ''' Opens the shared help form with the resistance-table image and its caption, instead of the
    ''' message box the other question marks use.
    ''' </summary>
    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        Show_Help_Form(My.Resources.Resource1._002_Ry, "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления при растяжении, сжатии и изгибе листового, широкополосного универсального, сортового проката и труб")
    End Sub

    ''' <summary>
    ''' Hover swaps in the highlighted question-mark icon, and MouseLeave restores the plain one;
    ''' the same pair repeats for each hint picture below.
    ''' </summary>
    Private Sub PictureBox18_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox18.MouseEnter
        PictureBox18.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox18_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox18.MouseLeave
        PictureBox18.Image = My.Resources.Resource1.sign_question_icon
    End Sub

#End Region

#Region "ToolTipes 28"
    ''' <summary>
    ''' The hint text is added as the content of an empty &lt;Code&gt; element, and that element is
    ''' passed to MsgBox. Chr(10) breaks the text into lines. PictureBox8, 29, 32 and 5 use the same
    ''' pattern.
    ''' </summary>
    Private Sub PictureBox28_Click(sender As Object, e As EventArgs) Handles PictureBox28.Click
        Dim strXML As XElement = <Code></Code>
        strXML.Add("Коэффициент динамичности γd рекомендуется" & Chr(10) & _
                   "принимать равным 1,2 (согласно п. 9.10 СП20.13330.2016)")
        MsgBox(strXML, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox28_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox28.MouseEnter
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox28_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox28.MouseLeave
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon
    End Sub

#End Region

#Region "ToolTipes 08"
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Dim strXML As XElement = <Code></Code>
        strXML.Add("Коэффициент надежности по нагрузке γf рекомендуется" & Chr(10) & _
                   "принимать равным 1,2 (согласно п. 9.8 СП20.13330.2016)")
        MsgBox(strXML, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox8_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox8_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.Resource1.sign_question_icon
    End Sub

#End Region

#Region "ToolTipes 29"
    ''' <summary>
    ''' Appears only while CheckBox2 has toggled the hole inputs into view, since
    ''' CheckBox2_CheckedChanged flips its visibility together with NDN_sw and NDN_dw.
    ''' </summary>
    Private Sub PictureBox29_Click(sender As Object, e As EventArgs) Handles PictureBox29.Click
        Dim strXML As XElement = <Code></Code>
        strXML.Add("Sw, Dw - шаг и диаметр отверстий в стенке (стенках)." & Chr(10) & _
                   "Если отверстия расположены не по всей ширине" & Chr(10) & _
                   "стенки (например, при единственном отверстии), то " & Chr(10) & _
                   "в качестве шага отверстий допускается вводить высоту стенки")
        MsgBox(strXML, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox29_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox29.MouseEnter
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox29_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox29.MouseLeave
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon
    End Sub

#End Region

#Region "ToolTipes 32"
    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click
        Dim strXML As XElement = <Code></Code>
        strXML.Add("Коэффициент δ₂ показывает во сколько раз" & Chr(10) & _
                   "момент сопротивления сечения ""нетто"" (при наличии отверстий)" & Chr(10) & _
                   "меньше момента сопротивления сечения ""брутто"" относительно " & Chr(10) & _
                   "оси X, т.е. δ₂ = Wx/Wxn")
        MsgBox(strXML, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox32_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox32.MouseEnter
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox32_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox32.MouseLeave
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon
    End Sub

#End Region

#Region "Additional actions"

    ''' <summary>
    ''' Flips ibln on each tick so that the five section inputs alternate between LightGreen and
    ''' Yellow, and counts the ticks in iTick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ibln = Not ibln
        iTick += 1

        NDN_Wx.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_hw.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_tw.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_tf.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_bf.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)

        ' Stops when iTick reaches 10 and resets it to 1, so a run that starts from 1 counts ticks
        ' 2 to 10, which makes nine colour flips. All five inputs are then left Cornsilk whatever
        ' colour the last flip gave. Because ibln and iTick are shared with Timer2_Tick, ticks of
        ' either timer advance the same count.
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            NDN_Wx.BackColor = Color.Cornsilk
            NDN_hw.BackColor = Color.Cornsilk
            NDN_tw.BackColor = Color.Cornsilk
            NDN_tf.BackColor = Color.Cornsilk
            NDN_bf.BackColor = Color.Cornsilk
        End If

    End Sub

    ''' <summary>
    ''' Runs the same blink as Timer1_Tick on the six inputs filled from CMB_Marka, with the same
    ''' stop at iTick = 10, the same reset to 1 and the same final Cornsilk.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ibln = Not ibln
        iTick += 1

        NDN_Ixp.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Itp.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_br.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_hr.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_ycr.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Ap.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)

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

#End Region

#Region "ToolTipes 'Ручной ввод'"

    ''' <summary>
    ''' Explains that properties of an arbitrary section, computed by hand, may be typed into the
    ''' inputs; this is the case the KeyPress handlers mark in Label10.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dim strXML As XElement = <Code></Code>
        strXML.Add("Если Вы хотите выполнить расчет произвольного сечения, отличного от тех, характеристики которых " & Chr(10) & _
                   "вычисляются автоматически в данной программе, то, вычислив характеристики произвольного сечения вручную или" & Chr(10) & _
                   "в стороннем приложении, Вы можете ввести эти характеристики с клавиатуры в соответствующие поля ввода")
        MsgBox(strXML, MsgBoxStyle.Information, "Информация")
    End Sub

    Private Sub PictureBox5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon
    End Sub


#End Region

#Region "Buttons"

    ''' <summary>
    ''' Rejects the run when the hole pitch is less than or equal to the diameter: sw = 20 with dw =
    ''' 20 shows the error and returns, while sw = 21 passes. R_005 is called only after the check
    ''' passes.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If NDN_sw.Value <= NDN_dw.Value Then MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.Critical, "Ошибка!") : Exit Sub
        R_005()
    End Sub

    ''' <summary>
    ''' Applies the same pitch check, then fills the report through Zapolnenie_Otcheta_005 before
    ''' setting the caption of frmReport and opening it modally, so the filling happens before the
    ''' dialog appears.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If NDN_sw.Value <= NDN_dw.Value Then MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.Critical, "Ошибка!") : Exit Sub
        Zapolnenie_Otcheta_005()
        frmReport.Text = "005. Проверка прочности стенки подкрановой балки (7К и 8К)"
        frmReport.ShowDialog()
    End Sub

#End Region

#End Region

#Region "Actions with forms"

    Private Sub NDN_Wx_ValueChanged(sender As Object, e As EventArgs) Handles NDN_Wx.ValueChanged

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

#End Region

#Region "Indications"

    ''' <summary>
    ''' Hover swaps the button image between two resources, and MouseLeave restores the first one;
    ''' Button2 does the same with its own pair.
    ''' </summary>
    Private Sub Button5_MouseEnter(sender As Object, e As EventArgs) Handles Button5.MouseEnter
        Button5.Image = My.Resources.Resource1.forward22
    End Sub

    Private Sub Button5_MouseLeave(sender As Object, e As EventArgs) Handles Button5.MouseLeave
        Button5.Image = My.Resources.Resource1.forward11
    End Sub

    Private Sub Button2_MouseEnter(sender As Object, e As EventArgs) Handles Button2.MouseEnter
        Button2.Image = My.Resources.Resource1.forward2
    End Sub

    Private Sub Button2_MouseLeave(sender As Object, e As EventArgs) Handles Button2.MouseLeave
        Button2.Image = My.Resources.Resource1.forward
    End Sub

#End Region

End Class
