' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class Form7
    Inherits System.Windows.Forms.Form
    Friend WithEvents CheckBox1 As New System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As New System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As New System.Windows.Forms.Label
    Friend WithEvents Label52 As New System.Windows.Forms.Label
    Friend WithEvents Label56 As New System.Windows.Forms.Label
    Friend WithEvents Label57 As New System.Windows.Forms.Label
    Friend WithEvents N_Bf As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_E As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Lef As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Mx As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Qx As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Ry As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Tf As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Tw As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Wx As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Yc As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Yf As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_h As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_δ2 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As New System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As New System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As New System.Windows.Forms.Timer
End Class
