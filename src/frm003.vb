' Drives the input window for a strength check of a beam of the second and third classes, where
' the title of the report set in Button2_Click names the check. The user enters loads, section
' properties, hole data and coefficients. Button5 runs R_003, and Button2 calls
' Zapolnenie_Otcheta_003 and then shows frmReport; both first reject any hole pitch that is not
' larger than its hole diameter. The check boxes enable or disable groups of inputs by flipping
' their current state. The help icons open message boxes, table images through Show_Help_Form, or
' a help window built at runtime. The focus and hover handlers give visual feedback, with
' LightGreen for the active input and Cornsilk as the resting colour that Timer1_Tick also
' restores after it flashes six inputs using the shared ibln and iTick values.
Partial Public Class frm003
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_Lef As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_F As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents NDN_Aw As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Af As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Wy As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Wx As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_Ww As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_Gf As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Label16's visibility decides whether NDN_Bw's focus handlers recolour it, so showing this
    ''' label freezes NDN_Bw's current background.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_tw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Once enabled, this timer flashes NDN_Ww, NDN_Wx, NDN_Wy, NDN_Af, NDN_Aw and NDN_tw and then
    ''' switches itself off; see Timer1_Tick.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Pins the form to the top-left corner each time it becomes active, so any position the user
    ''' dragged it to is lost on reactivation.
    ''' </summary>
    Private Sub frm003_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.Left = 0
        Me.Top = 0
    End Sub

    ''' <summary>
    ''' Snaps the form to the screen edge when it is dragged within 20 pixels of it. Negative
    ''' positions also snap, because they are below 20. For example, Left = 15 or Left = -30 both
    ''' become 0. Setting Left raises this event again, but Left is then 0, so the second pass
    ''' assigns 0 again and the recursion stops.
    ''' </summary>
    Private Sub frm003_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        If Me.Left < 20 Then Me.Left = 0
        If Me.Top < 20 Then Me.Top = 0
    End Sub

    ''' <summary>
    ''' Opens frmSechenie modally, so this form stays blocked until that dialog closes.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        frmSechenie.ShowDialog()
    End Sub

    Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.BackColor = Color.LightGreen
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Builds a throwaway help window. A scrolling panel fills the form, and a docked picture box
    ''' shows the image centred. The width is the image width plus 20, the height is fixed at 900,
    ''' and the right edge sits 40 pixels inside the primary screen's working area. For example,
    ''' with a working width of 1920 and an image 800 wide, the form is 820 wide and Left = 1920 -
    ''' 860 = 1060. The caption describes bending-moment redistribution in a multi-span beam.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label12.Click
        Dim B As Button
        Dim frm001_002_hlp As New Form
        Dim pc1 As PictureBox
        Dim p As New Panel
        B = New Button
        pc1 = New PictureBox
        Dim img As Bitmap
        With frm001_002_hlp
            img = My.Resources.Resource1._000_hlp
            .FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
            .StartPosition = FormStartPosition.Manual
            .ShowInTaskbar = False
            p.Parent = frm001_002_hlp
            p.Dock = DockStyle.Fill
            p.AutoScroll = True
            pc1.Parent = p
            pc1.Dock = DockStyle.Fill
            pc1.Image = img
            pc1.SizeMode = PictureBoxSizeMode.CenterImage
            ' The button has no text and no handler; it only sits at the image height inside the
            ' scrolling panel.
            B.Parent = p
            B.Top = img.Height
            .Width = img.Width + 20
            .Height = 900
            .Left = Screen.PrimaryScreen.WorkingArea.Width - (frm001_002_hlp.Width + 40)
            .Top = 50
            .Text =
                "Метод определения расчетного изгибающего момента с " & "учетом частичного перераспределения моментов в многопролетной балке"
            ' ShowDialog blocks until the window closes. Only then are the form and the bitmap
            ' disposed, so neither is released while it is still on screen.
            .ShowDialog()
            .Dispose()
        End With
        img.Dispose()
    End Sub

    ''' <summary>
    ''' Hides this form instead of closing it, so its entered values stay in place. It then sets
    ''' NomerRascheta to 1 and shows Form1 as an MDI child of MDIParent1.
    ''' </summary>
    Private Sub PictureBox24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox24.Click
        Me.Hide()
        NomerRascheta = 1
        Form1.MdiParent = MDIParent1
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Explains the hole pitch and diameter inputs. When holes do not span the whole flange or web,
    ''' the width of that part may be entered as the pitch. The text is placed in an XElement, which
    ''' is passed to MsgBox as its prompt.
    ''' </summary>
    Private Sub PictureBox29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox29.Click
        Dim infa As New XElement("Code")
        infa.Add("Sw, Dw - шаг и диаметр отверстий в стенке (стенках)," & vbLf &
                 "Sf, Df - шаг и диаметр отверстий в полке (полках)." & vbLf &
                 "Если отверстия расположены не по всей ширине" & vbLf &
                 "полки или стенки (например, при единственном отверстии), то " & vbLf &
                 "в качестве шага отверстий допускается вводить ширину полки/стенки")
        MsgBox(infa, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Информация")
    End Sub

    ''' <summary>
    ''' Explains the net-section coefficients as gross over net section modulus. For example, Wy =
    ''' 1000 and Wyn = 800 give δ₁ = 1000 / 800 = 1.25, so values are at least 1 when holes reduce
    ''' the section.
    ''' </summary>
    Private Sub PictureBox32_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox32.Click
        Dim infa As New XElement("Code")
        infa.Add("Коэффициенты δ₁ и δ₂ показывают во сколько раз" & vbLf &
                 "момент сопротивления сечения ""нетто"" (при наличии отверстий)" & vbLf &
                 "меньше момента сопротивления сечения ""брутто"" соответственно" & vbLf &
                 "относительно оси Y и оси X, т.е. δ₁ = Wy/Wyn, δ₂ = Wx/Wxn")
        MsgBox(infa, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Информация")
    End Sub

    ''' <summary>
    ''' Shows the design-code table of normative and design resistances for rolled steel and tubes,
    ''' used for choosing the NDN_Ry value.
    ''' </summary>
    Private Sub PictureBox27_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox27.Click
        Show_Help_Form(My.Resources.Resource1._002_Ry,
                       "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления при растяжении, сжатии и " &
                       "изгибе листового, широкополосного универсального, " & "сортового проката и труб")
    End Sub

    ''' <summary>
    ''' Shows the design-code table of working-condition coefficients, which relates to the NDN_Gc
    ''' input.
    ''' </summary>
    Private Sub PictureBox28_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox28.Click
        Show_Help_Form(My.Resources.Resource1._002_Gc,
                       "СП16.13330.2017 - Таблица 1 - Коэффициенты условий работы элементов конструкций и соединений")
    End Sub

    ''' <summary>
    ''' Shows the design-code table of material reliability coefficients.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox5.Click
        Show_Help_Form(My.Resources.Resource1._0030, "СП16.13330.2017 - Таблица 3 - Коэффициенты надежности по материалу")
    End Sub

    ''' <summary>
    ''' Flips, rather than sets, the state of the NDN_F, NDN_Lef and NDN_h inputs, their labels and
    ''' their icons. This keeps them in step with CheckBox1 only if their starting state matches the
    ''' box's starting state. Anything that changes them elsewhere will leave them inverted.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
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
    ''' Flips the web-hole inputs, their labels and their icons in the same way. The shared hole
    ''' help icon PictureBox29 is then set from the actual state of both hole boxes, so it is shown
    ''' while either one is checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        NDN_sw.Enabled = Not NDN_sw.Enabled
        NDN_dw.Enabled = Not NDN_dw.Enabled
        Label15.Enabled = Not Label15.Enabled
        Label41.Enabled = Not Label41.Enabled
        PictureBox7.Visible = Not PictureBox7.Visible
        PictureBox21.Visible = Not PictureBox21.Visible
        If CheckBox2.Checked Or CheckBox3.Checked Then
            PictureBox29.Visible = True
        Else : PictureBox29.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the flange holes the same way CheckBox2 handles the web holes, recomputing
    ''' PictureBox29 from both boxes so the two handlers never disagree about it.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        NDN_sf.Enabled = Not NDN_sf.Enabled
        NDN_df.Enabled = Not NDN_df.Enabled
        Label44.Enabled = Not Label44.Enabled
        Label43.Enabled = Not Label43.Enabled
        PictureBox23.Visible = Not PictureBox23.Visible
        PictureBox22.Visible = Not PictureBox22.Visible
        If CheckBox2.Checked Or CheckBox3.Checked Then
            PictureBox29.Visible = True
        Else : PictureBox29.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each input's GotFocus and LostFocus pair marks the active field LightGreen and returns it to
    ''' Cornsilk, the resting colour that Timer1_Tick also restores.
    ''' </summary>
    Private Sub NDN_Mx_GotFocus(sender As Object, e As EventArgs) Handles NDN_Mx.GotFocus
        NDN_Mx.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Mx_LostFocus(sender As Object, e As EventArgs) Handles NDN_Mx.LostFocus
        NDN_Mx.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_My_GotFocus(sender As Object, e As EventArgs) Handles NDN_My.GotFocus
        NDN_My.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_My_LostFocus(sender As Object, e As EventArgs) Handles NDN_My.LostFocus
        NDN_My.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Qx_GotFocus(sender As Object, e As EventArgs) Handles NDN_Qx.GotFocus
        NDN_Qx.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Qx_LostFocus(sender As Object, e As EventArgs) Handles NDN_Qx.LostFocus
        NDN_Qx.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Qy_GotFocus(sender As Object, e As EventArgs) Handles NDN_Qy.GotFocus
        NDN_Qy.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Qy_LostFocus(sender As Object, e As EventArgs) Handles NDN_Qy.LostFocus
        NDN_Qy.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Recolours NDN_Bw only while Label16 is hidden. When Label16 is visible, the field keeps
    ''' whatever background it already has.
    ''' </summary>
    Private Sub NDN_Bw_GotFocus(sender As Object, e As EventArgs) Handles NDN_Bw.GotFocus
        If Label16.Visible = False Then NDN_Bw.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Bw_LostFocus(sender As Object, e As EventArgs) Handles NDN_Bw.LostFocus
        If Label16.Visible = False Then NDN_Bw.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Ry_GotFocus(sender As Object, e As EventArgs) Handles NDN_Ry.GotFocus
        NDN_Ry.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Ry_LostFocus(sender As Object, e As EventArgs) Handles NDN_Ry.LostFocus
        NDN_Ry.BackColor = Color.Cornsilk
    End Sub

    Private Sub NumericUpDown1_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown1.GotFocus
        NumericUpDown1.BackColor = Color.LightGreen
    End Sub

    Private Sub NumericUpDown1_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown1.LostFocus
        NumericUpDown1.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Gc_GotFocus(sender As Object, e As EventArgs) Handles NDN_Gc.GotFocus
        NDN_Gc.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Gc_LostFocus(sender As Object, e As EventArgs) Handles NDN_Gc.LostFocus
        NDN_Gc.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_F_GotFocus(sender As Object, e As EventArgs) Handles NDN_F.GotFocus
        NDN_F.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_F_LostFocus(sender As Object, e As EventArgs) Handles NDN_F.LostFocus
        NDN_F.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_Lef_GotFocus(sender As Object, e As EventArgs) Handles NDN_Lef.GotFocus
        NDN_Lef.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Lef_LostFocus(sender As Object, e As EventArgs) Handles NDN_Lef.LostFocus
        NDN_Lef.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_h_GotFocus(sender As Object, e As EventArgs) Handles NDN_h.GotFocus
        NDN_h.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_h_LostFocus(sender As Object, e As EventArgs) Handles NDN_h.LostFocus
        NDN_h.BackColor = Color.Cornsilk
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

    Private Sub NDN_sf_GotFocus(sender As Object, e As EventArgs) Handles NDN_sf.GotFocus
        NDN_sf.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_sf_LostFocus(sender As Object, e As EventArgs) Handles NDN_sf.LostFocus
        NDN_sf.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_df_GotFocus(sender As Object, e As EventArgs) Handles NDN_df.GotFocus
        NDN_df.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_df_LostFocus(sender As Object, e As EventArgs) Handles NDN_df.LostFocus
        NDN_df.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_δ1_GotFocus(sender As Object, e As EventArgs) Handles NDN_δ1.GotFocus
        NDN_δ1.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_δ1_LostFocus(sender As Object, e As EventArgs) Handles NDN_δ1.LostFocus
        NDN_δ1.BackColor = Color.Cornsilk
    End Sub

    Private Sub NDN_δ2_GotFocus(sender As Object, e As EventArgs) Handles NDN_δ2.GotFocus
        NDN_δ2.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_δ2_LostFocus(sender As Object, e As EventArgs) Handles NDN_δ2.LostFocus
        NDN_δ2.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Rejects a hole pitch that is less than or equal to its diameter before R_003 runs. For
    ''' example, sw = 50 and dw = 50 is refused. Both pairs are compared even when their check boxes
    ''' are unchecked and the inputs are disabled, so the default values must already satisfy sw
    ''' &gt; dw and sf &gt; df.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If NDN_sw.Value <= NDN_dw.Value Or NDN_sf.Value <= NDN_df.Value Then
            MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Ошибка!")
            Exit Sub
        End If
        R_003()
    End Sub

    ''' <summary>
    ''' Explains that the load factor may be taken as the ratio of the design equivalent load to the
    ''' normative one. For example, 130 / 100 gives 1.3.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Dim infa As New XElement("Code")
        infa.Add("Коэффициент надежности по нагрузке" & vbLf & "в данном случае допускается вычислять в виде отношения" & vbLf &
                 "расчетного значения эквивалентной (по значению " & vbLf & "изгибающего момента) нагрузки к нормативному")
        MsgBox(infa, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Информация")
    End Sub

    Private Sub NDN_Gf_GotFocus(sender As Object, e As EventArgs) Handles NDN_Gf.GotFocus
        NDN_Gf.BackColor = Color.LightGreen
    End Sub

    Private Sub NDN_Gf_LostFocus(sender As Object, e As EventArgs) Handles NDN_Gf.LostFocus
        NDN_Gf.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Each help icon switches to sign_question_icon2 while hovered and back to sign_question_icon
    ''' on leave.
    ''' </summary>
    Private Sub PictureBox24_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox24.MouseEnter
        PictureBox24.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox24_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox24.MouseLeave
        PictureBox24.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox27_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox27.MouseEnter
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox27_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox27.MouseLeave
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox5_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox28_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox28.MouseEnter
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox28_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox28.MouseLeave
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox29_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox29.MouseEnter
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox29_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox29.MouseLeave
        PictureBox29.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox32_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox32.MouseEnter
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox32_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox32.MouseLeave
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    ''' <summary>
    ''' The help link turns DarkRed while hovered and returns to RoyalBlue on leave.
    ''' </summary>
    Private Sub Label12_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Label12.MouseEnter
        Label12.ForeColor = Color.DarkRed
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Label12.MouseLeave
        Label12.ForeColor = Color.RoyalBlue
    End Sub
    ''' <summary>
    ''' Uses the same pitch-versus-diameter guard as Button5. It then calls Zapolnenie_Otcheta_003
    ''' and sets the report title before ShowDialog, so the report window opens with this caption,
    ''' and this form stays blocked until the report closes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If NDN_sw.Value <= NDN_dw.Value Or NDN_sf.Value <= NDN_df.Value Then
            MsgBox("Шаг отверстий не должен быть меньше их диаметра!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Ошибка!")
            Exit Sub
        End If
        Zapolnenie_Otcheta_003()
        frmReport.Text = "003. Проверка прочности балки 2-го и 3-го классов"
        frmReport.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both run buttons swap to their second image while hovered and restore their base image on
    ''' leave.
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

    Private Sub frm003_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each tick flips ibln and alternates the six section inputs between LightGreen and Yellow. On
    ''' the tick where iTick reaches 10, the timer stops, the inputs go back to Cornsilk in the same
    ''' tick, and iTick resets to 1. After that reset, the next run flashes for nine ticks (2
    ''' through 10) before stopping.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ibln = Not ibln
        iTick += 1
        NDN_Ww.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Wx.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Wy.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Af.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Aw.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_tw.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            NDN_Ww.BackColor = Color.Cornsilk
            NDN_Wx.BackColor = Color.Cornsilk
            NDN_Wy.BackColor = Color.Cornsilk
            NDN_Af.BackColor = Color.Cornsilk
            NDN_Aw.BackColor = Color.Cornsilk
            NDN_tw.BackColor = Color.Cornsilk
        End If
    End Sub
    Private Sub NDN_F_ValueChanged(sender As Object, e As EventArgs) Handles NDN_F.ValueChanged

    End Sub

End Class
