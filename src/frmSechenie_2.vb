' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class frmSechenie_2
    Inherits System.Windows.Forms.Form
End Class
