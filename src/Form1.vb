' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class Form1
    Inherits System.Windows.Forms.Form
    Friend WithEvents ImageList1 As New System.Windows.Forms.ImageList
    Friend WithEvents Label10 As New System.Windows.Forms.Label
    Friend WithEvents Label16 As New System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox4 As New System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As New System.Windows.Forms.Timer
End Class
