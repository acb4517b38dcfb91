Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        R_001_Bimoment()
    End Sub

    ''' <summary>
    ''' Zapolnenie_Otcheta_001 recomputes the bimoment and fills the report before the caption is
    ''' set and the modal ShowDialog call blocks.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Zapolnenie_Otcheta_001()
        frmReport.Text = "001. Определение бимомента в балке"
        frmReport.ShowDialog()
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        frmSechenie.ShowDialog()
    End Sub

    ''' <summary>
    ''' Flashes the two fields frmSechenie fills, as Form6's Timer1_Tick does, then restores
    ''' Cornsilk after the tenth tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ibln = Not ibln
        iTick = iTick + 1
        NumericUpDown3.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)
        NumericUpDown4.BackColor = IIf(ibln = True, Color.LightGreen, Color.Yellow)

        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1
            NumericUpDown3.BackColor = Color.Cornsilk
            NumericUpDown4.BackColor = Color.Cornsilk
        End If
    End Sub

End Class
