' Временная заготовка: объявляет члены, которые использует остальной код.
Public Class Form10
    Inherits System.Windows.Forms.Form
    Friend WithEvents CHK_FLoc As New System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Frikcion As New System.Windows.Forms.CheckBox
    Friend WithEvents CHK_OpiraniePlit As New System.Windows.Forms.CheckBox
    Friend WithEvents CHK_PodvijnayaNagruzka As New System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Ugolok As New System.Windows.Forms.CheckBox
    Friend WithEvents CMB_Class As New System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As New System.Windows.Forms.Label
    Friend WithEvents Label66 As New System.Windows.Forms.Label
    Friend WithEvents Label72 As New System.Windows.Forms.Label
    Friend WithEvents ListView1 As New System.Windows.Forms.ListView
    Friend WithEvents N_Bf1 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Bf2 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_C As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_E As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Ix As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Lef As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Mx As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_R As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Ry As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_S As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Tf1 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Tf2 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_Tw As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_h As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_h1 As New System.Windows.Forms.NumericUpDown
    Friend WithEvents N_γc As New System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As New System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton1 As New System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As New System.Windows.Forms.RadioButton
    Friend WithEvents Timer1 As New System.Windows.Forms.Timer
End Class
