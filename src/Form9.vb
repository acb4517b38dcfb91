Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        R_009()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The report is filled and its title set before the dialog opens, so it shows the
        ' current inputs. ShowDialog blocks until the report window is closed.
        Zapolnenie_Otcheta_009()
        frmReport.Text = "009. Проверка устойчивости стенки балки 2-го и 3-го классов"
        frmReport.ShowDialog()
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        ' frmSechenie opens modally; its "Применить к расчету" fills this form's section fields.
        frmSechenie.ShowDialog()
    End Sub

    ''' <summary>
    ''' Flashes the section fields that frmSechenie has just filled between LightGreen and Yellow,
    ''' then restores Cornsilk. ibln and iTick are the shared globals of Module1.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ibln = Not ibln
        iTick += 1

        N_Ix.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_h.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Tf.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Tw.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Bf1.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_Bf2.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_C.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        N_R.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)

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

End Class
