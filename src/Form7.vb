Partial Public Class Form7
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' ShowDialog blocks this form until the section window is closed.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        frmSechenie.ShowDialog()
    End Sub


    ''' <summary>
    ''' Flashes the five section fields between two colours on each tick, then restores Cornsilk,
    ''' as Form6 does after a section is applied.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' ibln alternates the colour on each tick; ibln and iTick are shared with the other forms'
        ' flashing timers.
        ibln = Not ibln
        iTick = iTick + 1
        N_Wx.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_h.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Tw.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Tf.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        N_Bf.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)

        ' iTick is reset to 1, not 0, so a later run that starts from this value reaches 10 after
        ' nine ticks (2, 3, … 10).
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            N_Wx.BackColor = Color.Cornsilk
            N_h.BackColor = Color.Cornsilk
            N_Tw.BackColor = Color.Cornsilk
            N_Tf.BackColor = Color.Cornsilk
            N_Bf.BackColor = Color.Cornsilk
        End If
    End Sub


#Region "Кнопки"

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        R_007()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' The report is filled and its caption set before ShowDialog, which blocks until the
        ' report window is closed.
        Zapolnenie_Otcheta_007()
        frmReport.Text = "007. Проверка общей устойчивости балки 2-го и 3-го классов"
        frmReport.ShowDialog()
    End Sub

#End Region


End Class
