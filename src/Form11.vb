''' <summary>
''' Form11 is one calculation form inside an MDI parent window: it collects input in numeric fields
''' and a class combo box, runs R_011 or builds a report, and can hand over to other calculation
''' forms. Every navigation button asks for confirmation, hides this form rather than closing it,
''' records the chosen calculation number in the shared NomerRascheta, and shows the target form
''' under MDIParent1. Most other handlers give visual feedback: green highlight on focus, Cornsilk
''' when focus leaves, and image swaps on hover. Timer1 and the shared ibln and iTick make the
''' geometry fields flash for a fixed number of ticks.
''' </summary>
Public Class Form11

#Region "Перемещение формы в начальное положение"
    'Перемещение формы в начальное положение если она на панели задач,
    'т.е. случай когда программа не на весь экран и происходит перемещение
    'панели задач. 
    Private Sub Form11_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The form is pinned to the top-left corner every time it becomes active, whatever
        ' position it had before.
        Me.Left = 0
        Me.Top = 0
    End Sub

    Private Sub Form11_LocationChanged(sender As Object, e As System.EventArgs) Handles MyBase.LocationChanged
        ' Any coordinate under 20, including a negative one, snaps to 0: Left = 15 becomes 0, and
        ' Left = -5 from a moved taskbar becomes 0. Setting Left raises LocationChanged again, but
        ' the value is then already 0, so the recursion stops after one pass.
        If Me.Left < 20 Then Me.Left = 0
        If Me.Top < 20 Then Me.Top = 0
    End Sub
#End Region

#Region "Обработчики нажатий основных кнопок"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Answering No leaves this form visible and NomerRascheta unchanged.
        Dim ASK_Perehod As MsgBoxResult = MsgBox("Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Переход к расчету")
        If ASK_Perehod = vbYes Then
            Me.Hide() 'Делаем текущую форму невидимой, т.к. к ней можно будет вернуться с помощью списка форм
            ' The number is written before the target form is shown, so it is already set when
            ' that form loads.
            NomerRascheta = 2
            ' MdiParent has to be set before Show so the form opens as a child inside MDIParent1
            ' and not as a separate top-level window.
            Form3.MdiParent = MDIParent1
            Form3.Show() 'прогрузка новой формы
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ASK_Perehod As MsgBoxResult = MsgBox("Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Переход к расчету")
        If ASK_Perehod = vbYes Then
            Me.Hide() 'Делаем текущую форму невидимой, т.к. к ней можно будет вернуться с помощью списка форм
            ' Same sequence as Button3, with calculation number 3 and frm003 as the target.
            NomerRascheta = 3
            frm003.MdiParent = MDIParent1
            frm003.Show() 'прогрузка новой формы
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ASK_Perehod As MsgBoxResult = MsgBox("Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Переход к расчету")
        If ASK_Perehod = vbYes Then
            Me.Hide() 'Делаем текущую форму невидимой, т.к. к ней можно будет вернуться с помощью списка форм
            ' Same sequence again, with calculation number 8 and Form8.
            NomerRascheta = 8
            Form8.MdiParent = MDIParent1
            Form8.Show() 'прогрузка новой формы
        End If
    End Sub
#End Region

#Region "Кнопка обновления результата"
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' In VB a string compared with Nothing is also true when it is empty, so an empty combo
        ' box text stops the calculation here.
        If CMB_Class.Text = Nothing Then
            MsgBox("Выберите класс балки!", vbCritical + vbOKOnly, "Ошибка")
        Else
            Call R_011()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The same class check as Button5, since the report runs R_011 first.
        If CMB_Class.Text = Nothing Then
            MsgBox("Выберите класс балки!", vbCritical + vbOKOnly, "Ошибка")
        Else
            ' The report is filled before the dialog opens, so frmReport shows the current inputs.
            Call Zapolnenie_Otcheta_011()
            frmReport.Text = "011. Проверка устойчивости сжатого пояса балки"
            ' ShowDialog is modal: this form waits until the report window is closed.
            frmReport.ShowDialog()
        End If
    End Sub
#End Region

#Region "Чекбокс"
    Private Sub CHK_Ugolok_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Ugolok.CheckedChanged
        ' Each change inverts the current Enabled state instead of reading CHK_Ugolok.Checked, so
        ' the two fields match the checkbox only if their designer Enabled state matches its
        ' initial Checked state. A change made from code flips them too.
        N_Aef.Enabled = Not (N_Aef.Enabled)
        N_t.Enabled = Not (N_t.Enabled)
    End Sub
#End Region

#Region "Поменять цвет комбо бокс"
#Region "Поменять цвет комбо бокс"
    ''' <summary>
    ''' Focus highlight: LightGreen while the control has focus, Cornsilk after it leaves. The input
    ''' fields below follow the same pattern.
    ''' </summary>
    Private Sub CMB_Class_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Class.GotFocus
        CMB_Class.BackColor = Color.LightGreen
    End Sub

    Private Sub CMB_Class_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMB_Class.LostFocus
        CMB_Class.BackColor = Color.Cornsilk
    End Sub
#End Region
#End Region

#Region "Поменять цвет фона при наведении на рисунок"

#Region "Ф-я смены цвета задника при курсоре над Pictbox"
    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        ' Hover feedback only: PictureBox2's background is green while the cursor is over it and
        ' white after it leaves.
        PictureBox2.BackColor = Color.LightGreen
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BackColor = Color.White
    End Sub
#End Region
#End Region

#Region "Исходные данные"

#Region "Смена рисунка при курсоре над PictureBox 23"
    Private Sub PictureBox23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox23.MouseEnter
        ' The image swaps while the cursor is over the picture, and the original is restored on
        ' leave.
        PictureBox23.Image = My.Resources.Resource1._01_2
    End Sub

    Private Sub PictureBox23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox23.MouseLeave
        PictureBox23.Image = My.Resources.Resource1._01_1
    End Sub
#End Region

#Region "Поменять цвет ячейки уст-я"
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

    Private Sub N_E_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_E.GotFocus
        N_E.BackColor = Color.LightGreen
    End Sub
    Private Sub N_E_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_E.LostFocus
        N_E.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_γc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_γc.GotFocus
        N_γc.BackColor = Color.LightGreen
    End Sub
    Private Sub N_γc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_γc.LostFocus
        N_γc.BackColor = Color.Cornsilk
    End Sub
#End Region

#End Region

#Region "Ячейки ввода"

    Private Sub N_Aef_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Aef.GotFocus
        N_Aef.BackColor = Color.LightGreen
    End Sub
    Private Sub N_Aef_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_Aef.LostFocus
        N_Aef.BackColor = Color.Cornsilk
    End Sub

    Private Sub N_t_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_t.GotFocus
        N_t.BackColor = Color.LightGreen
    End Sub
    Private Sub N_t_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles N_t.LostFocus
        N_t.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Each tick inverts ibln and increments iTick. The eight geometry fields alternate between
    ''' LightGreen and Yellow, and they return to Cornsilk on the tick where iTick reaches 10.
    ''' Starting from 1, the value left after each run, ticks raise iTick to 2 through 9 with
    ''' flashing, and the ninth tick reaches 10.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ibln = Not ibln
        iTick = iTick + 1
        For Each Pole As NumericUpDown In {N_Ix, N_h, N_Tf1, N_Tf2, N_Tw, N_Bf1, N_C, N_R}
            ' IIf evaluates both branches and returns Object, which works here because every
            ' branch is only a Color value.
            Pole.BackColor = IIf(iTick = 10, Color.Cornsilk, IIf(ibln = True, Color.LightGreen, Color.Yellow))
        Next
        ' Stopping the timer and setting iTick back to 1 lets the next enable of Timer1 repeat the
        ' same flash sequence.
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
        End If
    End Sub
#End Region

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        ' Each of the five controls is inverted on its own, so they toggle together only while
        ' they share one visibility state.
        PictureBox24.Visible = Not (PictureBox24.Visible)
        Label53.Visible = Not (Label53.Visible)
        Button3.Visible = Not (Button3.Visible)
        Button1.Visible = Not (Button1.Visible)
        Button4.Visible = Not (Button4.Visible)
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        ' Hides all five controls at once, so they share one visibility state again and the next
        ' PictureBox23 click shows them all together.
        Label53.Visible = False
        PictureBox24.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button1.Visible = False
    End Sub

#Region "Обработчики PictureBox27 и 33"
#Region "Нормативные и расчетные сопротивления (МПа) "
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        ' The reference image and its caption go together to Show_Help_Form, which opens the
        ' strength table for the steel inputs.
        Call Show_Help_Form(My.Resources.Resource1._002_Ry, "СП16.13330.2017 - Таблица В.3 - Нормативные и расчетные сопротивления при растяжении, сжатии и изгибе листового, широкополосного универсального, сортового проката и труб")
    End Sub
#End Region

#Region "'Коэффициенты условий работы элементов. СП16.13330.2017 - Таблица 1"
    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        ' Same help mechanism as PictureBox27, with the table of working-condition factors.
        Call Show_Help_Form(My.Resources.Resource1._002_Gc, "СП16.13330.2017 - Таблица 1 - Коэффициенты условий работы элементов конструкций и соединений")
    End Sub

    Private Sub PictureBox27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseEnter
        ' The two help icons swap to the alternate question-mark image on hover and return to the
        ' default on leave.
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox27_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseLeave
        PictureBox27.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub PictureBox33_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox33.MouseEnter
        PictureBox33.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox33.MouseLeave
        PictureBox33.Image = My.Resources.Resource1.sign_question_icon
    End Sub
#End Region

#End Region

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Opens frmSechenie modally, so this form is blocked until that window closes.
        frmSechenie.ShowDialog()
    End Sub
End Class
