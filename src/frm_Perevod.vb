Public Class frm_Perevod

    ''' <summary>
    ''' Единицы каждой величины: первая - та, в которой программа ведет расчет, вторая - СИ.
    ''' Множитель переводит первую во вторую; как во всех модулях, 1 т/см² = 98.1 МПа, 1 т = 9.81 кН.
    ''' </summary>
    Private ReadOnly Edinicy()() As String = {New String() {"т", "кН"}, New String() {"т·м", "кН·м"}, New String() {"т/м", "кН/м"}, New String() {"т/см²", "МПа (Н/мм²)"}}
    Private ReadOnly Mnojitel() As Double = {9.81, 9.81, 9.81, 98.1}

    Private Sub CMB_Velichina_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_Velichina.SelectedIndexChanged
        CMB_Edinica.Items.Clear()
        CMB_Edinica.Items.AddRange(Edinicy(CMB_Velichina.SelectedIndex))
        CMB_Edinica.SelectedIndex = 0
    End Sub

    Private Sub Perevod(sender As Object, e As EventArgs) Handles CMB_Edinica.SelectedIndexChanged, N_Znachenie.ValueChanged
        Dim i As Integer = CMB_Velichina.SelectedIndex
        If i < 0 Or CMB_Edinica.SelectedIndex < 0 Then Exit Sub
        If CMB_Edinica.SelectedIndex = 0 Then
            Label4.Text = OKRUGLENIE(N_Znachenie.Value * Mnojitel(i)) & " " & Edinicy(i)(1)
        Else
            Label4.Text = OKRUGLENIE(N_Znachenie.Value / Mnojitel(i)) & " " & Edinicy(i)(0)
        End If
    End Sub

    Private Sub frm_Perevod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CMB_Velichina.SelectedIndex = 0
    End Sub
End Class
