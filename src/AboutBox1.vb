' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class AboutBox1
    Inherits System.Windows.Forms.Form
End Class
