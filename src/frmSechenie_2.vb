''' <summary>
''' "Характеристики параметрических сечений": открывает окно выбора сечения frmSechenie без
''' расчета. Пока оно открыто, NomerRascheta = 0, поэтому "Применить к расчету" ничего не
''' копирует; потом прежний номер возвращается, и выбор сечения в открытых расчетах работает.
''' </summary>
Public Class frmSechenie_2
    Inherits System.Windows.Forms.Form

    Private Sub frmSechenie_2_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim NomerRascheta_Prezhniy As Byte = NomerRascheta
        Me.Hide()
        NomerRascheta = 0
        frmSechenie.ShowDialog()
        NomerRascheta = NomerRascheta_Prezhniy
        Me.Close()
    End Sub
End Class
