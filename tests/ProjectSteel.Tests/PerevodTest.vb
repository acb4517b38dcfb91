Public Class PerevodTest

    ''' <summary>
    ''' Окно открывается из дерева (Узел17); каждая величина переводится в обе стороны по
    ''' множителю программы: 1 т = 9.81 кН, 1 т/см² = 98.1 МПа.
    ''' </summary>
    <Fact>
    Sub KajdayaVelichina_PerevoditsyaVObeStorony()
        OtkrytIzDereva("Узел17")
        Dim F As frm_Perevod = Formy.frm_Perevod
        Assert.Same(Formy.MDIParent1, F.MdiParent)
        ' величина, значение, единица (0 - расчетная, 1 - СИ), ожидаемый ответ (вручную)
        Dim Sluchai(,) As Object = {{0, 10D, 0, 98.1, " кН"}, {0, 98.1D, 1, 10.0, " т"},
                                    {1, 2D, 0, 19.62, " кН·м"}, {1, 19.62D, 1, 2.0, " т·м"},
                                    {2, 1.5D, 0, 14.715, " кН/м"}, {2, 14.715D, 1, 1.5, " т/м"},
                                    {3, 2.5D, 0, 245.25, " МПа (Н/мм²)"}, {3, 245D, 1, 2.4975, " т/см²"}}
        For i As Integer = 0 To Sluchai.GetUpperBound(0)
            F.CMB_Velichina.SelectedIndex = Sluchai(i, 0)
            F.CMB_Edinica.SelectedIndex = Sluchai(i, 2)
            F.N_Znachenie.Value = Sluchai(i, 1)
            Assert.Equal(CDbl(Sluchai(i, 3)).ToString() & Sluchai(i, 4), F.Label4.Text)
        Next
    End Sub

End Class
