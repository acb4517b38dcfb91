Imports System.Math
Module Module011

    ''' <summary>
    ''' Module fields persist between calls, keeping previous-run values until overwritten.
    ''' </summary>
    Private H As Single, Tw As Single, Tf1 As Single, Tf2 As Single, Bf1 As Single, Bf2 As Single
    Private CC As Single, RR As Single, Ix As Single, γc As Single, Lef As Single, Mx As Single
    Private M_y As Single, Ryw As Single, Ryf As Single, E As Single, Aef As Single, t As Single
    Private H_ef As Single, Bef As Single, λw As Single, λf As Single, λf1 As Single, λuf As Single
    Private λuf1 As Single, λuff As Single, λuff1 As Single, Wx As Single, Wy As Single
    ''' <summary>
    ''' Upper bound 4 gives five elements, indices 0 to 4.
    ''' </summary>
    Private α As Single, σс As Single, STR_Vnimanie(4) As String
    Sub R_011()

    End Sub
    Sub Zapolnenie_Otcheta_011()

    End Sub
    
End Module
