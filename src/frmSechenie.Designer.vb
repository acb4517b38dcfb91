Partial Class frmSechenie
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма (Form) переопределяет метод Dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'Дизайнер форм Windows Forms требует следующий метод
    'Можно изменять его с помощью дизайнера форм.  
    'Не изменяйте его в редакторе кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim a As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Размеры сечения", System.Windows.Forms.HorizontalAlignment.Center)
        Dim b As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Координаты характерных точек", System.Windows.Forms.HorizontalAlignment.Center)
        Dim d As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Геометрические характеристики", System.Windows.Forms.HorizontalAlignment.Center)
        Dim e As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Секториальные характеристики", System.Windows.Forms.HorizontalAlignment.Center)
        Dim f As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Прочее", System.Windows.Forms.HorizontalAlignment.Center)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Координата центра изгиба", "e", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Координата центра тяжести", "c", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "Площадь сечения", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Georgia", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "F", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, ""), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "см²")}, -1)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Изгибно-крутильная характеристика", "k", "", "1/см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Момент инерции относительно оси X", "Ix", "", "см⁴"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte)))
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Момент инерции относительно оси Y", "Iy", "", "см⁴"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte)))
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Момент сопротивления (минимальный) относительно оси X", "Wx", "", "см³"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Момент сопротивления (минимальный) относительно оси Y", "Wy", "", "см³"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Статический момент полусечения относительно оси X", "Sx", "", "см³"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Статический момент полусечения относительно оси Y", "Sy", "", "см³"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Радиус инерции сечения относительно оси X", "ix", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Радиус инерции сечения относительно оси Y", "iy", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Секториальная координата крайних точек контура", "ω₁", "", "см²"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Секториальная координата крайних точек контура", "ω₂", "", "см²"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Пластический момент сопротивления относительно оси X", "Wplx", "", "см³"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Пластический момент сопротивления относительно оси Y", "Wply", "", "см³"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Секториальный момент сопротивления 1", "Wω₁", "", "см⁴"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Секториальный момент сопротивления 2", "Wω₂", "", "см⁴"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Секториальный момент инерции", "Iω", "", "см⁶"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Момент инерции кручения", "It", "", "см⁴"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Расстояние от ц.т. сечения до крайней ядровой точки в положительном направлении оси X", "ax+", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Расстояние от ц.т. сечения до крайней ядровой точки в отрицательном направлении оси X", "ax-", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Расстояние от ц.т. сечения до крайней ядровой точки в положительном направлении оси Y", "ay+", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Расстояние от ц.т. сечения до крайней ядровой точки в отрицательном направлении оси Y", "ay-", "", "см"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "Высота сечения", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Georgia", 9.0!)), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "h", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "см")}, 0)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ширина полки", "b1", "", "см"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ширина полки", "b2", "", "см"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Толщина полки", "tf1", "", "см"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Толщина полки", "tf2", "", "см"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Толщина стенки", "tw", "", "см"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Радиус закругления края полки", "r", "", "см"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Радиус закругления с сопряжением со стенкой", "R", "", "см"}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Уклон полки", "i", "", ""}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Идентификатор сечения", "", "", ""}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Параметр А", "А", "", ""}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Параметр B", "В", "", ""}, 0, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Georgia", 9.0!))
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSechenie))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10Б1")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Б1")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Б2")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Б1")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Б2")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Б1")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Б2")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Б1")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Б2")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Б1")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25Б1")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25Б2")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Б1")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Б2")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Б1")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Б2")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Б1")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Б2")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45Б1")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45Б2")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Б1")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Б2")
        Dim TreeNode22_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Б3")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55Б1")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55Б2")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Б1")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Б2")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Б0")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Б1")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Б2")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр нормальный ( Б ) СТО АСЧМ 20-93", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode22_1, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52})
        Dim TreeNode1_01 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10Б1")
        Dim TreeNode1_02 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Б1")
        Dim TreeNode1_03 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Б2")
        Dim TreeNode1_04 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Б1")
        Dim TreeNode1_05 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Б2")
        Dim TreeNode1_06 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Б1")
        Dim TreeNode1_07 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Б2")
        Dim TreeNode1_08 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Б1")
        Dim TreeNode1_09 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Б2")
        Dim TreeNode1_10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Б1")
        Dim TreeNode33_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23Б1")
        Dim TreeNode34_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26Б1")
        Dim TreeNode35_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26Б2")
        Dim TreeNode1_11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Б1")
        Dim TreeNode1_12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Б2")
        Dim TreeNode1_13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Б1")
        Dim TreeNode1_14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Б2")
        Dim TreeNode1_15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Б1")
        Dim TreeNode1_16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Б2")
        Dim TreeNode1_17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45Б1")
        Dim TreeNode1_18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45Б2")
        Dim TreeNode1_19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Б1")
        Dim TreeNode1_20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Б2")
        Dim TreeNode1_21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55Б1")
        Dim TreeNode1_22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55Б2")
        Dim TreeNode1_23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Б1")
        Dim TreeNode1_24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Б2")
        Dim TreeNode1_25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Б1")
        Dim TreeNode1_26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Б2")
        Dim TreeNode36_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("80Б1")
        Dim TreeNode37_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("80Б2")
        Dim TreeNode38_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("90Б1")
        Dim TreeNode39_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("90Б2")
        Dim TreeNode40_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Б1")
        Dim TreeNode41_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Б2")
        Dim TreeNode42_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Б3")
        Dim TreeNode43_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Б4")
        Dim TreeNode32_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр нормальный ( Б ) ГОСТ 26020-83", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode1_01, TreeNode1_02, TreeNode1_03, TreeNode1_04, TreeNode1_05, TreeNode1_06, TreeNode1_07, TreeNode1_08, TreeNode1_09, TreeNode1_10, TreeNode33_1, TreeNode34_1, TreeNode35_1, TreeNode1_11, TreeNode1_12, TreeNode1_13, TreeNode1_14, TreeNode1_15, TreeNode1_16, TreeNode1_17, TreeNode1_18, TreeNode1_19, TreeNode1_20, TreeNode1_21, TreeNode1_22, TreeNode1_23, TreeNode1_24, TreeNode1_25, TreeNode1_26, TreeNode36_1, TreeNode37_1, TreeNode38_1, TreeNode39_1, TreeNode40_1, TreeNode41_1, TreeNode42_1, TreeNode43_1})
        Dim TreeNode45_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20К1", 1, 1)
        Dim TreeNode46_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20К2", 1, 1)
        Dim TreeNode47_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25К1", 1, 1)
        Dim TreeNode48_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25К2", 1, 1)
        Dim TreeNode222 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25К3", 1, 1)
        Dim TreeNode49_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30К1", 1, 1)
        Dim TreeNode50_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30К2", 1, 1)
        Dim TreeNode50_1_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30К3", 1, 1)
        Dim TreeNode51_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30К4", 1, 1)
        Dim TreeNode52_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35К1", 1, 1)
        Dim TreeNode53_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35К2", 1, 1)
        Dim TreeNode54_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К1", 1, 1)
        Dim TreeNode55_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К2", 1, 1)
        Dim TreeNode56_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К3", 1, 1)
        Dim TreeNode57_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К4", 1, 1)
        Dim TreeNode58_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К5", 1, 1)
        Dim TreeNode44_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр колонный ( К ) СТО АСЧМ 20-93", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode45_1, TreeNode46_1, TreeNode47_1, TreeNode48_1, TreeNode222, TreeNode49_1, TreeNode50_1, TreeNode50_1_1, TreeNode51_1, TreeNode52_1, TreeNode53_1, TreeNode54_1, TreeNode55_1, TreeNode56_1, TreeNode57_1, TreeNode58_1})
        Dim TreeNode301 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20К1", 1, 1)
        Dim TreeNode302 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20К2", 1, 1)
        Dim TreeNode305 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23К1", 1, 1)
        Dim TreeNode315 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23К2", 1, 1)
        Dim TreeNode307 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26К1", 1, 1)
        Dim TreeNode308 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26К2", 1, 1)
        Dim TreeNode309 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26К3", 1, 1)
        Dim TreeNode303 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30К1", 1, 1)
        Dim TreeNode304 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30К2", 1, 1)
        Dim TreeNode306 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30К3", 1, 1)
        Dim TreeNode310 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35К1", 1, 1)
        Dim TreeNode311 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35К2", 1, 1)
        Dim TreeNode312 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35К3", 1, 1)
        Dim TreeNode53_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К1", 1, 1)
        Dim TreeNode54_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К2", 1, 1)
        Dim TreeNode55_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К3", 1, 1)
        Dim TreeNode56_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К4", 1, 1)
        Dim TreeNode57_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40К5", 1, 1)
        Dim TreeNode300 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр колонный ( К ) ГОСТ 26020-83", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode301, TreeNode302, TreeNode305, TreeNode315, TreeNode307, TreeNode308, TreeNode309, TreeNode303, TreeNode304, TreeNode306, TreeNode310, TreeNode311, TreeNode312, TreeNode53_2, TreeNode54_2, TreeNode55_2, TreeNode56_2, TreeNode57_2})
        Dim TreeNode59_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Ш1", 2, 2)
        Dim TreeNode60_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("25Ш1", 2, 2)
        Dim TreeNode63_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Ш1", 2, 2)
        Dim TreeNode64_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Ш2", 2, 2)
        Dim TreeNode66_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Ш1", 2, 2)
        Dim TreeNode67_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Ш2", 2, 2)
        Dim TreeNode69_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Ш1", 2, 2)
        Dim TreeNode70_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Ш2", 2, 2)
        Dim TreeNode71_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45Ш1", 2, 2)
        Dim TreeNode72_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш1", 2, 2)
        Dim TreeNode73_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш2", 2, 2)
        Dim TreeNode74_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш3", 2, 2)
        Dim TreeNode75_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш4", 2, 2)
        Dim TreeNode76_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш1", 2, 2)
        Dim TreeNode77_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш2", 2, 2)
        Dim TreeNode81_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш3", 2, 2)
        Dim TreeNode82_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш4", 2, 2)
        Dim TreeNode83_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш1", 2, 2)
        Dim TreeNode84_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш2", 2, 2)
        Dim TreeNode85_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш3", 2, 2)
        Dim TreeNode86_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш4", 2, 2)
        Dim TreeNode87_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш5", 2, 2)
        Dim TreeNode88_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("80Ш1", 2, 2)
        Dim TreeNode89_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("80Ш2", 2, 2)
        Dim TreeNode90_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("90Ш1", 2, 2)
        Dim TreeNode91_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("90Ш2", 2, 2)
        Dim TreeNode92_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Ш1", 2, 2)
        Dim TreeNode93_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Ш2", 2, 2)
        Dim TreeNode94_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Ш3", 2, 2)
        Dim TreeNode95_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("100Ш4", 2, 2)
        Dim TreeNode58_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр широкополочный ( Ш ) СТО АСЧМ 20-93", 2, 2, New System.Windows.Forms.TreeNode() {TreeNode59_1, TreeNode60_1, TreeNode63_1, TreeNode64_1, TreeNode66_1, TreeNode67_1, TreeNode69_1, TreeNode70_1, TreeNode71_1, TreeNode72_1, TreeNode73_1, TreeNode74_1, TreeNode75_1, TreeNode76_1, TreeNode77_1, TreeNode81_1, TreeNode82_1, TreeNode83_1, TreeNode84_1, TreeNode85_1, TreeNode86_1, TreeNode87_1, TreeNode88_1, TreeNode89_1, TreeNode90_1, TreeNode91_1, TreeNode92_1, TreeNode93_1, TreeNode94_1, TreeNode95_1})
        Dim TreeNode2_01 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Ш1", 2, 2)
        Dim TreeNode98_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("23Ш1", 2, 2)
        Dim TreeNode99_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26Ш1", 2, 2)
        Dim TreeNode100_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26Ш2", 2, 2)
        Dim TreeNode2_02 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Ш1", 2, 2)
        Dim TreeNode2_03 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Ш2", 2, 2)
        Dim TreeNode2_04 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Ш3", 2, 2)
        Dim TreeNode2_05 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Ш1", 2, 2)
        Dim TreeNode2_06 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Ш2", 2, 2)
        Dim TreeNode2_07 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35Ш3", 2, 2)
        Dim TreeNode2_08 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Ш1", 2, 2)
        Dim TreeNode2_09 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Ш2", 2, 2)
        Dim TreeNode2_10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Ш3", 2, 2)
        Dim TreeNode2_11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш1", 2, 2)
        Dim TreeNode2_12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш2", 2, 2)
        Dim TreeNode2_13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш3", 2, 2)
        Dim TreeNode2_14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50Ш4", 2, 2)
        Dim TreeNode2_15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш1", 2, 2)
        Dim TreeNode2_16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш2", 2, 2)
        Dim TreeNode2_17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш3", 2, 2)
        Dim TreeNode2_18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60Ш4", 2, 2)
        Dim TreeNode2_19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш1", 2, 2)
        Dim TreeNode2_20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш2", 2, 2)
        Dim TreeNode2_21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш3", 2, 2)
        Dim TreeNode2_22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш4", 2, 2)
        Dim TreeNode2_23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("70Ш5", 2, 2)
        Dim TreeNode97_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр широкополочный ( Ш ) ГОСТ 26020-83", 2, 2, New System.Windows.Forms.TreeNode() {TreeNode2_01, TreeNode98_1, TreeNode99_1, TreeNode100_1, TreeNode2_02, TreeNode2_03, TreeNode2_04, TreeNode2_05, TreeNode2_06, TreeNode2_07, TreeNode2_08, TreeNode2_09, TreeNode2_10, TreeNode2_11, TreeNode2_12, TreeNode2_13, TreeNode2_14, TreeNode2_15, TreeNode2_16, TreeNode2_17, TreeNode2_18, TreeNode2_19, TreeNode2_20, TreeNode2_21, TreeNode2_22, TreeNode2_23})
        Dim TreeNode104_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24ДБ1", 3, 3)
        Dim TreeNode105_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27ДБ1", 3, 3)
        Dim TreeNode106_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("35ДБ1", 3, 3)
        Dim TreeNode107_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36ДБ1", 3, 3)
        Dim TreeNode108_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40ДБ1", 3, 3)
        Dim TreeNode109_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45ДБ1", 3, 3)
        Dim TreeNode110_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45ДБ2", 3, 3)
        Dim TreeNode103_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ДБ", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode104_1, TreeNode105_1, TreeNode106_1, TreeNode107_1, TreeNode108_1, TreeNode109_1, TreeNode110_1})
        Dim TreeNode112_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30ДШ1", 3, 3)
        Dim TreeNode113_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40ДШ1", 3, 3)
        Dim TreeNode114_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50ДШ1", 3, 3)
        Dim TreeNode111_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ДШ", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode112_1, TreeNode113_1, TreeNode114_1})
        Dim TreeNode101_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр дополнительной серии ( Д ) ГОСТ 26020-83", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode103_1, TreeNode111_1})
        Dim TreeNode116_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10", 4, 4)
        Dim TreeNode117_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12", 4, 4)
        Dim TreeNode118_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14", 4, 4)
        Dim TreeNode119_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16", 4, 4)
        Dim TreeNode120_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18", 4, 4)
        Dim TreeNode121_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20", 4, 4)
        Dim TreeNode122_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22", 4, 4)
        Dim TreeNode123_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24", 4, 4)
        Dim TreeNode124_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27", 4, 4)
        Dim TreeNode125_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30", 4, 4)
        Dim TreeNode126_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33", 4, 4)
        Dim TreeNode127_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36", 4, 4)
        Dim TreeNode128_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40", 4, 4)
        Dim TreeNode129_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45", 4, 4)
        Dim TreeNode130_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("50", 4, 4)
        Dim TreeNode131_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("55", 4, 4)
        Dim TreeNode132_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("60", 4, 4)
        Dim TreeNode115_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр с уклоном внутренних граней полок ГОСТ 8239-89", 4, 4, New System.Windows.Forms.TreeNode() {TreeNode116_1, TreeNode117_1, TreeNode118_1, TreeNode119_1, TreeNode120_1, TreeNode121_1, TreeNode122_1, TreeNode123_1, TreeNode124_1, TreeNode125_1, TreeNode126_1, TreeNode127_1, TreeNode128_1, TreeNode129_1, TreeNode130_1, TreeNode131_1, TreeNode132_1})
        Dim TreeNode135_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14С", 5, 5)
        Dim TreeNode136_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20С", 5, 5)
        Dim TreeNode137_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Са", 5, 5)
        Dim TreeNode138_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22С", 5, 5)
        Dim TreeNode139_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27С", 5, 5)
        Dim TreeNode140_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27Са", 5, 5)
        Dim TreeNode141_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36С", 5, 5)
        Dim TreeNode134_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Для автомобильной промышленности ( С )", 5, 5, New System.Windows.Forms.TreeNode() {TreeNode135_1, TreeNode136_1, TreeNode137_1, TreeNode138_1, TreeNode139_1, TreeNode140_1, TreeNode141_1})
        Dim TreeNode143_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18М", 5, 5)
        Dim TreeNode144_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24М", 5, 5)
        Dim TreeNode145_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30М", 5, 5)
        Dim TreeNode146_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36М", 5, 5)
        Dim TreeNode147_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("45М", 5, 5)
        Dim TreeNode142_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Для подвесных путей ( М )", 5, 5, New System.Windows.Forms.TreeNode() {TreeNode143_1, TreeNode144_1, TreeNode145_1, TreeNode146_1, TreeNode147_1})
        Dim TreeNode133_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Двутавр специальный ГОСТ 19425-74", 5, 5, New System.Windows.Forms.TreeNode() {TreeNode134_1, TreeNode142_1})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5П", 6, 6)
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6,5П", 6, 6)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("8П", 6, 6)
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10П", 6, 6)
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12П", 6, 6)
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14П", 6, 6)
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16П", 6, 6)
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16аП", 6, 6)
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18П", 6, 6)
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18аП", 6, 6)
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20П", 6, 6)
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22П", 6, 6)
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24П", 6, 6)
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27П", 6, 6)
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30П", 6, 6)
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33П", 6, 6)
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36П", 6, 6)
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40П", 6, 6)
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер с параллельными гранями полок ( П ) ГОСТ 8240-97", 6, 6, New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23})
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5У", 7, 7)
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6,5У", 7, 7)
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("8У", 7, 7)
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10У", 7, 7)
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12У", 7, 7)
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14У", 7, 7)
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16У", 7, 7)
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16аУ", 7, 7)
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18У", 7, 7)
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18аУ", 7, 7)
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20У", 7, 7)
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22У", 7, 7)
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24У", 7, 7)
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27У", 7, 7)
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30У", 7, 7)
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33У", 7, 7)
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36У", 7, 7)
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40У", 7, 7)
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер с уклоном внутренних граней полок ( У ) ГОСТ 8240-97", 7, 7, New System.Windows.Forms.TreeNode() {TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68, TreeNode69, TreeNode70, TreeNode71, TreeNode72, TreeNode73, TreeNode74, TreeNode75, TreeNode76, TreeNode77, TreeNode78, TreeNode79, TreeNode80})
        Dim TreeNode96 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5Э", 9, 9)
        Dim TreeNode97 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6,5Э", 9, 9)
        Dim TreeNode98 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("8Э", 9, 9)
        Dim TreeNode99 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10Э", 9, 9)
        Dim TreeNode100 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Э", 9, 9)
        Dim TreeNode101 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Э", 9, 9)
        Dim TreeNode102 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Э", 9, 9)
        Dim TreeNode103 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Э", 9, 9)
        Dim TreeNode104 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Э", 9, 9)
        Dim TreeNode105 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22Э", 9, 9)
        Dim TreeNode106 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24Э", 9, 9)
        Dim TreeNode107 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27Э", 9, 9)
        Dim TreeNode108 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Э", 9, 9)
        Dim TreeNode109 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33Э", 9, 9)
        Dim TreeNode110 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36Э", 9, 9)
        Dim TreeNode111 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Э", 9, 9)
        Dim TreeNode112 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер экономичный с параллельными гранями полок ( Э ) ГОСТ 8240-97", 9, 9, New System.Windows.Forms.TreeNode() {TreeNode96, TreeNode97, TreeNode98, TreeNode99, TreeNode100, TreeNode101, TreeNode102, TreeNode103, TreeNode104, TreeNode105, TreeNode106, TreeNode107, TreeNode108, TreeNode109, TreeNode110, TreeNode111})
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Л", 8, 8)
        Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Л", 8, 8)
        Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Л", 8, 8)
        Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Л", 8, 8)
        Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Л", 8, 8)
        Dim TreeNode90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22Л", 8, 8)
        Dim TreeNode91 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24Л", 8, 8)
        Dim TreeNode92 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27Л", 8, 8)
        Dim TreeNode93 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Л", 8, 8)
        Dim TreeNode94 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер легкой серии с параллельными гранями полок ( Л ) ГОСТ 8240-97", 8, 8, New System.Windows.Forms.TreeNode() {TreeNode85, TreeNode86, TreeNode87, TreeNode88, TreeNode89, TreeNode90, TreeNode91, TreeNode92, TreeNode93})
        Dim TreeNode113 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("8С", 10, 10)
        Dim TreeNode114 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14С", 10, 10)
        Dim TreeNode115 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Са", 10, 10)
        Dim TreeNode116 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16С", 10, 10)
        Dim TreeNode117 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Са", 10, 10)
        Dim TreeNode118 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18С", 10, 10)
        Dim TreeNode119 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Са", 10, 10)
        Dim TreeNode120 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Сб", 10, 10)
        Dim TreeNode121 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20С", 10, 10)
        Dim TreeNode122 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Са", 10, 10)
        Dim TreeNode123 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Сб", 10, 10)
        Dim TreeNode124 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24С", 10, 10)
        Dim TreeNode125 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26С", 10, 10)
        Dim TreeNode126 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("26Са", 10, 10)
        Dim TreeNode127 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30С", 10, 10)
        Dim TreeNode128 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Са", 10, 10)
        Dim TreeNode129 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Сб", 10, 10)
        Dim TreeNode130 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер специальный ( С ) ГОСТ 8240-97", 10, 10, New System.Windows.Forms.TreeNode() {TreeNode113, TreeNode114, TreeNode115, TreeNode116, TreeNode117, TreeNode118, TreeNode119, TreeNode120, TreeNode121, TreeNode122, TreeNode123, TreeNode124, TreeNode125, TreeNode126, TreeNode127, TreeNode128, TreeNode129})
        Dim TreeNode6_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5П", 6, 6)
        Dim TreeNode7_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6,5П", 6, 6)
        Dim TreeNode8_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("8П", 6, 6)
        Dim TreeNode9_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10П", 6, 6)
        Dim TreeNode10_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12П", 6, 6)
        Dim TreeNode11_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14П", 6, 6)
        Dim TreeNode12_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16П", 6, 6)
        Dim TreeNode13_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16аП", 6, 6)
        Dim TreeNode14_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18П", 6, 6)
        Dim TreeNode15_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18аП", 6, 6)
        Dim TreeNode16_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20П", 6, 6)
        Dim TreeNode17_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22П", 6, 6)
        Dim TreeNode18_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24П", 6, 6)
        Dim TreeNode19_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27П", 6, 6)
        Dim TreeNode20_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30П", 6, 6)
        Dim TreeNode21_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33П", 6, 6)
        Dim TreeNode22_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36П", 6, 6)
        Dim TreeNode23_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40П", 6, 6)
        Dim TreeNode24_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер с параллельными гранями полок ( П ) ГОСТ 8240-97", 6, 6, New System.Windows.Forms.TreeNode() {TreeNode6_1, TreeNode7_1, TreeNode8_1, TreeNode9_1, TreeNode10_1, TreeNode11_1, TreeNode12_1, TreeNode13_1, TreeNode14_1, TreeNode15_1, TreeNode16_1, TreeNode17_1, TreeNode18_1, TreeNode19_1, TreeNode20_1, TreeNode21_1, TreeNode22_2, TreeNode23_1})
        Dim TreeNode63_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5Э", 9, 9)
        Dim TreeNode64_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6,5Э", 9, 9)
        Dim TreeNode65_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("8Э", 9, 9)
        Dim TreeNode66_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10Э", 9, 9)
        Dim TreeNode67_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Э", 9, 9)
        Dim TreeNode68_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Э", 9, 9)
        Dim TreeNode69_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Э", 9, 9)
        Dim TreeNode70_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Э", 9, 9)
        Dim TreeNode71_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Э", 9, 9)
        Dim TreeNode72_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22Э", 9, 9)
        Dim TreeNode73_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24Э", 9, 9)
        Dim TreeNode74_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27Э", 9, 9)
        Dim TreeNode75_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Э", 9, 9)
        Dim TreeNode76_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("33Э", 9, 9)
        Dim TreeNode77_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("36Э", 9, 9)
        Dim TreeNode78_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("40Э", 9, 9)
        Dim TreeNode79_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер экономичный с параллельными гранями полок ( Э ) ГОСТ 8240-97", 9, 9, New System.Windows.Forms.TreeNode() {TreeNode63_2, TreeNode64_2, TreeNode65_2, TreeNode66_2, TreeNode67_2, TreeNode68_2, TreeNode69_2, TreeNode70_2, TreeNode71_2, TreeNode72_2, TreeNode73_2, TreeNode74_2, TreeNode75_2, TreeNode76_2, TreeNode77_2, TreeNode78_1})
        Dim TreeNode39_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("12Л", 8, 8)
        Dim TreeNode40_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("14Л", 8, 8)
        Dim TreeNode41_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("16Л", 8, 8)
        Dim TreeNode42_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("18Л", 8, 8)
        Dim TreeNode43_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("20Л", 8, 8)
        Dim TreeNode44_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("22Л", 8, 8)
        Dim TreeNode45_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("24Л", 8, 8)
        Dim TreeNode46_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("27Л", 8, 8)
        Dim TreeNode47_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("30Л", 8, 8)
        Dim TreeNode48_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Швеллер легкой серии с параллельными гранями полок ( Л ) ГОСТ 8240-97", 8, 8, New System.Windows.Forms.TreeNode() {TreeNode39_2, TreeNode40_2, TreeNode41_2, TreeNode42_2, TreeNode43_2, TreeNode44_2, TreeNode45_2, TreeNode46_2, TreeNode47_2})
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button_dv1 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.TreeView2 = New System.Windows.Forms.TreeView
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TreeView3 = New System.Windows.Forms.TreeView
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Button_param1 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        a.Header = "Размеры сечения"
        a.HeaderAlignment = System.Windows.Forms.HorizontalAlignment.Center
        a.Name = "ListViewGroup1"
        b.Header = "Координаты характерных точек"
        b.HeaderAlignment = System.Windows.Forms.HorizontalAlignment.Center
        b.Name = "ListViewGroup2"
        d.Header = "Геометрические характеристики"
        d.HeaderAlignment = System.Windows.Forms.HorizontalAlignment.Center
        d.Name = "ListViewGroup3"
        e.Header = "Секториальные характеристики"
        e.HeaderAlignment = System.Windows.Forms.HorizontalAlignment.Center
        e.Name = "ListViewGroup4"
        f.Header = "Прочее"
        f.HeaderAlignment = System.Windows.Forms.HorizontalAlignment.Center
        f.Name = "ListViewGroup5"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {a, b, d, e, f})
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        ListViewItem1.Group = b
        ListViewItem7.Group = b
        ListViewItem17.Group = d
        ListViewItem28.Group = e
        ListViewItem18.Group = d
        ListViewItem19.Group = d
        ListViewItem20.Group = d
        ListViewItem9.Group = d
        ListViewItem11.Group = d
        ListViewItem2.Group = d
        ListViewItem3.Group = d
        ListViewItem4.Group = d
        ListViewItem5.Group = e
        ListViewItem29.Group = e
        ListViewItem6.Group = d
        ListViewItem8.Group = d
        ListViewItem10.Group = e
        ListViewItem30.Group = e
        ListViewItem13.Group = e
        ListViewItem14.Group = e
        ListViewItem21.Group = b
        ListViewItem22.Group = b
        ListViewItem23.Group = b
        ListViewItem24.Group = b
        ListViewItem15.Group = a
        ListViewItem16.Group = a
        ListViewItem25.Group = a
        ListViewItem26.Group = a
        ListViewItem27.Group = a
        ListViewItem12.Group = a
        ListViewItem31.Group = a
        ListViewItem32.Group = a
        ListViewItem33.Group = a
        ListViewItem36.Group = f
        ListViewItem34.Group = a
        ListViewItem35.Group = a
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem7, ListViewItem17, ListViewItem28, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem9, ListViewItem11, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem29, ListViewItem6, ListViewItem8, ListViewItem10, ListViewItem30, ListViewItem13, ListViewItem14, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem15, ListViewItem16, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem12, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem36, ListViewItem34, ListViewItem35})
        Me.ListView1.Location = New System.Drawing.Point(686, 12)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(449, 618)
        Me.ListView1.SmallImageList = Me.ImageList2
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Параметр"
        Me.ColumnHeader1.Width = 175
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Обозначение"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Значение"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 120
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Ед.изм."
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 55
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "001_dv.png")
        Me.ImageList2.Images.SetKeyName(1, "002_dv.png")
        Me.ImageList2.Images.SetKeyName(2, "003_dv.png")
        Me.ImageList2.Images.SetKeyName(3, "004_dv.png")
        Me.ImageList2.Images.SetKeyName(4, "005_dv.png")
        Me.ImageList2.Images.SetKeyName(5, "006_dv.png")
        Me.ImageList2.Images.SetKeyName(6, "001_schv.png")
        Me.ImageList2.Images.SetKeyName(7, "002_schv.png")
        Me.ImageList2.Images.SetKeyName(8, "004_schv.png")
        Me.ImageList2.Images.SetKeyName(9, "003_schv.png")
        Me.ImageList2.Images.SetKeyName(10, "005_schv.png")
        Me.ImageList2.Images.SetKeyName(11, "forward.png")
        Me.ImageList2.Images.SetKeyName(12, "forward2.png")
        Me.ImageList2.Images.SetKeyName(13, "forward11.png")
        Me.ImageList2.Images.SetKeyName(14, "forward22.png")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = My.Resources.Resource1._000_Dvutavr
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 127)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Двутавр прокатный"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = My.Resources.Resource1._000_Dvut_nesimm
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(147, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 127)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Двутавр сварной"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = My.Resources.Resource1._000_Schvell
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(282, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(129, 127)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Швеллер прокатный"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = My.Resources.Resource1._000_Korob_schvell
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(417, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(129, 127)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Короб из швеллеров"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.TreeView1)
        Me.GroupBox1.Location = New System.Drawing.Point(900, 522)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(668, 485)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Двутавр прокатный"
        Me.GroupBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 406)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(653, 69)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(462, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 305)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(459, 326)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(93, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Свернуть список"
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.SystemColors.Control
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.FullRowSelect = True
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList2
        Me.TreeView1.ItemHeight = 20
        Me.TreeView1.Location = New System.Drawing.Point(6, 19)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Узел1"
        TreeNode1.Text = "10Б1"
        TreeNode25.Name = "Узел2"
        TreeNode25.Text = "12Б1"
        TreeNode26.Name = "Узел3"
        TreeNode26.Text = "12Б2"
        TreeNode27.Name = "Узел4"
        TreeNode27.Text = "14Б1"
        TreeNode28.Name = "Узел5"
        TreeNode28.Text = "14Б2"
        TreeNode29.Name = "Узел6"
        TreeNode29.Text = "16Б1"
        TreeNode30.Name = "Узел7"
        TreeNode30.Text = "16Б2"
        TreeNode31.Name = "Узел8"
        TreeNode31.Text = "18Б1"
        TreeNode32.Name = "Узел9"
        TreeNode32.Text = "18Б2"
        TreeNode33.Name = "Узел10"
        TreeNode33.Text = "20Б1"
        TreeNode34.Name = "Узел11"
        TreeNode34.Text = "25Б1"
        TreeNode35.Name = "Узел12"
        TreeNode35.Text = "25Б2"
        TreeNode36.Name = "Узел13"
        TreeNode36.Text = "30Б1"
        TreeNode37.Name = "Узел14"
        TreeNode37.Text = "30Б2"
        TreeNode38.Name = "Узел15"
        TreeNode38.Text = "35Б1"
        TreeNode39.Name = "Узел16"
        TreeNode39.Text = "35Б2"
        TreeNode40.Name = "Узел17"
        TreeNode40.Text = "40Б1"
        TreeNode41.Name = "Узел21"
        TreeNode41.Text = "40Б2"
        TreeNode42.Name = "Узел22"
        TreeNode42.Text = "45Б1"
        TreeNode43.Name = "Узел23"
        TreeNode43.Text = "45Б2"
        TreeNode44.Name = "Узел24"
        TreeNode44.Text = "50Б1"
        TreeNode45.Name = "Узел25"
        TreeNode45.Text = "50Б2"
        TreeNode22_1.Name = "Узел25_1"
        TreeNode22_1.Text = "50Б3"
        TreeNode46.Name = "Узел26"
        TreeNode46.Text = "55Б1"
        TreeNode47.Name = "Узел27"
        TreeNode47.Text = "55Б2"
        TreeNode48.Name = "Узел28"
        TreeNode48.Text = "60Б1"
        TreeNode49.Name = "Узел29"
        TreeNode49.Text = "60Б2"
        TreeNode50.Name = "Узел30"
        TreeNode50.Text = "70Б0"
        TreeNode51.Name = "Узел31"
        TreeNode51.Text = "70Б1"
        TreeNode52.Name = "Узел32"
        TreeNode52.Text = "70Б2"
        TreeNode2.ImageIndex = 0
        TreeNode2.Name = "Узел0"
        TreeNode2.SelectedImageIndex = 0
        TreeNode2.Text = "Двутавр нормальный ( Б ) СТО АСЧМ 20-93"
        TreeNode1_01.Name = "Узел0_01"
        TreeNode1_01.Text = "10Б1"
        TreeNode1_02.Name = "Узел0_02"
        TreeNode1_02.Text = "12Б1"
        TreeNode1_03.Name = "Узел0_03"
        TreeNode1_03.Text = "12Б2"
        TreeNode1_04.Name = "Узел0_04"
        TreeNode1_04.Text = "14Б1"
        TreeNode1_05.Name = "Узел0_05"
        TreeNode1_05.Text = "14Б2"
        TreeNode1_06.Name = "Узел0_06"
        TreeNode1_06.Text = "16Б1"
        TreeNode1_07.Name = "Узел0_07"
        TreeNode1_07.Text = "16Б2"
        TreeNode1_08.Name = "Узел0_08"
        TreeNode1_08.Text = "18Б1"
        TreeNode1_09.Name = "Узел0_09"
        TreeNode1_09.Text = "18Б2"
        TreeNode1_10.Name = "Узел0_10"
        TreeNode1_10.Text = "20Б1"
        TreeNode33_1.Name = "Узел33"
        TreeNode33_1.Text = "23Б1"
        TreeNode34_1.Name = "Узел34"
        TreeNode34_1.Text = "26Б1"
        TreeNode35_1.Name = "Узел35"
        TreeNode35_1.Text = "26Б2"
        TreeNode1_11.Name = "Узел0_11"
        TreeNode1_11.Text = "30Б1"
        TreeNode1_12.Name = "Узел0_12"
        TreeNode1_12.Text = "30Б2"
        TreeNode1_13.Name = "Узел0_13"
        TreeNode1_13.Text = "35Б1"
        TreeNode1_14.Name = "Узел0_14"
        TreeNode1_14.Text = "35Б2"
        TreeNode1_15.Name = "Узел0_15"
        TreeNode1_15.Text = "40Б1"
        TreeNode1_16.Name = "Узел0_16"
        TreeNode1_16.Text = "40Б2"
        TreeNode1_17.Name = "Узел0_17"
        TreeNode1_17.Text = "45Б1"
        TreeNode1_18.Name = "Узел0_18"
        TreeNode1_18.Text = "45Б2"
        TreeNode1_19.Name = "Узел0_19"
        TreeNode1_19.Text = "50Б1"
        TreeNode1_20.Name = "Узел0_20"
        TreeNode1_20.Text = "50Б2"
        TreeNode1_21.Name = "Узел0_21"
        TreeNode1_21.Text = "55Б1"
        TreeNode1_22.Name = "Узел0_22"
        TreeNode1_22.Text = "55Б2"
        TreeNode1_23.Name = "Узел0_23"
        TreeNode1_23.Text = "60Б1"
        TreeNode1_24.Name = "Узел0_24"
        TreeNode1_24.Text = "60Б2"
        TreeNode1_25.Name = "Узел0_25"
        TreeNode1_25.Text = "70Б1"
        TreeNode1_26.Name = "Узел0_26"
        TreeNode1_26.Text = "70Б2"
        TreeNode36_1.Name = "Узел36"
        TreeNode36_1.Text = "80Б1"
        TreeNode37_1.Name = "Узел37"
        TreeNode37_1.Text = "80Б2"
        TreeNode38_1.Name = "Узел38"
        TreeNode38_1.Text = "90Б1"
        TreeNode39_1.Name = "Узел39"
        TreeNode39_1.Text = "90Б2"
        TreeNode40_1.Name = "Узел40"
        TreeNode40_1.Text = "100Б1"
        TreeNode41_1.Name = "Узел41"
        TreeNode41_1.Text = "100Б2"
        TreeNode42_1.Name = "Узел42"
        TreeNode42_1.Text = "100Б3"
        TreeNode43_1.Name = "Узел43"
        TreeNode43_1.Text = "100Б4"
        TreeNode32_1.ImageIndex = 0
        TreeNode32_1.Name = "Узел32_1"
        TreeNode32_1.SelectedImageIndex = 0
        TreeNode32_1.Text = "Двутавр нормальный ( Б ) ГОСТ 26020-83"
        TreeNode45_1.ImageIndex = 1
        TreeNode45_1.Name = "Узел45"
        TreeNode45_1.SelectedImageIndex = 1
        TreeNode45_1.Text = "20К1"
        TreeNode46_1.ImageIndex = 1
        TreeNode46_1.Name = "Узел46"
        TreeNode46_1.SelectedImageIndex = 1
        TreeNode46_1.Text = "20К2"
        TreeNode47_1.ImageIndex = 1
        TreeNode47_1.Name = "Узел47"
        TreeNode47_1.SelectedImageIndex = 1
        TreeNode47_1.Text = "25К1"
        TreeNode48_1.ImageIndex = 1
        TreeNode48_1.Name = "Узел48"
        TreeNode48_1.SelectedImageIndex = 1
        TreeNode48_1.Text = "25К2"
        TreeNode222.ImageIndex = 1
        TreeNode222.Name = "Узел222"
        TreeNode222.SelectedImageIndex = 1
        TreeNode222.Text = "25К3"
        TreeNode49_1.ImageIndex = 1
        TreeNode49_1.Name = "Узел49"
        TreeNode49_1.SelectedImageIndex = 1
        TreeNode49_1.Text = "30К1"
        TreeNode50_1.ImageIndex = 1
        TreeNode50_1.Name = "Узел50"
        TreeNode50_1.SelectedImageIndex = 1
        TreeNode50_1.Text = "30К2"
        TreeNode50_1_1.ImageIndex = 1
        TreeNode50_1_1.Name = "Узел50_1"
        TreeNode50_1_1.SelectedImageIndex = 1
        TreeNode50_1_1.Text = "30К3"
        TreeNode51_1.ImageIndex = 1
        TreeNode51_1.Name = "Узел51"
        TreeNode51_1.SelectedImageIndex = 1
        TreeNode51_1.Text = "30К4"
        TreeNode52_1.ImageIndex = 1
        TreeNode52_1.Name = "Узел52"
        TreeNode52_1.SelectedImageIndex = 1
        TreeNode52_1.Text = "35К1"
        TreeNode53_1.ImageIndex = 1
        TreeNode53_1.Name = "Узел53"
        TreeNode53_1.SelectedImageIndex = 1
        TreeNode53_1.Text = "35К2"
        TreeNode54_1.ImageIndex = 1
        TreeNode54_1.Name = "Узел54"
        TreeNode54_1.SelectedImageIndex = 1
        TreeNode54_1.Text = "40К1"
        TreeNode55_1.ImageIndex = 1
        TreeNode55_1.Name = "Узел55"
        TreeNode55_1.SelectedImageIndex = 1
        TreeNode55_1.Text = "40К2"
        TreeNode56_1.ImageIndex = 1
        TreeNode56_1.Name = "Узел56"
        TreeNode56_1.SelectedImageIndex = 1
        TreeNode56_1.Text = "40К3"
        TreeNode57_1.ImageIndex = 1
        TreeNode57_1.Name = "Узел57"
        TreeNode57_1.SelectedImageIndex = 1
        TreeNode57_1.Text = "40К4"
        TreeNode58_1.ImageIndex = 1
        TreeNode58_1.Name = "Узел58"
        TreeNode58_1.SelectedImageIndex = 1
        TreeNode58_1.Text = "40К5"
        TreeNode44_1.ImageIndex = 1
        TreeNode44_1.Name = "Узел44"
        TreeNode44_1.SelectedImageIndex = 1
        TreeNode44_1.Text = "Двутавр колонный ( К ) СТО АСЧМ 20-93"
        TreeNode301.ImageIndex = 1
        TreeNode301.Name = "Узел1_01"
        TreeNode301.SelectedImageIndex = 1
        TreeNode301.Text = "20К1"
        TreeNode302.ImageIndex = 1
        TreeNode302.Name = "Узел1_02"
        TreeNode302.SelectedImageIndex = 1
        TreeNode302.Text = "20К2"
        TreeNode305.ImageIndex = 1
        TreeNode305.Name = "Узел301"
        TreeNode305.SelectedImageIndex = 1
        TreeNode305.Text = "23К1"
        TreeNode315.ImageIndex = 1
        TreeNode315.Name = "Узел302"
        TreeNode315.SelectedImageIndex = 1
        TreeNode315.Text = "23К2"
        TreeNode307.ImageIndex = 1
        TreeNode307.Name = "Узел303"
        TreeNode307.SelectedImageIndex = 1
        TreeNode307.Text = "26К1"
        TreeNode308.ImageIndex = 1
        TreeNode308.Name = "Узел304"
        TreeNode308.SelectedImageIndex = 1
        TreeNode308.Text = "26К2"
        TreeNode309.ImageIndex = 1
        TreeNode309.Name = "Узел305"
        TreeNode309.SelectedImageIndex = 1
        TreeNode309.Text = "26К3"
        TreeNode303.ImageIndex = 1
        TreeNode303.Name = "Узел1_03"
        TreeNode303.SelectedImageIndex = 1
        TreeNode303.Text = "30К1"
        TreeNode304.ImageIndex = 1
        TreeNode304.Name = "Узел1_04"
        TreeNode304.SelectedImageIndex = 1
        TreeNode304.Text = "30К2"
        TreeNode306.ImageIndex = 1
        TreeNode306.Name = "Узел1_05"
        TreeNode306.SelectedImageIndex = 1
        TreeNode306.Text = "30К3"
        TreeNode310.ImageIndex = 1
        TreeNode310.Name = "Узел1_06"
        TreeNode310.SelectedImageIndex = 1
        TreeNode310.Text = "35К1"
        TreeNode311.ImageIndex = 1
        TreeNode311.Name = "Узел1_07"
        TreeNode311.SelectedImageIndex = 1
        TreeNode311.Text = "35К2"
        TreeNode312.ImageIndex = 1
        TreeNode312.Name = "Узел1_08"
        TreeNode312.SelectedImageIndex = 1
        TreeNode312.Text = "35К3"
        TreeNode53_2.ImageIndex = 1
        TreeNode53_2.Name = "Узел1_09"
        TreeNode53_2.SelectedImageIndex = 1
        TreeNode53_2.Text = "40К1"
        TreeNode54_2.ImageIndex = 1
        TreeNode54_2.Name = "Узел1_10"
        TreeNode54_2.SelectedImageIndex = 1
        TreeNode54_2.Text = "40К2"
        TreeNode55_2.ImageIndex = 1
        TreeNode55_2.Name = "Узел1_11"
        TreeNode55_2.SelectedImageIndex = 1
        TreeNode55_2.Text = "40К3"
        TreeNode56_2.ImageIndex = 1
        TreeNode56_2.Name = "Узел1_12"
        TreeNode56_2.SelectedImageIndex = 1
        TreeNode56_2.Text = "40К4"
        TreeNode57_2.ImageIndex = 1
        TreeNode57_2.Name = "Узел1_13"
        TreeNode57_2.SelectedImageIndex = 1
        TreeNode57_2.Text = "40К5"
        TreeNode300.ImageIndex = 1
        TreeNode300.Name = "Узел300"
        TreeNode300.SelectedImageIndex = 1
        TreeNode300.Text = "Двутавр колонный ( К ) ГОСТ 26020-83"
        TreeNode59_1.ImageIndex = 2
        TreeNode59_1.Name = "Узел60"
        TreeNode59_1.SelectedImageIndex = 2
        TreeNode59_1.Text = "20Ш1"
        TreeNode60_1.ImageIndex = 2
        TreeNode60_1.Name = "Узел61"
        TreeNode60_1.SelectedImageIndex = 2
        TreeNode60_1.Text = "25Ш1"
        TreeNode63_1.ImageIndex = 2
        TreeNode63_1.Name = "Узел64"
        TreeNode63_1.SelectedImageIndex = 2
        TreeNode63_1.Text = "30Ш1"
        TreeNode64_1.ImageIndex = 2
        TreeNode64_1.Name = "Узел65"
        TreeNode64_1.SelectedImageIndex = 2
        TreeNode64_1.Text = "30Ш2"
        TreeNode66_1.ImageIndex = 2
        TreeNode66_1.Name = "Узел67"
        TreeNode66_1.SelectedImageIndex = 2
        TreeNode66_1.Text = "35Ш1"
        TreeNode67_1.ImageIndex = 2
        TreeNode67_1.Name = "Узел68"
        TreeNode67_1.SelectedImageIndex = 2
        TreeNode67_1.Text = "35Ш2"
        TreeNode69_1.ImageIndex = 2
        TreeNode69_1.Name = "Узел70"
        TreeNode69_1.SelectedImageIndex = 2
        TreeNode69_1.Text = "40Ш1"
        TreeNode70_1.ImageIndex = 2
        TreeNode70_1.Name = "Узел71"
        TreeNode70_1.SelectedImageIndex = 2
        TreeNode70_1.Text = "40Ш2"
        TreeNode71_1.ImageIndex = 2
        TreeNode71_1.Name = "Узел72"
        TreeNode71_1.SelectedImageIndex = 2
        TreeNode71_1.Text = "45Ш1"
        TreeNode72_1.ImageIndex = 2
        TreeNode72_1.Name = "Узел73"
        TreeNode72_1.SelectedImageIndex = 2
        TreeNode72_1.Text = "50Ш1"
        TreeNode73_1.ImageIndex = 2
        TreeNode73_1.Name = "Узел74"
        TreeNode73_1.SelectedImageIndex = 2
        TreeNode73_1.Text = "50Ш2"
        TreeNode74_1.ImageIndex = 2
        TreeNode74_1.Name = "Узел75"
        TreeNode74_1.SelectedImageIndex = 2
        TreeNode74_1.Text = "50Ш3"
        TreeNode75_1.ImageIndex = 2
        TreeNode75_1.Name = "Узел76"
        TreeNode75_1.SelectedImageIndex = 2
        TreeNode75_1.Text = "50Ш4"
        TreeNode76_1.ImageIndex = 2
        TreeNode76_1.Name = "Узел77"
        TreeNode76_1.SelectedImageIndex = 2
        TreeNode76_1.Text = "60Ш1"
        TreeNode77_1.ImageIndex = 2
        TreeNode77_1.Name = "Узел78"
        TreeNode77_1.SelectedImageIndex = 2
        TreeNode77_1.Text = "60Ш2"
        TreeNode81_1.ImageIndex = 2
        TreeNode81_1.Name = "Узел82"
        TreeNode81_1.SelectedImageIndex = 2
        TreeNode81_1.Text = "60Ш3"
        TreeNode82_1.ImageIndex = 2
        TreeNode82_1.Name = "Узел83"
        TreeNode82_1.SelectedImageIndex = 2
        TreeNode82_1.Text = "60Ш4"
        TreeNode83_1.ImageIndex = 2
        TreeNode83_1.Name = "Узел84"
        TreeNode83_1.SelectedImageIndex = 2
        TreeNode83_1.Text = "70Ш1"
        TreeNode84_1.ImageIndex = 2
        TreeNode84_1.Name = "Узел85"
        TreeNode84_1.SelectedImageIndex = 2
        TreeNode84_1.Text = "70Ш2"
        TreeNode85_1.ImageIndex = 2
        TreeNode85_1.Name = "Узел86"
        TreeNode85_1.SelectedImageIndex = 2
        TreeNode85_1.Text = "70Ш3"
        TreeNode86_1.ImageIndex = 2
        TreeNode86_1.Name = "Узел87"
        TreeNode86_1.SelectedImageIndex = 2
        TreeNode86_1.Text = "70Ш4"
        TreeNode87_1.ImageIndex = 2
        TreeNode87_1.Name = "Узел88"
        TreeNode87_1.SelectedImageIndex = 2
        TreeNode87_1.Text = "70Ш5"
        TreeNode88_1.ImageIndex = 2
        TreeNode88_1.Name = "Узел89"
        TreeNode88_1.SelectedImageIndex = 2
        TreeNode88_1.Text = "80Ш1"
        TreeNode89_1.ImageIndex = 2
        TreeNode89_1.Name = "Узел90"
        TreeNode89_1.SelectedImageIndex = 2
        TreeNode89_1.Text = "80Ш2"
        TreeNode90_1.ImageIndex = 2
        TreeNode90_1.Name = "Узел91"
        TreeNode90_1.SelectedImageIndex = 2
        TreeNode90_1.Text = "90Ш1"
        TreeNode91_1.ImageIndex = 2
        TreeNode91_1.Name = "Узел92"
        TreeNode91_1.SelectedImageIndex = 2
        TreeNode91_1.Text = "90Ш2"
        TreeNode92_1.ImageIndex = 2
        TreeNode92_1.Name = "Узел93"
        TreeNode92_1.SelectedImageIndex = 2
        TreeNode92_1.Text = "100Ш1"
        TreeNode93_1.ImageIndex = 2
        TreeNode93_1.Name = "Узел94"
        TreeNode93_1.SelectedImageIndex = 2
        TreeNode93_1.Text = "100Ш2"
        TreeNode94_1.ImageIndex = 2
        TreeNode94_1.Name = "Узел95"
        TreeNode94_1.SelectedImageIndex = 2
        TreeNode94_1.Text = "100Ш3"
        TreeNode95_1.ImageIndex = 2
        TreeNode95_1.Name = "Узел96"
        TreeNode95_1.SelectedImageIndex = 2
        TreeNode95_1.Text = "100Ш4"
        TreeNode58_2.ImageIndex = 2
        TreeNode58_2.Name = "Узел59"
        TreeNode58_2.SelectedImageIndex = 2
        TreeNode58_2.Text = "Двутавр широкополочный ( Ш ) СТО АСЧМ 20-93"
        TreeNode2_01.ImageIndex = 2
        TreeNode2_01.Name = "Узел2_01"
        TreeNode2_01.SelectedImageIndex = 2
        TreeNode2_01.Text = "20Ш1"
        TreeNode98_1.ImageIndex = 2
        TreeNode98_1.Name = "Узел98"
        TreeNode98_1.SelectedImageIndex = 2
        TreeNode98_1.Text = "23Ш1"
        TreeNode99_1.ImageIndex = 2
        TreeNode99_1.Name = "Узел99"
        TreeNode99_1.SelectedImageIndex = 2
        TreeNode99_1.Text = "26Ш1"
        TreeNode100_1.ImageIndex = 2
        TreeNode100_1.Name = "Узел100"
        TreeNode100_1.SelectedImageIndex = 2
        TreeNode100_1.Text = "26Ш2"
        TreeNode2_02.ImageIndex = 2
        TreeNode2_02.Name = "Узел2_02"
        TreeNode2_02.SelectedImageIndex = 2
        TreeNode2_02.Text = "30Ш1"
        TreeNode2_03.ImageIndex = 2
        TreeNode2_03.Name = "Узел2_03"
        TreeNode2_03.SelectedImageIndex = 2
        TreeNode2_03.Text = "30Ш2"
        TreeNode2_04.ImageIndex = 2
        TreeNode2_04.Name = "Узел2_04"
        TreeNode2_04.SelectedImageIndex = 2
        TreeNode2_04.Text = "30Ш3"
        TreeNode2_05.ImageIndex = 2
        TreeNode2_05.Name = "Узел2_05"
        TreeNode2_05.SelectedImageIndex = 2
        TreeNode2_05.Text = "35Ш1"
        TreeNode2_06.ImageIndex = 2
        TreeNode2_06.Name = "Узел2_06"
        TreeNode2_06.SelectedImageIndex = 2
        TreeNode2_06.Text = "35Ш2"
        TreeNode2_07.ImageIndex = 2
        TreeNode2_07.Name = "Узел2_07"
        TreeNode2_07.SelectedImageIndex = 2
        TreeNode2_07.Text = "35Ш3"
        TreeNode2_08.ImageIndex = 2
        TreeNode2_08.Name = "Узел2_08"
        TreeNode2_08.SelectedImageIndex = 2
        TreeNode2_08.Text = "40Ш1"
        TreeNode2_09.ImageIndex = 2
        TreeNode2_09.Name = "Узел2_09"
        TreeNode2_09.SelectedImageIndex = 2
        TreeNode2_09.Text = "40Ш2"
        TreeNode2_10.ImageIndex = 2
        TreeNode2_10.Name = "Узел2_10"
        TreeNode2_10.SelectedImageIndex = 2
        TreeNode2_10.Text = "40Ш3"
        TreeNode2_11.ImageIndex = 2
        TreeNode2_11.Name = "Узел2_11"
        TreeNode2_11.SelectedImageIndex = 2
        TreeNode2_11.Text = "50Ш1"
        TreeNode2_12.ImageIndex = 2
        TreeNode2_12.Name = "Узел2_12"
        TreeNode2_12.SelectedImageIndex = 2
        TreeNode2_12.Text = "50Ш2"
        TreeNode2_13.ImageIndex = 2
        TreeNode2_13.Name = "Узел2_13"
        TreeNode2_13.SelectedImageIndex = 2
        TreeNode2_13.Text = "50Ш3"
        TreeNode2_14.ImageIndex = 2
        TreeNode2_14.Name = "Узел2_14"
        TreeNode2_14.SelectedImageIndex = 2
        TreeNode2_14.Text = "50Ш4"
        TreeNode2_15.ImageIndex = 2
        TreeNode2_15.Name = "Узел2_15"
        TreeNode2_15.SelectedImageIndex = 2
        TreeNode2_15.Text = "60Ш1"
        TreeNode2_16.ImageIndex = 2
        TreeNode2_16.Name = "Узел2_16"
        TreeNode2_16.SelectedImageIndex = 2
        TreeNode2_16.Text = "60Ш2"
        TreeNode2_17.ImageIndex = 2
        TreeNode2_17.Name = "Узел2_17"
        TreeNode2_17.SelectedImageIndex = 2
        TreeNode2_17.Text = "60Ш3"
        TreeNode2_18.ImageIndex = 2
        TreeNode2_18.Name = "Узел2_18"
        TreeNode2_18.SelectedImageIndex = 2
        TreeNode2_18.Text = "60Ш4"
        TreeNode2_19.ImageIndex = 2
        TreeNode2_19.Name = "Узел2_19"
        TreeNode2_19.SelectedImageIndex = 2
        TreeNode2_19.Text = "70Ш1"
        TreeNode2_20.ImageIndex = 2
        TreeNode2_20.Name = "Узел2_20"
        TreeNode2_20.SelectedImageIndex = 2
        TreeNode2_20.Text = "70Ш2"
        TreeNode2_21.ImageIndex = 2
        TreeNode2_21.Name = "Узел2_21"
        TreeNode2_21.SelectedImageIndex = 2
        TreeNode2_21.Text = "70Ш3"
        TreeNode2_22.ImageIndex = 2
        TreeNode2_22.Name = "Узел2_22"
        TreeNode2_22.SelectedImageIndex = 2
        TreeNode2_22.Text = "70Ш4"
        TreeNode2_23.ImageIndex = 2
        TreeNode2_23.Name = "Узел2_23"
        TreeNode2_23.SelectedImageIndex = 2
        TreeNode2_23.Text = "70Ш5"
        TreeNode97_1.ImageIndex = 2
        TreeNode97_1.Name = "Узел97"
        TreeNode97_1.SelectedImageIndex = 2
        TreeNode97_1.Text = "Двутавр широкополочный ( Ш ) ГОСТ 26020-83"
        TreeNode104_1.ImageIndex = 3
        TreeNode104_1.Name = "Узел104"
        TreeNode104_1.SelectedImageIndex = 3
        TreeNode104_1.Text = "24ДБ1"
        TreeNode105_1.ImageIndex = 3
        TreeNode105_1.Name = "Узел105"
        TreeNode105_1.SelectedImageIndex = 3
        TreeNode105_1.Text = "27ДБ1"
        TreeNode106_1.ImageIndex = 3
        TreeNode106_1.Name = "Узел106"
        TreeNode106_1.SelectedImageIndex = 3
        TreeNode106_1.Text = "35ДБ1"
        TreeNode107_1.ImageIndex = 3
        TreeNode107_1.Name = "Узел107"
        TreeNode107_1.SelectedImageIndex = 3
        TreeNode107_1.Text = "36ДБ1"
        TreeNode108_1.ImageIndex = 3
        TreeNode108_1.Name = "Узел108"
        TreeNode108_1.SelectedImageIndex = 3
        TreeNode108_1.Text = "40ДБ1"
        TreeNode109_1.ImageIndex = 3
        TreeNode109_1.Name = "Узел109"
        TreeNode109_1.SelectedImageIndex = 3
        TreeNode109_1.Text = "45ДБ1"
        TreeNode110_1.ImageIndex = 3
        TreeNode110_1.Name = "Узел110"
        TreeNode110_1.SelectedImageIndex = 3
        TreeNode110_1.Text = "45ДБ2"
        TreeNode103_1.ImageIndex = 3
        TreeNode103_1.Name = "Узел103"
        TreeNode103_1.SelectedImageIndex = 3
        TreeNode103_1.Text = "ДБ"
        TreeNode112_1.ImageIndex = 3
        TreeNode112_1.Name = "Узел112"
        TreeNode112_1.SelectedImageIndex = 3
        TreeNode112_1.Text = "30ДШ1"
        TreeNode113_1.ImageIndex = 3
        TreeNode113_1.Name = "Узел113"
        TreeNode113_1.SelectedImageIndex = 3
        TreeNode113_1.Text = "40ДШ1"
        TreeNode114_1.ImageIndex = 3
        TreeNode114_1.Name = "Узел114"
        TreeNode114_1.SelectedImageIndex = 3
        TreeNode114_1.Text = "50ДШ1"
        TreeNode111_1.ImageIndex = 3
        TreeNode111_1.Name = "Узел111"
        TreeNode111_1.SelectedImageIndex = 3
        TreeNode111_1.Text = "ДШ"
        TreeNode101_1.ImageIndex = 3
        TreeNode101_1.Name = "Узел101"
        TreeNode101_1.SelectedImageIndex = 3
        TreeNode101_1.Text = "Двутавр дополнительной серии ( Д ) ГОСТ 26020-83"
        TreeNode116_1.ImageIndex = 4
        TreeNode116_1.Name = "Узел116"
        TreeNode116_1.SelectedImageIndex = 4
        TreeNode116_1.Text = "10"
        TreeNode117_1.ImageIndex = 4
        TreeNode117_1.Name = "Узел117"
        TreeNode117_1.SelectedImageIndex = 4
        TreeNode117_1.Text = "12"
        TreeNode118_1.ImageIndex = 4
        TreeNode118_1.Name = "Узел118"
        TreeNode118_1.SelectedImageIndex = 4
        TreeNode118_1.Text = "14"
        TreeNode119_1.ImageIndex = 4
        TreeNode119_1.Name = "Узел119"
        TreeNode119_1.SelectedImageIndex = 4
        TreeNode119_1.Text = "16"
        TreeNode120_1.ImageIndex = 4
        TreeNode120_1.Name = "Узел120"
        TreeNode120_1.SelectedImageIndex = 4
        TreeNode120_1.Text = "18"
        TreeNode121_1.ImageIndex = 4
        TreeNode121_1.Name = "Узел121"
        TreeNode121_1.SelectedImageIndex = 4
        TreeNode121_1.Text = "20"
        TreeNode122_1.ImageIndex = 4
        TreeNode122_1.Name = "Узел122"
        TreeNode122_1.SelectedImageIndex = 4
        TreeNode122_1.Text = "22"
        TreeNode123_1.ImageIndex = 4
        TreeNode123_1.Name = "Узел123"
        TreeNode123_1.SelectedImageIndex = 4
        TreeNode123_1.Text = "24"
        TreeNode124_1.ImageIndex = 4
        TreeNode124_1.Name = "Узел124"
        TreeNode124_1.SelectedImageIndex = 4
        TreeNode124_1.Text = "27"
        TreeNode125_1.ImageIndex = 4
        TreeNode125_1.Name = "Узел125"
        TreeNode125_1.SelectedImageIndex = 4
        TreeNode125_1.Text = "30"
        TreeNode126_1.ImageIndex = 4
        TreeNode126_1.Name = "Узел126"
        TreeNode126_1.SelectedImageIndex = 4
        TreeNode126_1.Text = "33"
        TreeNode127_1.ImageIndex = 4
        TreeNode127_1.Name = "Узел127"
        TreeNode127_1.SelectedImageIndex = 4
        TreeNode127_1.Text = "36"
        TreeNode128_1.ImageIndex = 4
        TreeNode128_1.Name = "Узел128"
        TreeNode128_1.SelectedImageIndex = 4
        TreeNode128_1.Text = "40"
        TreeNode129_1.ImageIndex = 4
        TreeNode129_1.Name = "Узел129"
        TreeNode129_1.SelectedImageIndex = 4
        TreeNode129_1.Text = "45"
        TreeNode130_1.ImageIndex = 4
        TreeNode130_1.Name = "Узел130"
        TreeNode130_1.SelectedImageIndex = 4
        TreeNode130_1.Text = "50"
        TreeNode131_1.ImageIndex = 4
        TreeNode131_1.Name = "Узел131"
        TreeNode131_1.SelectedImageIndex = 4
        TreeNode131_1.Text = "55"
        TreeNode132_1.ImageIndex = 4
        TreeNode132_1.Name = "Узел132"
        TreeNode132_1.SelectedImageIndex = 4
        TreeNode132_1.Text = "60"
        TreeNode115_1.ImageIndex = 4
        TreeNode115_1.Name = "Узел115"
        TreeNode115_1.SelectedImageIndex = 4
        TreeNode115_1.Text = "Двутавр с уклоном внутренних граней полок ГОСТ 8239-89"
        TreeNode135_1.ImageIndex = 5
        TreeNode135_1.Name = "Узел135"
        TreeNode135_1.SelectedImageIndex = 5
        TreeNode135_1.Text = "14С"
        TreeNode136_1.ImageIndex = 5
        TreeNode136_1.Name = "Узел136"
        TreeNode136_1.SelectedImageIndex = 5
        TreeNode136_1.Text = "20С"
        TreeNode137_1.ImageIndex = 5
        TreeNode137_1.Name = "Узел137"
        TreeNode137_1.SelectedImageIndex = 5
        TreeNode137_1.Text = "20Са"
        TreeNode138_1.ImageIndex = 5
        TreeNode138_1.Name = "Узел138"
        TreeNode138_1.SelectedImageIndex = 5
        TreeNode138_1.Text = "22С"
        TreeNode139_1.ImageIndex = 5
        TreeNode139_1.Name = "Узел139"
        TreeNode139_1.SelectedImageIndex = 5
        TreeNode139_1.Text = "27С"
        TreeNode140_1.ImageIndex = 5
        TreeNode140_1.Name = "Узел140"
        TreeNode140_1.SelectedImageIndex = 5
        TreeNode140_1.Text = "27Са"
        TreeNode141_1.ImageIndex = 5
        TreeNode141_1.Name = "Узел141"
        TreeNode141_1.SelectedImageIndex = 5
        TreeNode141_1.Text = "36С"
        TreeNode134_1.ImageIndex = 5
        TreeNode134_1.Name = "Узел134"
        TreeNode134_1.SelectedImageIndex = 5
        TreeNode134_1.Text = "Для автомобильной промышленности ( С )"
        TreeNode143_1.ImageIndex = 5
        TreeNode143_1.Name = "Узел143"
        TreeNode143_1.SelectedImageIndex = 5
        TreeNode143_1.Text = "18М"
        TreeNode144_1.ImageIndex = 5
        TreeNode144_1.Name = "Узел144"
        TreeNode144_1.SelectedImageIndex = 5
        TreeNode144_1.Text = "24М"
        TreeNode145_1.ImageIndex = 5
        TreeNode145_1.Name = "Узел145"
        TreeNode145_1.SelectedImageIndex = 5
        TreeNode145_1.Text = "30М"
        TreeNode146_1.ImageIndex = 5
        TreeNode146_1.Name = "Узел146"
        TreeNode146_1.SelectedImageIndex = 5
        TreeNode146_1.Text = "36М"
        TreeNode147_1.ImageIndex = 5
        TreeNode147_1.Name = "Узел147"
        TreeNode147_1.SelectedImageIndex = 5
        TreeNode147_1.Text = "45М"
        TreeNode142_1.ImageIndex = 5
        TreeNode142_1.Name = "Узел142"
        TreeNode142_1.SelectedImageIndex = 5
        TreeNode142_1.Text = "Для подвесных путей ( М )"
        TreeNode133_1.ImageIndex = 5
        TreeNode133_1.Name = "Узел133"
        TreeNode133_1.SelectedImageIndex = 5
        TreeNode133_1.Text = "Двутавр специальный ГОСТ 19425-74"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode32_1, TreeNode44_1, TreeNode300, TreeNode58_2, TreeNode97_1, TreeNode101_1, TreeNode115_1, TreeNode133_1})
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(450, 371)
        Me.TreeView1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Button_dv1)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(95, 46)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(668, 485)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Двутавр сварной"
        Me.GroupBox2.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(551, 75)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox1.TabIndex = 44
        Me.CheckBox1.Text = "Несимметричный"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(6, 373)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(413, 43)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "При расчете прочности балки 2-го и 3-го классов ширина и толщина нижней полки нес" & _
            "имметричного двутавра выбираются автоматически в зависимости от ширины и толщин" & _
            "ы верхней полки"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(6, 419)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(413, 43)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "* Следует помнить, что секториальные характеристики вычисляются тем точнее, чем т" & _
            "оньше элементы, входящие в состав сечения относительно его габаритных размеров"
        '
        'Button_dv1
        '
        Me.Button_dv1.BackColor = System.Drawing.Color.LightGreen
        Me.Button_dv1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_dv1.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button_dv1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button_dv1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_dv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button_dv1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_dv1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_dv1.ImageIndex = 11
        Me.Button_dv1.ImageList = Me.ImageList2
        Me.Button_dv1.Location = New System.Drawing.Point(509, 440)
        Me.Button_dv1.Name = "Button_dv1"
        Me.Button_dv1.Size = New System.Drawing.Size(153, 37)
        Me.Button_dv1.TabIndex = 41
        Me.Button_dv1.Text = "Заполнить таблицу"
        Me.Button_dv1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_dv1.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Green
        Me.Label19.Location = New System.Drawing.Point(407, 320)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "tf1 - корректно"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Green
        Me.Label20.Location = New System.Drawing.Point(407, 336)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "tf2 - корректно"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Green
        Me.Label21.Location = New System.Drawing.Point(407, 352)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "tw - корректно"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Green
        Me.Label18.Location = New System.Drawing.Point(407, 304)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "b2 - корректно"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Green
        Me.Label17.Location = New System.Drawing.Point(407, 288)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "b1 - корректно"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Green
        Me.Label16.Location = New System.Drawing.Point(407, 272)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "h - корректно"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(407, 253)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 13)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Ошибки ввода данных:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(525, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 15)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "см"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(525, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 15)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "см"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(525, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 15)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "см"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(525, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 15)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "см"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(525, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 15)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "см"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(525, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 15)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "см"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown6.DecimalPlaces = 2
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown6.Location = New System.Drawing.Point(444, 149)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown6.TabIndex = 27
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown6, "0,1 ... 8 см")
        Me.NumericUpDown6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown5.DecimalPlaces = 2
        Me.NumericUpDown5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown5.Location = New System.Drawing.Point(444, 123)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown5.TabIndex = 26
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown5, "0,1 ... 8 см")
        Me.NumericUpDown5.Value = New Decimal(New Integer() {16, 0, 0, 65536})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown4.DecimalPlaces = 2
        Me.NumericUpDown4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown4.Location = New System.Drawing.Point(444, 97)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown4.TabIndex = 25
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown4, "0,1 ... 8 см")
        Me.NumericUpDown4.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown3.DecimalPlaces = 2
        Me.NumericUpDown3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown3.Location = New System.Drawing.Point(444, 71)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown3.TabIndex = 24
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown3, "1 ... 300 см")
        Me.NumericUpDown3.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown2.DecimalPlaces = 2
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(444, 45)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown2.TabIndex = 23
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, "1 ... 300 см")
        Me.NumericUpDown2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(444, 20)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown1.TabIndex = 22
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, "1 ... 1000 см")
        Me.NumericUpDown1.Value = New Decimal(New Integer() {328, 0, 0, 65536})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(407, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 15)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "tw ="
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(407, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 15)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "tf₂ ="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(407, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 15)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "tf₁ ="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(407, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 15)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "b₂ ="
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(407, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 15)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "b₁ ="
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(407, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 15)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "h ="
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = My.Resources.Resource1._03_Dvut_nesimm_Razm
        Me.PictureBox3.Location = New System.Drawing.Point(14, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(371, 348)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.LinkLabel2)
        Me.GroupBox3.Controls.Add(Me.TreeView2)
        Me.GroupBox3.Location = New System.Drawing.Point(810, 564)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(668, 485)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Швеллер прокатный"
        Me.GroupBox3.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 406)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(653, 69)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(462, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 305)
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(459, 326)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(93, 13)
        Me.LinkLabel2.TabIndex = 13
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Свернуть список"
        '
        'TreeView2
        '
        Me.TreeView2.BackColor = System.Drawing.SystemColors.Control
        Me.TreeView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView2.FullRowSelect = True
        Me.TreeView2.ImageIndex = 0
        Me.TreeView2.ImageList = Me.ImageList2
        Me.TreeView2.ItemHeight = 20
        Me.TreeView2.Location = New System.Drawing.Point(6, 19)
        Me.TreeView2.Name = "TreeView2"
        TreeNode6.ImageIndex = 6
        TreeNode6.Name = "Узел1"
        TreeNode6.SelectedImageIndex = 6
        TreeNode6.Text = "5П"
        TreeNode7.ImageIndex = 6
        TreeNode7.Name = "Узел2"
        TreeNode7.SelectedImageIndex = 6
        TreeNode7.Text = "6,5П"
        TreeNode8.ImageIndex = 6
        TreeNode8.Name = "Узел3"
        TreeNode8.SelectedImageIndex = 6
        TreeNode8.Text = "8П"
        TreeNode9.ImageIndex = 6
        TreeNode9.Name = "Узел4"
        TreeNode9.SelectedImageIndex = 6
        TreeNode9.Text = "10П"
        TreeNode10.ImageIndex = 6
        TreeNode10.Name = "Узел5"
        TreeNode10.SelectedImageIndex = 6
        TreeNode10.Text = "12П"
        TreeNode11.ImageIndex = 6
        TreeNode11.Name = "Узел6"
        TreeNode11.SelectedImageIndex = 6
        TreeNode11.Text = "14П"
        TreeNode12.ImageIndex = 6
        TreeNode12.Name = "Узел7"
        TreeNode12.SelectedImageIndex = 6
        TreeNode12.Text = "16П"
        TreeNode13.ImageIndex = 6
        TreeNode13.Name = "Узел8"
        TreeNode13.SelectedImageIndex = 6
        TreeNode13.Text = "16аП"
        TreeNode14.ImageIndex = 6
        TreeNode14.Name = "Узел9"
        TreeNode14.SelectedImageIndex = 6
        TreeNode14.Text = "18П"
        TreeNode15.ImageIndex = 6
        TreeNode15.Name = "Узел10"
        TreeNode15.SelectedImageIndex = 6
        TreeNode15.Text = "18аП"
        TreeNode16.ImageIndex = 6
        TreeNode16.Name = "Узел11"
        TreeNode16.SelectedImageIndex = 6
        TreeNode16.Text = "20П"
        TreeNode17.ImageIndex = 6
        TreeNode17.Name = "Узел12"
        TreeNode17.SelectedImageIndex = 6
        TreeNode17.Text = "22П"
        TreeNode18.ImageIndex = 6
        TreeNode18.Name = "Узел13"
        TreeNode18.SelectedImageIndex = 6
        TreeNode18.Text = "24П"
        TreeNode19.ImageIndex = 6
        TreeNode19.Name = "Узел14"
        TreeNode19.SelectedImageIndex = 6
        TreeNode19.Text = "27П"
        TreeNode20.ImageIndex = 6
        TreeNode20.Name = "Узел15"
        TreeNode20.SelectedImageIndex = 6
        TreeNode20.Text = "30П"
        TreeNode21.ImageIndex = 6
        TreeNode21.Name = "Узел16"
        TreeNode21.SelectedImageIndex = 6
        TreeNode21.Text = "33П"
        TreeNode22.ImageIndex = 6
        TreeNode22.Name = "Узел17"
        TreeNode22.SelectedImageIndex = 6
        TreeNode22.Text = "36П"
        TreeNode23.ImageIndex = 6
        TreeNode23.Name = "Узел18"
        TreeNode23.SelectedImageIndex = 6
        TreeNode23.Text = "40П"
        TreeNode24.ImageIndex = 6
        TreeNode24.Name = "Узел0"
        TreeNode24.SelectedImageIndex = 6
        TreeNode24.Text = "Швеллер с параллельными гранями полок ( П ) ГОСТ 8240-97"
        TreeNode63.ImageIndex = 7
        TreeNode63.Name = "Узел23"
        TreeNode63.SelectedImageIndex = 7
        TreeNode63.Text = "5У"
        TreeNode64.ImageIndex = 7
        TreeNode64.Name = "Узел24"
        TreeNode64.SelectedImageIndex = 7
        TreeNode64.Text = "6,5У"
        TreeNode65.ImageIndex = 7
        TreeNode65.Name = "Узел25"
        TreeNode65.SelectedImageIndex = 7
        TreeNode65.Text = "8У"
        TreeNode66.ImageIndex = 7
        TreeNode66.Name = "Узел26"
        TreeNode66.SelectedImageIndex = 7
        TreeNode66.Text = "10У"
        TreeNode67.ImageIndex = 7
        TreeNode67.Name = "Узел27"
        TreeNode67.SelectedImageIndex = 7
        TreeNode67.Text = "12У"
        TreeNode68.ImageIndex = 7
        TreeNode68.Name = "Узел28"
        TreeNode68.SelectedImageIndex = 7
        TreeNode68.Text = "14У"
        TreeNode69.ImageIndex = 7
        TreeNode69.Name = "Узел29"
        TreeNode69.SelectedImageIndex = 7
        TreeNode69.Text = "16У"
        TreeNode70.ImageIndex = 7
        TreeNode70.Name = "Узел30"
        TreeNode70.SelectedImageIndex = 7
        TreeNode70.Text = "16аУ"
        TreeNode71.ImageIndex = 7
        TreeNode71.Name = "Узел31"
        TreeNode71.SelectedImageIndex = 7
        TreeNode71.Text = "18У"
        TreeNode72.ImageIndex = 7
        TreeNode72.Name = "Узел32"
        TreeNode72.SelectedImageIndex = 7
        TreeNode72.Text = "18аУ"
        TreeNode73.ImageIndex = 7
        TreeNode73.Name = "Узел33"
        TreeNode73.SelectedImageIndex = 7
        TreeNode73.Text = "20У"
        TreeNode74.ImageIndex = 7
        TreeNode74.Name = "Узел34"
        TreeNode74.SelectedImageIndex = 7
        TreeNode74.Text = "22У"
        TreeNode75.ImageIndex = 7
        TreeNode75.Name = "Узел35"
        TreeNode75.SelectedImageIndex = 7
        TreeNode75.Text = "24У"
        TreeNode76.ImageIndex = 7
        TreeNode76.Name = "Узел36"
        TreeNode76.SelectedImageIndex = 7
        TreeNode76.Text = "27У"
        TreeNode77.ImageIndex = 7
        TreeNode77.Name = "Узел37"
        TreeNode77.SelectedImageIndex = 7
        TreeNode77.Text = "30У"
        TreeNode78.ImageIndex = 7
        TreeNode78.Name = "Узел38"
        TreeNode78.SelectedImageIndex = 7
        TreeNode78.Text = "33У"
        TreeNode79.ImageIndex = 7
        TreeNode79.Name = "Узел39"
        TreeNode79.SelectedImageIndex = 7
        TreeNode79.Text = "36У"
        TreeNode80.ImageIndex = 7
        TreeNode80.Name = "Узел40"
        TreeNode80.SelectedImageIndex = 7
        TreeNode80.Text = "40У"
        TreeNode81.ImageIndex = 7
        TreeNode81.Name = "Узел22"
        TreeNode81.SelectedImageIndex = 7
        TreeNode81.Text = "Швеллер с уклоном внутренних граней полок ( У ) ГОСТ 8240-97"
        TreeNode96.ImageIndex = 9
        TreeNode96.Name = "Узел48"
        TreeNode96.SelectedImageIndex = 9
        TreeNode96.Text = "5Э"
        TreeNode97.ImageIndex = 9
        TreeNode97.Name = "Узел49"
        TreeNode97.SelectedImageIndex = 9
        TreeNode97.Text = "6,5Э"
        TreeNode98.ImageIndex = 9
        TreeNode98.Name = "Узел50"
        TreeNode98.SelectedImageIndex = 9
        TreeNode98.Text = "8Э"
        TreeNode99.ImageIndex = 9
        TreeNode99.Name = "Узел51"
        TreeNode99.SelectedImageIndex = 9
        TreeNode99.Text = "10Э"
        TreeNode100.ImageIndex = 9
        TreeNode100.Name = "Узел52"
        TreeNode100.SelectedImageIndex = 9
        TreeNode100.Text = "12Э"
        TreeNode101.ImageIndex = 9
        TreeNode101.Name = "Узел53"
        TreeNode101.SelectedImageIndex = 9
        TreeNode101.Text = "14Э"
        TreeNode102.ImageIndex = 9
        TreeNode102.Name = "Узел54"
        TreeNode102.SelectedImageIndex = 9
        TreeNode102.Text = "16Э"
        TreeNode103.ImageIndex = 9
        TreeNode103.Name = "Узел55"
        TreeNode103.SelectedImageIndex = 9
        TreeNode103.Text = "18Э"
        TreeNode104.ImageIndex = 9
        TreeNode104.Name = "Узел56"
        TreeNode104.SelectedImageIndex = 9
        TreeNode104.Text = "20Э"
        TreeNode105.ImageIndex = 9
        TreeNode105.Name = "Узел57"
        TreeNode105.SelectedImageIndex = 9
        TreeNode105.Text = "22Э"
        TreeNode106.ImageIndex = 9
        TreeNode106.Name = "Узел58"
        TreeNode106.SelectedImageIndex = 9
        TreeNode106.Text = "24Э"
        TreeNode107.ImageIndex = 9
        TreeNode107.Name = "Узел59"
        TreeNode107.SelectedImageIndex = 9
        TreeNode107.Text = "27Э"
        TreeNode108.ImageIndex = 9
        TreeNode108.Name = "Узел60"
        TreeNode108.SelectedImageIndex = 9
        TreeNode108.Text = "30Э"
        TreeNode109.ImageIndex = 9
        TreeNode109.Name = "Узел61"
        TreeNode109.SelectedImageIndex = 9
        TreeNode109.Text = "33Э"
        TreeNode110.ImageIndex = 9
        TreeNode110.Name = "Узел62"
        TreeNode110.SelectedImageIndex = 9
        TreeNode110.Text = "36Э"
        TreeNode111.ImageIndex = 9
        TreeNode111.Name = "Узел63"
        TreeNode111.SelectedImageIndex = 9
        TreeNode111.Text = "40Э"
        TreeNode112.ImageIndex = 9
        TreeNode112.Name = "Узел47"
        TreeNode112.SelectedImageIndex = 9
        TreeNode112.Text = "Швеллер экономичный с параллельными гранями полок ( Э ) ГОСТ 8240-97"
        TreeNode85.ImageIndex = 8
        TreeNode85.Name = "Узел69"
        TreeNode85.SelectedImageIndex = 8
        TreeNode85.Text = "12Л"
        TreeNode86.ImageIndex = 8
        TreeNode86.Name = "Узел70"
        TreeNode86.SelectedImageIndex = 8
        TreeNode86.Text = "14Л"
        TreeNode87.ImageIndex = 8
        TreeNode87.Name = "Узел71"
        TreeNode87.SelectedImageIndex = 8
        TreeNode87.Text = "16Л"
        TreeNode88.ImageIndex = 8
        TreeNode88.Name = "Узел72"
        TreeNode88.SelectedImageIndex = 8
        TreeNode88.Text = "18Л"
        TreeNode89.ImageIndex = 8
        TreeNode89.Name = "Узел73"
        TreeNode89.SelectedImageIndex = 8
        TreeNode89.Text = "20Л"
        TreeNode90.ImageIndex = 8
        TreeNode90.Name = "Узел74"
        TreeNode90.SelectedImageIndex = 8
        TreeNode90.Text = "22Л"
        TreeNode91.ImageIndex = 8
        TreeNode91.Name = "Узел75"
        TreeNode91.SelectedImageIndex = 8
        TreeNode91.Text = "24Л"
        TreeNode92.ImageIndex = 8
        TreeNode92.Name = "Узел76"
        TreeNode92.SelectedImageIndex = 8
        TreeNode92.Text = "27Л"
        TreeNode93.ImageIndex = 8
        TreeNode93.Name = "Узел77"
        TreeNode93.SelectedImageIndex = 8
        TreeNode93.Text = "30Л"
        TreeNode94.ImageIndex = 8
        TreeNode94.Name = "Узел68"
        TreeNode94.SelectedImageIndex = 8
        TreeNode94.Text = "Швеллер легкой серии с параллельными гранями полок ( Л ) ГОСТ 8240-97"
        TreeNode113.ImageIndex = 10
        TreeNode113.Name = "Узел79"
        TreeNode113.SelectedImageIndex = 10
        TreeNode113.Text = "8С"
        TreeNode114.ImageIndex = 10
        TreeNode114.Name = "Узел80"
        TreeNode114.SelectedImageIndex = 10
        TreeNode114.Text = "14С"
        TreeNode115.ImageIndex = 10
        TreeNode115.Name = "Узел81"
        TreeNode115.SelectedImageIndex = 10
        TreeNode115.Text = "14Са"
        TreeNode116.ImageIndex = 10
        TreeNode116.Name = "Узел82"
        TreeNode116.SelectedImageIndex = 10
        TreeNode116.Text = "16С"
        TreeNode117.ImageIndex = 10
        TreeNode117.Name = "Узел83"
        TreeNode117.SelectedImageIndex = 10
        TreeNode117.Text = "16Са"
        TreeNode118.ImageIndex = 10
        TreeNode118.Name = "Узел84"
        TreeNode118.SelectedImageIndex = 10
        TreeNode118.Text = "18С"
        TreeNode119.ImageIndex = 10
        TreeNode119.Name = "Узел85"
        TreeNode119.SelectedImageIndex = 10
        TreeNode119.Text = "18Са"
        TreeNode120.ImageIndex = 10
        TreeNode120.Name = "Узел86"
        TreeNode120.SelectedImageIndex = 10
        TreeNode120.Text = "18Сб"
        TreeNode121.ImageIndex = 10
        TreeNode121.Name = "Узел87"
        TreeNode121.SelectedImageIndex = 10
        TreeNode121.Text = "20С"
        TreeNode122.ImageIndex = 10
        TreeNode122.Name = "Узел88"
        TreeNode122.SelectedImageIndex = 10
        TreeNode122.Text = "20Са"
        TreeNode123.ImageIndex = 10
        TreeNode123.Name = "Узел89"
        TreeNode123.SelectedImageIndex = 10
        TreeNode123.Text = "20Сб"
        TreeNode124.ImageIndex = 10
        TreeNode124.Name = "Узел90"
        TreeNode124.SelectedImageIndex = 10
        TreeNode124.Text = "24С"
        TreeNode125.ImageIndex = 10
        TreeNode125.Name = "Узел91"
        TreeNode125.SelectedImageIndex = 10
        TreeNode125.Text = "26С"
        TreeNode126.ImageIndex = 10
        TreeNode126.Name = "Узел92"
        TreeNode126.SelectedImageIndex = 10
        TreeNode126.Text = "26Са"
        TreeNode127.ImageIndex = 10
        TreeNode127.Name = "Узел93"
        TreeNode127.SelectedImageIndex = 10
        TreeNode127.Text = "30С"
        TreeNode128.ImageIndex = 10
        TreeNode128.Name = "Узел94"
        TreeNode128.SelectedImageIndex = 10
        TreeNode128.Text = "30Са"
        TreeNode129.ImageIndex = 10
        TreeNode129.Name = "Узел95"
        TreeNode129.SelectedImageIndex = 10
        TreeNode129.Text = "30Сб"
        TreeNode130.ImageIndex = 10
        TreeNode130.Name = "Узел78"
        TreeNode130.SelectedImageIndex = 10
        TreeNode130.Text = "Швеллер специальный ( С ) ГОСТ 8240-97"
        Me.TreeView2.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode24, TreeNode81, TreeNode112, TreeNode94, TreeNode130})
        Me.TreeView2.SelectedImageIndex = 0
        Me.TreeView2.Size = New System.Drawing.Size(450, 371)
        Me.TreeView2.TabIndex = 12
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.LinkLabel3)
        Me.GroupBox4.Controls.Add(Me.PictureBox4)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.TreeView3)
        Me.GroupBox4.Location = New System.Drawing.Point(957, 427)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(668, 485)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Короб из швеллеров"
        Me.GroupBox4.Visible = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.Location = New System.Drawing.Point(459, 326)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(93, 13)
        Me.LinkLabel3.TabIndex = 16
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Свернуть список"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resource1._04_Korob_Schvell
        Me.PictureBox4.Location = New System.Drawing.Point(462, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(200, 305)
        Me.PictureBox4.TabIndex = 15
        Me.PictureBox4.TabStop = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(6, 406)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(653, 69)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = resources.GetString("Label23.Text")
        '
        'TreeView3
        '
        Me.TreeView3.BackColor = System.Drawing.SystemColors.Control
        Me.TreeView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView3.FullRowSelect = True
        Me.TreeView3.ImageIndex = 0
        Me.TreeView3.ImageList = Me.ImageList2
        Me.TreeView3.ItemHeight = 20
        Me.TreeView3.Location = New System.Drawing.Point(6, 19)
        Me.TreeView3.Name = "TreeView3"
        TreeNode6_1.ImageIndex = 6
        TreeNode6_1.Name = "Узел1"
        TreeNode6_1.SelectedImageIndex = 6
        TreeNode6_1.Text = "5П"
        TreeNode7_1.ImageIndex = 6
        TreeNode7_1.Name = "Узел2"
        TreeNode7_1.SelectedImageIndex = 6
        TreeNode7_1.Text = "6,5П"
        TreeNode8_1.ImageIndex = 6
        TreeNode8_1.Name = "Узел3"
        TreeNode8_1.SelectedImageIndex = 6
        TreeNode8_1.Text = "8П"
        TreeNode9_1.ImageIndex = 6
        TreeNode9_1.Name = "Узел4"
        TreeNode9_1.SelectedImageIndex = 6
        TreeNode9_1.Text = "10П"
        TreeNode10_1.ImageIndex = 6
        TreeNode10_1.Name = "Узел5"
        TreeNode10_1.SelectedImageIndex = 6
        TreeNode10_1.Text = "12П"
        TreeNode11_1.ImageIndex = 6
        TreeNode11_1.Name = "Узел6"
        TreeNode11_1.SelectedImageIndex = 6
        TreeNode11_1.Text = "14П"
        TreeNode12_1.ImageIndex = 6
        TreeNode12_1.Name = "Узел7"
        TreeNode12_1.SelectedImageIndex = 6
        TreeNode12_1.Text = "16П"
        TreeNode13_1.ImageIndex = 6
        TreeNode13_1.Name = "Узел8"
        TreeNode13_1.SelectedImageIndex = 6
        TreeNode13_1.Text = "16аП"
        TreeNode14_1.ImageIndex = 6
        TreeNode14_1.Name = "Узел9"
        TreeNode14_1.SelectedImageIndex = 6
        TreeNode14_1.Text = "18П"
        TreeNode15_1.ImageIndex = 6
        TreeNode15_1.Name = "Узел10"
        TreeNode15_1.SelectedImageIndex = 6
        TreeNode15_1.Text = "18аП"
        TreeNode16_1.ImageIndex = 6
        TreeNode16_1.Name = "Узел11"
        TreeNode16_1.SelectedImageIndex = 6
        TreeNode16_1.Text = "20П"
        TreeNode17_1.ImageIndex = 6
        TreeNode17_1.Name = "Узел12"
        TreeNode17_1.SelectedImageIndex = 6
        TreeNode17_1.Text = "22П"
        TreeNode18_1.ImageIndex = 6
        TreeNode18_1.Name = "Узел13"
        TreeNode18_1.SelectedImageIndex = 6
        TreeNode18_1.Text = "24П"
        TreeNode19_1.ImageIndex = 6
        TreeNode19_1.Name = "Узел14"
        TreeNode19_1.SelectedImageIndex = 6
        TreeNode19_1.Text = "27П"
        TreeNode20_1.ImageIndex = 6
        TreeNode20_1.Name = "Узел15"
        TreeNode20_1.SelectedImageIndex = 6
        TreeNode20_1.Text = "30П"
        TreeNode21_1.ImageIndex = 6
        TreeNode21_1.Name = "Узел16"
        TreeNode21_1.SelectedImageIndex = 6
        TreeNode21_1.Text = "33П"
        TreeNode22_2.ImageIndex = 6
        TreeNode22_2.Name = "Узел17"
        TreeNode22_2.SelectedImageIndex = 6
        TreeNode22_2.Text = "36П"
        TreeNode23_1.ImageIndex = 6
        TreeNode23_1.Name = "Узел18"
        TreeNode23_1.SelectedImageIndex = 6
        TreeNode23_1.Text = "40П"
        TreeNode24_1.ImageIndex = 6
        TreeNode24_1.Name = "Узел0"
        TreeNode24_1.SelectedImageIndex = 6
        TreeNode24_1.Text = "Швеллер с параллельными гранями полок ( П ) ГОСТ 8240-97"
        TreeNode63_2.ImageIndex = 9
        TreeNode63_2.Name = "Узел48"
        TreeNode63_2.SelectedImageIndex = 9
        TreeNode63_2.Text = "5Э"
        TreeNode64_2.ImageIndex = 9
        TreeNode64_2.Name = "Узел49"
        TreeNode64_2.SelectedImageIndex = 9
        TreeNode64_2.Text = "6,5Э"
        TreeNode65_2.ImageIndex = 9
        TreeNode65_2.Name = "Узел50"
        TreeNode65_2.SelectedImageIndex = 9
        TreeNode65_2.Text = "8Э"
        TreeNode66_2.ImageIndex = 9
        TreeNode66_2.Name = "Узел51"
        TreeNode66_2.SelectedImageIndex = 9
        TreeNode66_2.Text = "10Э"
        TreeNode67_2.ImageIndex = 9
        TreeNode67_2.Name = "Узел52"
        TreeNode67_2.SelectedImageIndex = 9
        TreeNode67_2.Text = "12Э"
        TreeNode68_2.ImageIndex = 9
        TreeNode68_2.Name = "Узел53"
        TreeNode68_2.SelectedImageIndex = 9
        TreeNode68_2.Text = "14Э"
        TreeNode69_2.ImageIndex = 9
        TreeNode69_2.Name = "Узел54"
        TreeNode69_2.SelectedImageIndex = 9
        TreeNode69_2.Text = "16Э"
        TreeNode70_2.ImageIndex = 9
        TreeNode70_2.Name = "Узел55"
        TreeNode70_2.SelectedImageIndex = 9
        TreeNode70_2.Text = "18Э"
        TreeNode71_2.ImageIndex = 9
        TreeNode71_2.Name = "Узел56"
        TreeNode71_2.SelectedImageIndex = 9
        TreeNode71_2.Text = "20Э"
        TreeNode72_2.ImageIndex = 9
        TreeNode72_2.Name = "Узел57"
        TreeNode72_2.SelectedImageIndex = 9
        TreeNode72_2.Text = "22Э"
        TreeNode73_2.ImageIndex = 9
        TreeNode73_2.Name = "Узел58"
        TreeNode73_2.SelectedImageIndex = 9
        TreeNode73_2.Text = "24Э"
        TreeNode74_2.ImageIndex = 9
        TreeNode74_2.Name = "Узел59"
        TreeNode74_2.SelectedImageIndex = 9
        TreeNode74_2.Text = "27Э"
        TreeNode75_2.ImageIndex = 9
        TreeNode75_2.Name = "Узел60"
        TreeNode75_2.SelectedImageIndex = 9
        TreeNode75_2.Text = "30Э"
        TreeNode76_2.ImageIndex = 9
        TreeNode76_2.Name = "Узел61"
        TreeNode76_2.SelectedImageIndex = 9
        TreeNode76_2.Text = "33Э"
        TreeNode77_2.ImageIndex = 9
        TreeNode77_2.Name = "Узел62"
        TreeNode77_2.SelectedImageIndex = 9
        TreeNode77_2.Text = "36Э"
        TreeNode78_1.ImageIndex = 9
        TreeNode78_1.Name = "Узел63"
        TreeNode78_1.SelectedImageIndex = 9
        TreeNode78_1.Text = "40Э"
        TreeNode79_1.ImageIndex = 9
        TreeNode79_1.Name = "Узел47"
        TreeNode79_1.SelectedImageIndex = 9
        TreeNode79_1.Text = "Швеллер экономичный с параллельными гранями полок ( Э ) ГОСТ 8240-97"
        TreeNode39_2.ImageIndex = 8
        TreeNode39_2.Name = "Узел69"
        TreeNode39_2.SelectedImageIndex = 8
        TreeNode39_2.Text = "12Л"
        TreeNode40_2.ImageIndex = 8
        TreeNode40_2.Name = "Узел70"
        TreeNode40_2.SelectedImageIndex = 8
        TreeNode40_2.Text = "14Л"
        TreeNode41_2.ImageIndex = 8
        TreeNode41_2.Name = "Узел71"
        TreeNode41_2.SelectedImageIndex = 8
        TreeNode41_2.Text = "16Л"
        TreeNode42_2.ImageIndex = 8
        TreeNode42_2.Name = "Узел72"
        TreeNode42_2.SelectedImageIndex = 8
        TreeNode42_2.Text = "18Л"
        TreeNode43_2.ImageIndex = 8
        TreeNode43_2.Name = "Узел73"
        TreeNode43_2.SelectedImageIndex = 8
        TreeNode43_2.Text = "20Л"
        TreeNode44_2.ImageIndex = 8
        TreeNode44_2.Name = "Узел74"
        TreeNode44_2.SelectedImageIndex = 8
        TreeNode44_2.Text = "22Л"
        TreeNode45_2.ImageIndex = 8
        TreeNode45_2.Name = "Узел75"
        TreeNode45_2.SelectedImageIndex = 8
        TreeNode45_2.Text = "24Л"
        TreeNode46_2.ImageIndex = 8
        TreeNode46_2.Name = "Узел76"
        TreeNode46_2.SelectedImageIndex = 8
        TreeNode46_2.Text = "27Л"
        TreeNode47_2.ImageIndex = 8
        TreeNode47_2.Name = "Узел77"
        TreeNode47_2.SelectedImageIndex = 8
        TreeNode47_2.Text = "30Л"
        TreeNode48_2.ImageIndex = 8
        TreeNode48_2.Name = "Узел68"
        TreeNode48_2.SelectedImageIndex = 8
        TreeNode48_2.Text = "Швеллер легкой серии с параллельными гранями полок ( Л ) ГОСТ 8240-97"
        Me.TreeView3.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode24_1, TreeNode79_1, TreeNode48_2})
        Me.TreeView3.SelectedImageIndex = 0
        Me.TreeView3.Size = New System.Drawing.Size(450, 371)
        Me.TreeView3.TabIndex = 13
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.PaleGreen
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipTitle = "Допускаемые значения"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown7.DecimalPlaces = 2
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(444, 98)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown7.TabIndex = 55
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown7, "0,1 ... 8 см")
        Me.NumericUpDown7.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown8.DecimalPlaces = 2
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown8.Location = New System.Drawing.Point(444, 72)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown8.TabIndex = 54
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown8, "0,1 ... 8 см")
        Me.NumericUpDown8.Value = New Decimal(New Integer() {26, 0, 0, 65536})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown11.DecimalPlaces = 2
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown11.Location = New System.Drawing.Point(444, 45)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown11.TabIndex = 51
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown11, "1 ... 1000 см")
        Me.NumericUpDown11.Value = New Decimal(New Integer() {36, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown12.DecimalPlaces = 2
        Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown12.Location = New System.Drawing.Point(444, 20)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(76, 21)
        Me.NumericUpDown12.TabIndex = 50
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NumericUpDown12, "1 ... 1000 см")
        Me.NumericUpDown12.Value = New Decimal(New Integer() {392, 0, 0, 65536})
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.Enabled = False
        Me.Button55.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.ImageIndex = 13
        Me.Button55.ImageList = Me.ImageList2
        Me.Button55.Location = New System.Drawing.Point(686, 636)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(449, 37)
        Me.Button55.TabIndex = 42
        Me.Button55.Text = "Применить к расчету"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = My.Resources.Resource1._000_Korob_Svarnoy
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(551, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(129, 127)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = "Короб сварной"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.PictureBox5)
        Me.GroupBox5.Controls.Add(Me.Button_param1)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 145)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(668, 485)
        Me.GroupBox5.TabIndex = 44
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Короб сварной"
        Me.GroupBox5.Visible = False
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 419)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(413, 43)
        Me.Label33.TabIndex = 69
        Me.Label33.Text = "* Следует помнить, что секториальные характеристики вычисляются тем точнее, чем т" & _
            "оньше элементы, входящие в состав сечения относительно его габаритных размеров"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Green
        Me.Label25.Location = New System.Drawing.Point(407, 304)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(89, 13)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "tf - корректно"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Green
        Me.Label26.Location = New System.Drawing.Point(407, 320)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(94, 13)
        Me.Label26.TabIndex = 66
        Me.Label26.Text = "tw - корректно"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Green
        Me.Label28.Location = New System.Drawing.Point(407, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 13)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "b - корректно"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Green
        Me.Label29.Location = New System.Drawing.Point(407, 272)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 13)
        Me.Label29.TabIndex = 63
        Me.Label29.Text = "h - корректно"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(407, 253)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(123, 13)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "Ошибки ввода данных:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(525, 101)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 15)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "см"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(525, 75)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 15)
        Me.Label32.TabIndex = 60
        Me.Label32.Text = "см"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(525, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 15)
        Me.Label35.TabIndex = 57
        Me.Label35.Text = "см"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(525, 22)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 15)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "см"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(407, 101)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 15)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "tw ="
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label38.Location = New System.Drawing.Point(407, 75)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 15)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "tf ="
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(407, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(26, 15)
        Me.Label41.TabIndex = 45
        Me.Label41.Text = "b ="
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Georgia", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(407, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(27, 15)
        Me.Label42.TabIndex = 44
        Me.Label42.Text = "h ="
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = My.Resources.Resource1._05_korob
        Me.PictureBox5.Location = New System.Drawing.Point(14, 22)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(371, 348)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 43
        Me.PictureBox5.TabStop = False
        '
        'Button_param1
        '
        Me.Button_param1.BackColor = System.Drawing.Color.LightGreen
        Me.Button_param1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_param1.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button_param1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button_param1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_param1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button_param1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_param1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_param1.ImageIndex = 11
        Me.Button_param1.ImageList = Me.ImageList2
        Me.Button_param1.Location = New System.Drawing.Point(509, 440)
        Me.Button_param1.Name = "Button_param1"
        Me.Button_param1.Size = New System.Drawing.Size(153, 37)
        Me.Button_param1.TabIndex = 42
        Me.Button_param1.Text = "Заполнить таблицу"
        Me.Button_param1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_param1.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Firebrick
        Me.Label27.Location = New System.Drawing.Point(316, 641)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(364, 30)
        Me.Label27.TabIndex = 45
        Me.Label27.Text = "После ввода данных по сечению необходимо ЗАПОЛНИТЬ ТАБЛИЦУ, а затем ПРИМЕНИТЬ К Р" & _
            "АСЧЕТУ"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Visible = False
        '
        'frmSechenie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1142, 682)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSechenie"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Параметры сечения"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
