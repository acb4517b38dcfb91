''' <summary>
''' Validates that a beam class is chosen before running the stiffener calculation R_010 or building
''' and showing its report in the modal frmReport. The section picture opens frmSechenie modally,
''' and Timer1 then flashes the section inputs it filled, using the shared ibln and iTick globals.
''' </summary>
Public Class Form10

#Region "Обработчики нажатий основных кнопок"
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' With =, VB treats Nothing as an empty string, so an empty class box also fails this
        ' check.
        If CMB_Class.Text = Nothing Then
            MsgBox("Выберите класс балки!", vbCritical + vbOKOnly, "Ошибка")
        Else
            Call R_010()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The same class check as Button5; the report reruns R_010 itself before it is shown.
        If CMB_Class.Text = Nothing Then
            MsgBox("Выберите класс балки!", vbCritical + vbOKOnly, "Ошибка")
        Else
            Zapolnenie_Otcheta_010()
            frmReport.Text = "010. Расчет ребер жесткости балки"
            frmReport.ShowDialog()
        End If
    End Sub
#End Region

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' ShowDialog blocks, so this handler returns only after the section window is closed.
        frmSechenie.ShowDialog()
    End Sub

    ''' <summary>
    ''' Flashes the nine section fields between two colours after frmSechenie has filled them,
    ''' then restores Cornsilk. ibln and iTick are the shared globals the other forms use.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Toggling each tick alternates the two colours on every field.
        ibln = Not ibln
        iTick = iTick + 1
        N_Ix.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_h.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Tf1.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Tf2.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Tw.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Bf1.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Bf2.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_C.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_R.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)

        ' iTick is reset to 1, so the next run starting from there flashes for nine ticks (2
        ' through 10) before stopping here.
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            ' Cornsilk is set after the last toggle, so the fields never stay green or yellow.
            N_Ix.BackColor = Color.Cornsilk
            N_h.BackColor = Color.Cornsilk
            N_Tf1.BackColor = Color.Cornsilk
            N_Tf2.BackColor = Color.Cornsilk
            N_Tw.BackColor = Color.Cornsilk
            N_Bf1.BackColor = Color.Cornsilk
            N_Bf2.BackColor = Color.Cornsilk
            N_C.BackColor = Color.Cornsilk
            N_R.BackColor = Color.Cornsilk
        End If
    End Sub
End Class
