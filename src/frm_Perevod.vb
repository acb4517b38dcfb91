' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class frm_Perevod
    Inherits System.Windows.Forms.Form
End Class
