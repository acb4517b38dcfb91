' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class frmMail
    Inherits System.Windows.Forms.Form
End Class
