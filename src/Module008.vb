' Временная заготовка: расчет 008 пишется отдельно.
Module Module008
    Public Sub R_008()
    End Sub
    Public Sub Zapolnenie_Otcheta_008()
    End Sub
End Module
