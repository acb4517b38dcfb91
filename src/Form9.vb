' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class Form9
    Inherits System.Windows.Forms.Form
    Friend WithEvents Label10 As New System.Windows.Forms.Label
    Friend WithEvents Label65 As New System.Windows.Forms.Label
    Friend WithEvents Label66 As New System.Windows.Forms.Label
    Friend WithEvents N_Bf1 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Bf2 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_C As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_E As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Ix As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Mx As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Qx As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_R As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Ryf As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Ryw As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Tf As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Tw As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_h As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_γc As New System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As New System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As New System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As New System.Windows.Forms.Timer
End Class
