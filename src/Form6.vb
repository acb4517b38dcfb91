' Collects input for the stability check of a symmetric-section class-1 beam and gates every
' action behind input validation. Three combo boxes form a cascade: choosing the beam type
' repopulates the fixing-type list, and choosing the fixing type repopulates the load-kind list,
' each step re-enabling only the next box. Button5 validates and calls R_006, while Button2
' validates the same way and then fills and modally shows frmReport. Timer1 uses the shared ibln
' and iTick fields to blink the section-property inputs. Button1 and PictureBox21 hide this form,
' set NomerRascheta and show another form inside MDIParent1.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every activation, including each return from another form, so it pins the form to
    ''' the top-left corner and re-derives which dependent combo boxes are usable from the current
    ''' selections. In VB a String compared with Nothing is equal when it is empty, so an empty box
    ''' counts as unchosen.
    ''' </summary>
    Private Sub Form6_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Left = 0
        Me.Top = 0

        ' The fixing box is usable only once a beam type has text, and the load box only once a
        ' fixing type has text; grey marks the locked boxes and Cornsilk the open ones.
        CMB_Tip_Zakrep.Enabled = IIf(CMB_Tip_Balki.Text = Nothing, False, True)
        CMB_Tip_Zakrep.BackColor = IIf(CMB_Tip_Balki.Text = Nothing, Color.Gainsboro, Color.Cornsilk)
        CMB_Vid_Nagr.Enabled = IIf(CMB_Tip_Zakrep.Text = Nothing, False, True)
        CMB_Vid_Nagr.BackColor = IIf(CMB_Tip_Zakrep.Text = Nothing, Color.Gainsboro, Color.Cornsilk)

    End Sub

    ''' <summary>
    ''' Snaps the form to the screen edge when it is dragged within 20 pixels of it; for example
    ''' Left = 15 becomes 0, while Left = 20 stays. Negative positions also snap to 0.
    ''' </summary>
    Private Sub Form6_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

        If Me.Left < 20 Then
            Me.Left = 0
        End If
        If Me.Top < 20 Then
            Me.Top = 0
        End If

    End Sub


    ''' <summary>
    ''' Flips each control's state rather than setting it from CheckBox1.Checked, so the inputs for
    ''' a and t stay matched to the box only if their designer states match its initial checked
    ''' state. Button5 and Button2 apply the extra hole checks only while the box is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        N_a.Enabled = Not N_a.Enabled
        N_t.Enabled = Not N_t.Enabled
        PictureBox14.Visible = Not PictureBox14.Visible
        PictureBox15.Visible = Not PictureBox15.Visible
        Label17.Enabled = Not Label17.Enabled
        Label28.Enabled = Not Label28.Enabled

    End Sub


    ''' <summary>
    ''' Each input highlights LightGreen while focused and returns to Cornsilk on leaving; the same
    ''' pattern repeats below for every combo box and numeric field.
    ''' </summary>
    Private Sub CMB_Tip_Balki_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Tip_Balki.GotFocus
        CMB_Tip_Balki.BackColor = Color.LightGreen
    End Sub
    Private Sub CMB_Tip_Balki_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Tip_Balki.LostFocus
        CMB_Tip_Balki.BackColor = Color.Cornsilk
    End Sub
    ''' <summary>
    ''' A new beam type invalidates everything below it, so the fixing list is rebuilt and the load
    ''' box is locked until a fixing type is chosen again.
    ''' </summary>
    Private Sub CMB_Tip_Balki_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Tip_Balki.SelectedIndexChanged
        CMB_Tip_Zakrep.Enabled = True
        CMB_Tip_Zakrep.BackColor = Color.Cornsilk
        CMB_Vid_Nagr.Enabled = False
        CMB_Vid_Nagr.BackColor = Color.Gainsboro

        CMB_Tip_Zakrep.Items.Clear()

        ' Only the cantilever type gets the two cantilever fixing options; any other text,
        ' including an empty one, gets the three span options. The exact strings matter, because
        ' CMB_Tip_Zakrep_SelectedIndexChanged matches on them.
        If CMB_Tip_Balki.Text = "Консольная" Then

            CMB_Tip_Zakrep.Items.Add("Без закреплений консоли")
            CMB_Tip_Zakrep.Items.Add("Имеется закрепление")

        Else

            CMB_Tip_Zakrep.Items.Add("Без закреплений")
            CMB_Tip_Zakrep.Items.Add("Одно в середине пролета")
            CMB_Tip_Zakrep.Items.Add("Два и более")

        End If
    End Sub

    Private Sub CMB_Tip_Zakrep_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Tip_Zakrep.GotFocus
        CMB_Tip_Zakrep.BackColor = Color.LightGreen
    End Sub
    Private Sub CMB_Tip_Zakrep_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Tip_Zakrep.LostFocus
        CMB_Tip_Zakrep.BackColor = Color.Cornsilk
    End Sub
    ''' <summary>
    ''' Rebuilds the load-kind list from the chosen fixing text. Both cantilever fixing options
    ''' share one list, and the two span options with no fixing or one midspan fixing get their own
    ''' lists.
    ''' </summary>
    Private Sub CMB_Tip_Zakrep_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Tip_Zakrep.SelectedIndexChanged
        CMB_Vid_Nagr.Enabled = True
        CMB_Vid_Nagr.BackColor = Color.Cornsilk
        CMB_Vid_Nagr.Items.Clear()

        If CMB_Tip_Zakrep.Text = "Без закреплений консоли" Or CMB_Tip_Zakrep.Text = "Имеется закрепление" Then

            CMB_Vid_Nagr.Items.Add("Сосредоточенная на конце консоли")
            CMB_Vid_Nagr.Items.Add("Равномерно-распределенная")

        ElseIf CMB_Tip_Zakrep.Text = "Без закреплений" Then

            CMB_Vid_Nagr.Items.Add("Сосредоточенная")
            CMB_Vid_Nagr.Items.Add("Равномерно-распределенная")

        ElseIf CMB_Tip_Zakrep.Text = "Одно в середине пролета" Then

            CMB_Vid_Nagr.Items.Add("Сосредоточенная в середине")
            CMB_Vid_Nagr.Items.Add("Сосредоточенная в четверти")
            CMB_Vid_Nagr.Items.Add("Равномерно-распределенная")

        Else

            CMB_Vid_Nagr.Items.Add("Любая нагрузка")

        End If
    End Sub


#Region "PictureBox"

    ''' <summary>
    ''' PictureBox2 highlights on hover; clicking it opens frmSechenie.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.BackColor = Color.LightGreen
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub


#End Region


#Region "N_..._GotFocus & LostFocus"

    Private Sub N_a_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_a.GotFocus
        N_a.BackColor = Color.LightGreen
    End Sub
    Private Sub N_a_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_a.LostFocus
        N_a.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_t_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_t.GotFocus
        N_t.BackColor = Color.LightGreen
    End Sub
    Private Sub N_t_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_t.LostFocus
        N_t.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_Mx_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Mx.GotFocus
        N_Mx.BackColor = Color.LightGreen
    End Sub
    Private Sub N_Mx_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Mx.LostFocus
        N_Mx.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_My_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_My.GotFocus
        N_My.BackColor = Color.LightGreen
    End Sub
    Private Sub N_My_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_My.LostFocus
        N_My.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_Bw_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Bw.GotFocus
        N_Bw.BackColor = Color.LightGreen
    End Sub
    Private Sub N_Bw_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Bw.LostFocus
        N_Bw.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_Ry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Ry.GotFocus
        N_Ry.BackColor = Color.LightGreen
    End Sub
    Private Sub N_Ry_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Ry.LostFocus
        N_Ry.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_E_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_E.GotFocus
        N_E.BackColor = Color.LightGreen
    End Sub
    Private Sub N_E_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_E.LostFocus
        N_E.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_Yc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Yc.GotFocus
        N_Yc.BackColor = Color.LightGreen
    End Sub
    Private Sub N_Yc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Yc.LostFocus
        N_Yc.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_δ1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_δ1.GotFocus
        N_δ1.BackColor = Color.LightGreen
    End Sub
    Private Sub N_δ1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_δ1.LostFocus
        N_δ1.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_δ2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_δ2.GotFocus
        N_δ2.BackColor = Color.LightGreen
    End Sub
    Private Sub N_δ2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_δ2.LostFocus
        N_δ2.BackColor = Color.Cornsilk
    End Sub
    Private Sub N_Lef_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Lef.GotFocus
        N_Lef.BackColor = Color.LightGreen
    End Sub
    Private Sub N_Lef_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Lef.LostFocus
        N_Lef.BackColor = Color.Cornsilk
    End Sub

#End Region


#Region "CMB_Mesto_Nagruzki & CMB_Vid_Nagr _GotFocus & LostFocus"

    Private Sub CMB_Mesto_Nagruzki_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Mesto_Nagruzki.GotFocus
        CMB_Mesto_Nagruzki.BackColor = Color.LightGreen
    End Sub
    Private Sub CMB_Mesto_Nagruzki_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Mesto_Nagruzki.LostFocus
        CMB_Mesto_Nagruzki.BackColor = Color.Cornsilk
    End Sub

    Private Sub CMB_Vid_Nagr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Vid_Nagr.GotFocus
        CMB_Vid_Nagr.BackColor = Color.LightGreen
    End Sub
    Private Sub CMB_Vid_Nagr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Vid_Nagr.LostFocus
        CMB_Vid_Nagr.BackColor = Color.Cornsilk
    End Sub

#End Region


    ''' <summary>
    ''' Runs the calculation only after validation. All four combo boxes must have text in both
    ''' branches, and the checked branch adds geometric checks on the a and t inputs.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If CheckBox1.Checked = True Then


            ' Rejects the input when 2·a is not below the clear web height h − 2·Tf, or when half
            ' of (t − Tw) is not below a or below Bf. Example: h = 400 and Tf = 12 leave 376, so a
            ' = 190 fails (380 ≥ 376) and a = 180 passes; t = 20 with Tw = 8 gives 6, which must
            ' be below both a and Bf. Because Or evaluates every operand, all comparisons run even
            ' when a box is empty.
            If CMB_Mesto_Nagruzki.Text = Nothing Or CMB_Tip_Balki.Text = Nothing Or _
               CMB_Tip_Zakrep.Text = Nothing Or CMB_Vid_Nagr.Text = Nothing Or N_a.Value * 2 >= N_h.Value - 2 * N_Tf.Value Or _
                (N_t.Value - N_Tw.Value) / 2 >= N_a.Value Or (N_t.Value - N_Tw.Value) / 2 >= N_Bf.Value Then

                MsgBox("Какие-либо данные не введены, либо введены некорректно!", MsgBoxStyle.Critical, "Ошибка!")

            Else

                ' The same R_006 call appears in both branches; only the validation differs.
                R_006()

            End If

        Else


            If CMB_Mesto_Nagruzki.Text = Nothing Or CMB_Tip_Balki.Text = Nothing Or _
               CMB_Tip_Zakrep.Text = Nothing Or CMB_Vid_Nagr.Text = Nothing Then

                MsgBox("Какие-либо данные не введены, либо введены некорректно!", MsgBoxStyle.Critical, "Ошибка!")

            Else

                R_006()

            End If

        End If

    End Sub


    ''' <summary>
    ''' Each tick flips ibln and counts in iTick, alternating the ten section-property fields
    ''' between LightGreen and Yellow so that they blink together.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ibln = Not ibln
        iTick = iTick + 1
        N_Wcx.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Wcy.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Wcw.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Ix.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Iy.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_It.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_h.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Tw.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Tf.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Bf.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)

        ' Stops the blink, restores Cornsilk and resets iTick to 1. Because iTick is incremented
        ' before this test, a later run starting from 1 stops after nine ticks (2 through 10).
        ' ibln keeps its last value between runs.
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            N_Wcx.BackColor = Color.Cornsilk
            N_Wcy.BackColor = Color.Cornsilk
            N_Wcw.BackColor = Color.Cornsilk
            N_Ix.BackColor = Color.Cornsilk
            N_Iy.BackColor = Color.Cornsilk
            N_It.BackColor = Color.Cornsilk
            N_h.BackColor = Color.Cornsilk
            N_Tw.BackColor = Color.Cornsilk
            N_Tf.BackColor = Color.Cornsilk
            N_Bf.BackColor = Color.Cornsilk
        End If
    End Sub


#Region "Кнопки помощи"

    ''' <summary>
    ''' Switches to the bimoment calculation. The form is hidden rather than closed, so its inputs
    ''' survive, and NomerRascheta = 1 is set before Form1 is shown as an MDI child of MDIParent1.
    ''' </summary>
    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Dim sr As String = "Перейти к расчету бимомента? Текущий расчет будет свернут, к нему можно будет вернуться позднее."

        If MsgBox(sr, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Переход к расчету") = MsgBoxResult.Yes Then
            Me.Hide()
            NomerRascheta = 1
            Form1.MdiParent = MDIParent1
            Form1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens the help form with a resource image and a caption naming the design-resistance table
    ''' it shows.
    ''' </summary>
    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        Show_Help_Form(My.Resources.Resource1._002_Ry, "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления при растяжении, сжатии и изгибе листового, широкополосного универсального, сортового проката и труб")
    End Sub

    ''' <summary>
    ''' Opens the help form with the image and caption for the table of working-condition
    ''' coefficients.
    ''' </summary>
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        Show_Help_Form(My.Resources.Resource1._002_Gc, "СП16.13330.2017 - Таблица 1 - Коэффициенты условий работы элементов конструкций и соединений")
    End Sub


    ''' <summary>
    ''' Builds the explanation of δ₁ and δ₂ as the text content of an XElement, one added string per
    ''' line with line feeds between them. Example: Wcy = 100 and Wcyn = 80 give δ₁ = 1.25.
    ''' </summary>
    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        Dim ansDel As XElement = <Code></Code>
        ansDel.Add("Коэффициенты δ₁ и δ₂ показывают во сколько раз" & vbLf)
        ansDel.Add("момент сопротивления сечения ""нетто"" (при наличии отверстий)" & vbLf)
        ansDel.Add("меньше момента сопротивления сечения ""брутто"" соответственно" & vbLf)
        ansDel.Add("относительно оси Y и оси X, т.е. δ₁ = Wcy/Wcyn, δ₂ = Wcx/Wcxn")

        MsgBox(ansDel, MsgBoxStyle.Information, "Информация")
    End Sub

    ''' <summary>
    ''' The help icons swap to a highlighted image on hover and back on leave; the same pair repeats
    ''' for PictureBox18, PictureBox28 and PictureBox32.
    ''' </summary>
    Private Sub PictureBox21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseEnter
        PictureBox21.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseLeave
        PictureBox21.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseEnter
        PictureBox18.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseLeave
        PictureBox18.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseEnter
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseLeave
        PictureBox28.Image = My.Resources.Resource1.sign_question_icon
    End Sub
    Private Sub PictureBox32_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseEnter
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon2
    End Sub
    Private Sub PictureBox32_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseLeave
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon
    End Sub


#End Region


#Region "Кнопки"

    ''' <summary>
    ''' Validates exactly as Button5_Click does, so both copies of the rules must change together.
    ''' On success it fills the report, sets the report caption and shows frmReport modally.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click

        If CheckBox1.Checked = True Then


            If CMB_Mesto_Nagruzki.Text = Nothing Or CMB_Tip_Balki.Text = Nothing Or _
               CMB_Tip_Zakrep.Text = Nothing Or CMB_Vid_Nagr.Text = Nothing Or N_a.Value * 2 >= N_h.Value - 2 * N_Tf.Value Or _
                (N_t.Value - N_Tw.Value) / 2 >= N_a.Value Or (N_t.Value - N_Tw.Value) / 2 >= N_Bf.Value Then

                MsgBox("Какие-либо данные не введены, либо введены некорректно!", MsgBoxStyle.Critical, "Ошибка!")

            Else

                ' Zapolnenie_Otcheta_006 must run before ShowDialog, so the modal report opens
                ' already filled.
                Zapolnenie_Otcheta_006()
                frmReport.Text = "006. Проверка общей устойчивости балки 1-го класса (симметричное сечение)"
                frmReport.ShowDialog()

            End If

        Else


            If CMB_Mesto_Nagruzki.Text = Nothing Or CMB_Tip_Balki.Text = Nothing Or _
               CMB_Tip_Zakrep.Text = Nothing Or CMB_Vid_Nagr.Text = Nothing Then

                MsgBox("Какие-либо данные не введены, либо введены некорректно!", MsgBoxStyle.Critical, "Ошибка!")

            Else

                Zapolnenie_Otcheta_006()
                frmReport.Text = "006. Проверка общей устойчивости балки 1-го класса (симметричное сечение)"
                frmReport.ShowDialog()

            End If

        End If

    End Sub

    ''' <summary>
    ''' The toggle picture swaps between two resource images on hover.
    ''' </summary>
    Private Sub PictureBox23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox23.MouseEnter
        PictureBox23.Image = My.Resources.Resource1._01_2
    End Sub
    Private Sub PictureBox23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox23.MouseLeave
        PictureBox23.Image = My.Resources.Resource1._01_1
    End Sub
    ''' <summary>
    ''' Toggles the three controls together. They stay in step only while they share one visibility
    ''' state, which PictureBox24_Click keeps by hiding all three at once.
    ''' </summary>
    Private Sub PictureBox23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox23.Click
        PictureBox24.Visible = Not PictureBox24.Visible
        Label53.Visible = Not Label53.Visible
        Button1.Visible = Not Button1.Visible
    End Sub
    Private Sub PictureBox24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox24.Click
        Label53.Visible = False
        PictureBox24.Visible = False
        Button1.Visible = False
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        frmSechenie.ShowDialog()
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.Image = My.Resources.Resource1.forward2
    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.Image = My.Resources.Resource1.forward
    End Sub
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.Image = My.Resources.Resource1.forward22
    End Sub
    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.Image = My.Resources.Resource1.forward11
    End Sub
    ''' <summary>
    ''' Works like PictureBox21_Click, but sets NomerRascheta = 2 and shows Form3 as an MDI child of
    ''' MDIParent1, leaving this form hidden so that its inputs remain when it is shown again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim sr As String = "Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее."

        If MsgBox(sr, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Переход к расчету") = MsgBoxResult.Yes Then
            Me.Hide()
            NomerRascheta = 2
            Form3.MdiParent = MDIParent1
            Form3.Show()
        End If

    End Sub


#End Region


End Class
