<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.N_t = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.N_Aef = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NDN_Ryf = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NDN_Ryw = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.N_My = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.N_γc = New System.Windows.Forms.NumericUpDown()
        Me.CHK_Ugolok = New System.Windows.Forms.CheckBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.N_Mx = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.N_E = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.N_Tf2 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CMB_Class = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.N_R = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.N_Tw = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.N_Bf1 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.N_Tf1 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.N_h = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.N_Ix = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.N_C = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Aef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ryf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ryw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_My, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_γc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.PictureBox23)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.PictureBox24)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.PictureBox22)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1050, 681)
        Me.Panel1.TabIndex = 2
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.ProgressBar1)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(476, 522)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(564, 106)
        Me.GroupBox6.TabIndex = 130
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Результат расчета"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(476, 35)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(82, 23)
        Me.Label57.TabIndex = 116
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(21, 68)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(523, 21)
        Me.Label56.TabIndex = 115
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(6, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 13)
        Me.Label15.TabIndex = 104
        Me.Label15.Text = "Использование сечения"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 41
        '
        'PictureBox23
        '
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Image = My.Resources.Resource1._01_1
        Me.PictureBox23.Location = New System.Drawing.Point(476, 30)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 114
        Me.PictureBox23.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CornflowerBlue
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(482, 253)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(247, 51)
        Me.Button4.TabIndex = 129
        Me.Button4.Text = "Перейти к расчету устойчивости" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "стенки балки 1-го класса"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CornflowerBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(482, 196)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(247, 51)
        Me.Button1.TabIndex = 128
        Me.Button1.Text = "Перейти к расчету прочности" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки 2-го и 3-го классов"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CornflowerBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(482, 139)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(247, 51)
        Me.Button3.TabIndex = 123
        Me.Button3.Text = "Перейти к расчету прочности" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки 1-го класса"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGreen
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.Image = My.Resources.Resource1.forward
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(476, 634)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(564, 37)
        Me.Button2.TabIndex = 121
        Me.Button2.Text = "Пояснительная записка"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.PaleGreen
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = My.Resources.Resource1.rkfapayvodsuvpbretku
        Me.PictureBox24.Location = New System.Drawing.Point(717, 75)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 116
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label54.Location = New System.Drawing.Point(548, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(438, 16)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "Пример расчетного сечения с обозначением основных размеров"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.PaleGreen
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label53.Location = New System.Drawing.Point(476, 73)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(259, 239)
        Me.Label53.TabIndex = 115
        Me.Label53.Text = "Данный расчет является правомочным, если выполняется требование расчета балки на " & _
            "прочность"
        Me.Label53.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.N_t)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.N_Aef)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.NDN_Ryf)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.PictureBox27)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.NDN_Ryw)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.PictureBox17)
        Me.GroupBox2.Controls.Add(Me.N_My)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.PictureBox33)
        Me.GroupBox2.Controls.Add(Me.PictureBox37)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.N_γc)
        Me.GroupBox2.Controls.Add(Me.CHK_Ugolok)
        Me.GroupBox2.Controls.Add(Me.PictureBox16)
        Me.GroupBox2.Controls.Add(Me.N_Mx)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.N_E)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 664)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resource1.png273
        Me.PictureBox8.Location = New System.Drawing.Point(257, 639)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(25, 12)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 227
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resource1.png272
        Me.PictureBox7.Location = New System.Drawing.Point(240, 613)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(42, 14)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 226
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resource1.png271
        Me.PictureBox6.Location = New System.Drawing.Point(234, 494)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(47, 18)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 225
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resource1.png270
        Me.PictureBox5.Location = New System.Drawing.Point(232, 465)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(49, 18)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 224
        Me.PictureBox5.TabStop = False
        '
        'N_t
        '
        Me.N_t.BackColor = System.Drawing.Color.Cornsilk
        Me.N_t.DecimalPlaces = 1
        Me.N_t.Enabled = False
        Me.N_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_t.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_t.Location = New System.Drawing.Point(286, 635)
        Me.N_t.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.N_t.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.N_t.Name = "N_t"
        Me.N_t.Size = New System.Drawing.Size(91, 21)
        Me.N_t.TabIndex = 222
        Me.N_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_t.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_t, "0,2 ... 4 см")
        Me.N_t.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(383, 639)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 223
        Me.Label12.Text = "см"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(12, 639)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 221
        Me.Label13.Text = "Толщина отгиба"
        '
        'N_Aef
        '
        Me.N_Aef.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Aef.DecimalPlaces = 1
        Me.N_Aef.Enabled = False
        Me.N_Aef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Aef.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Aef.Location = New System.Drawing.Point(286, 608)
        Me.N_Aef.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.N_Aef.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_Aef.Name = "N_Aef"
        Me.N_Aef.Size = New System.Drawing.Size(91, 21)
        Me.N_Aef.TabIndex = 219
        Me.N_Aef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Aef.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Aef, "1 ... 10 см")
        Me.N_Aef.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(383, 612)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 220
        Me.Label11.Text = "см"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(12, 612)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "Ширина отгиба"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(420, 490)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 214
        Me.Label1.Text = "2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(12, 488)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(212, 26)
        Me.Label17.TabIndex = 215
        Me.Label17.Text = "Расчетное сопротивление ПОЯСА" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки при растяжении, сжатии " & _
            "и изгибе"
        '
        'NDN_Ryf
        '
        Me.NDN_Ryf.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ryf.DecimalPlaces = 1
        Me.NDN_Ryf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ryf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ryf.Location = New System.Drawing.Point(286, 492)
        Me.NDN_Ryf.Maximum = New Decimal(New Integer() {700, 0, 0, 0})
        Me.NDN_Ryf.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NDN_Ryf.Name = "NDN_Ryf"
        Me.NDN_Ryf.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ryf.TabIndex = 217
        Me.NDN_Ryf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ryf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Ryf, "1 ... 700 Н/мм²")
        Me.NDN_Ryf.Value = New Decimal(New Integer() {280, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(383, 497)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 216
        Me.Label18.Text = "Н/мм"
        '
        'PictureBox27
        '
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox27.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox27.Location = New System.Drawing.Point(434, 466)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 211
        Me.PictureBox27.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(420, 461)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 208
        Me.Label47.Text = "2"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(12, 459)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(212, 26)
        Me.Label45.TabIndex = 209
        Me.Label45.Text = "Расчетное сопротивление СТЕНКИ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки при растяжении, сжатии и " & _
            "изгибе"
        '
        'NDN_Ryw
        '
        Me.NDN_Ryw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ryw.DecimalPlaces = 1
        Me.NDN_Ryw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ryw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ryw.Location = New System.Drawing.Point(286, 463)
        Me.NDN_Ryw.Maximum = New Decimal(New Integer() {700, 0, 0, 0})
        Me.NDN_Ryw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NDN_Ryw.Name = "NDN_Ryw"
        Me.NDN_Ryw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ryw.TabIndex = 212
        Me.NDN_Ryw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ryw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Ryw, "1 ... 700 Н/мм²")
        Me.NDN_Ryw.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Location = New System.Drawing.Point(383, 468)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 210
        Me.Label46.Text = "Н/мм"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resource1.png65
        Me.PictureBox17.Location = New System.Drawing.Point(238, 439)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(43, 18)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 207
        Me.PictureBox17.TabStop = False
        '
        'N_My
        '
        Me.N_My.BackColor = System.Drawing.Color.Cornsilk
        Me.N_My.DecimalPlaces = 3
        Me.N_My.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_My.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_My.Location = New System.Drawing.Point(286, 436)
        Me.N_My.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_My.Name = "N_My"
        Me.N_My.Size = New System.Drawing.Size(91, 21)
        Me.N_My.TabIndex = 205
        Me.N_My.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_My.ThousandsSeparator = True
        Me.N_My.Value = New Decimal(New Integer() {74, 0, 0, 131072})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(383, 440)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 206
        Me.Label3.Text = "т·м"
        '
        'PictureBox33
        '
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox33.Location = New System.Drawing.Point(434, 546)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox33.TabIndex = 130
        Me.PictureBox33.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resource1.png74
        Me.PictureBox37.Location = New System.Drawing.Point(246, 549)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(34, 12)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox37.TabIndex = 133
        Me.PictureBox37.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label73.Location = New System.Drawing.Point(12, 547)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(161, 13)
        Me.Label73.TabIndex = 131
        Me.Label73.Text = "Коэффициент условий работы"
        '
        'N_γc
        '
        Me.N_γc.BackColor = System.Drawing.Color.Cornsilk
        Me.N_γc.DecimalPlaces = 2
        Me.N_γc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_γc.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_γc.Location = New System.Drawing.Point(286, 544)
        Me.N_γc.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.N_γc.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_γc.Name = "N_γc"
        Me.N_γc.Size = New System.Drawing.Size(91, 21)
        Me.N_γc.TabIndex = 132
        Me.N_γc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_γc.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_γc, "0,1 ... 2")
        Me.N_γc.Value = New Decimal(New Integer() {9, 0, 0, 65536})
        '
        'CHK_Ugolok
        '
        Me.CHK_Ugolok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Ugolok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Ugolok.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Ugolok.Location = New System.Drawing.Point(15, 578)
        Me.CHK_Ugolok.Name = "CHK_Ugolok"
        Me.CHK_Ugolok.Size = New System.Drawing.Size(434, 30)
        Me.CHK_Ugolok.TabIndex = 124
        Me.CHK_Ugolok.Text = "Верхний пояс балки имеет отгиб (для прокатного сечения отгиб считается листом, пр" & _
            "иваренным к торцу пояса)"
        Me.CHK_Ugolok.UseVisualStyleBackColor = True
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resource1.png64
        Me.PictureBox16.Location = New System.Drawing.Point(237, 412)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(44, 15)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 92
        Me.PictureBox16.TabStop = False
        '
        'N_Mx
        '
        Me.N_Mx.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Mx.DecimalPlaces = 3
        Me.N_Mx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Mx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Mx.Location = New System.Drawing.Point(286, 409)
        Me.N_Mx.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_Mx.Name = "N_Mx"
        Me.N_Mx.Size = New System.Drawing.Size(91, 21)
        Me.N_Mx.TabIndex = 90
        Me.N_Mx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Mx.ThousandsSeparator = True
        Me.N_Mx.Value = New Decimal(New Integer() {731, 0, 0, 131072})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label36.Location = New System.Drawing.Point(383, 413)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(26, 13)
        Me.Label36.TabIndex = 91
        Me.Label36.Text = "т·м"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(11, 412)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(123, 13)
        Me.Label35.TabIndex = 89
        Me.Label35.Text = "Изгибающие моменты"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(420, 516)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 12)
        Me.Label14.TabIndex = 173
        Me.Label14.Text = "2"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(383, 523)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 174
        Me.Label34.Text = "Н/мм"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resource1.png153
        Me.PictureBox9.Location = New System.Drawing.Point(248, 522)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 172
        Me.PictureBox9.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(12, 523)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(142, 13)
        Me.Label37.TabIndex = 169
        Me.Label37.Text = "Модуль упругости проката"
        '
        'N_E
        '
        Me.N_E.BackColor = System.Drawing.Color.Cornsilk
        Me.N_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_E.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_E.Location = New System.Drawing.Point(286, 519)
        Me.N_E.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.N_E.Minimum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.N_E.Name = "N_E"
        Me.N_E.Size = New System.Drawing.Size(91, 21)
        Me.N_E.TabIndex = 171
        Me.N_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_E.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_E, "100000 ... 600000 Н/мм²")
        Me.N_E.Value = New Decimal(New Integer() {206000, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.N_Tf2)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.CMB_Class)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.N_R)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.N_Tw)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.N_Bf1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.N_Tf1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.N_h)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PictureBox15)
        Me.GroupBox1.Controls.Add(Me.N_Ix)
        Me.GroupBox1.Controls.Add(Me.PictureBox13)
        Me.GroupBox1.Controls.Add(Me.N_C)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox1.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 383)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Параметры сечения"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resource1.png265
        Me.PictureBox3.Location = New System.Drawing.Point(234, 245)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(42, 19)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 170
        Me.PictureBox3.TabStop = False
        '
        'N_Tf2
        '
        Me.N_Tf2.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tf2.DecimalPlaces = 2
        Me.N_Tf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tf2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tf2.Location = New System.Drawing.Point(280, 242)
        Me.N_Tf2.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Tf2.Name = "N_Tf2"
        Me.N_Tf2.ReadOnly = True
        Me.N_Tf2.Size = New System.Drawing.Size(91, 21)
        Me.N_Tf2.TabIndex = 168
        Me.N_Tf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tf2.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tf2, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tf2.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(377, 246)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 169
        Me.Label19.Text = "см"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(7, 245)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(203, 13)
        Me.Label20.TabIndex = 167
        Me.Label20.Text = "Толщина нижнего (растянутого) пояса"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(8, 137)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 13)
        Me.Label30.TabIndex = 162
        Me.Label30.Text = "Класс балки"
        '
        'CMB_Class
        '
        Me.CMB_Class.BackColor = System.Drawing.Color.Cornsilk
        Me.CMB_Class.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Class.DropDownHeight = 120
        Me.CMB_Class.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Class.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Class.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Class.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Class.FormattingEnabled = True
        Me.CMB_Class.IntegralHeight = False
        Me.CMB_Class.ItemHeight = 13
        Me.CMB_Class.Items.AddRange(New Object() {"1-й", "2-й или 3-й"})
        Me.CMB_Class.Location = New System.Drawing.Point(281, 134)
        Me.CMB_Class.Name = "CMB_Class"
        Me.CMB_Class.Size = New System.Drawing.Size(90, 21)
        Me.CMB_Class.TabIndex = 160
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label16.Location = New System.Drawing.Point(280, 133)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 23)
        Me.Label16.TabIndex = 161
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(7, 161)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 13)
        Me.Label29.TabIndex = 153
        Me.Label29.Text = "Момент инерции сечения"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resource1.png209
        Me.PictureBox14.Location = New System.Drawing.Point(244, 358)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 152
        Me.PictureBox14.TabStop = False
        '
        'N_R
        '
        Me.N_R.BackColor = System.Drawing.Color.Cornsilk
        Me.N_R.DecimalPlaces = 2
        Me.N_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_R.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_R.Location = New System.Drawing.Point(280, 353)
        Me.N_R.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_R.Name = "N_R"
        Me.N_R.ReadOnly = True
        Me.N_R.Size = New System.Drawing.Size(91, 21)
        Me.N_R.TabIndex = 150
        Me.N_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_R.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_R, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_R.Value = New Decimal(New Integer() {18, 0, 0, 65536})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(377, 357)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 151
        Me.Label25.Text = "см"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(7, 356)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(148, 13)
        Me.Label26.TabIndex = 149
        Me.Label26.Text = "Радиус закругления стенки"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(377, 327)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 147
        Me.Label21.Text = "см"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(7, 326)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(222, 28)
        Me.Label22.TabIndex = 145
        Me.Label22.Text = "Расстояние от нижней грани сечения до центра тяжести"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
        Me.PictureBox2.Location = New System.Drawing.Point(277, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 108)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 119
        Me.PictureBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(8, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(221, 30)
        Me.Label10.TabIndex = 118
        Me.Label10.Text = "Прокатный двутавр 30Ш1"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resource1.png150
        Me.PictureBox10.Location = New System.Drawing.Point(240, 272)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(35, 15)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 124
        Me.PictureBox10.TabStop = False
        '
        'N_Tw
        '
        Me.N_Tw.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tw.DecimalPlaces = 2
        Me.N_Tw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tw.Location = New System.Drawing.Point(280, 269)
        Me.N_Tw.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Tw.Name = "N_Tw"
        Me.N_Tw.ReadOnly = True
        Me.N_Tw.Size = New System.Drawing.Size(91, 21)
        Me.N_Tw.TabIndex = 122
        Me.N_Tw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tw, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tw.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(377, 273)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 13)
        Me.Label23.TabIndex = 123
        Me.Label23.Text = "см"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(7, 272)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(91, 13)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = "Толщина стенки"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resource1.png206
        Me.PictureBox11.Location = New System.Drawing.Point(234, 298)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(41, 19)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 110
        Me.PictureBox11.TabStop = False
        '
        'N_Bf1
        '
        Me.N_Bf1.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Bf1.DecimalPlaces = 2
        Me.N_Bf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Bf1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Bf1.Location = New System.Drawing.Point(280, 296)
        Me.N_Bf1.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Bf1.Name = "N_Bf1"
        Me.N_Bf1.ReadOnly = True
        Me.N_Bf1.Size = New System.Drawing.Size(91, 21)
        Me.N_Bf1.TabIndex = 108
        Me.N_Bf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Bf1.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Bf1, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Bf1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(377, 300)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 109
        Me.Label8.Text = "см"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(7, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(179, 13)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Ширина сжатого (верхнего) пояса"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resource1.png264
        Me.PictureBox4.Location = New System.Drawing.Point(234, 218)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(42, 19)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 106
        Me.PictureBox4.TabStop = False
        '
        'N_Tf1
        '
        Me.N_Tf1.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tf1.DecimalPlaces = 2
        Me.N_Tf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tf1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tf1.Location = New System.Drawing.Point(280, 215)
        Me.N_Tf1.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Tf1.Name = "N_Tf1"
        Me.N_Tf1.ReadOnly = True
        Me.N_Tf1.Size = New System.Drawing.Size(91, 21)
        Me.N_Tf1.TabIndex = 104
        Me.N_Tf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tf1.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tf1, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tf1.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(377, 219)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "см"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(7, 218)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(186, 13)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Толщина верхнего (сжатого) пояса"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resource1.png63
        Me.PictureBox1.Location = New System.Drawing.Point(247, 191)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 13)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        '
        'N_h
        '
        Me.N_h.BackColor = System.Drawing.Color.Cornsilk
        Me.N_h.DecimalPlaces = 2
        Me.N_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_h.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_h.Location = New System.Drawing.Point(280, 188)
        Me.N_h.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_h.Name = "N_h"
        Me.N_h.ReadOnly = True
        Me.N_h.Size = New System.Drawing.Size(91, 21)
        Me.N_h.TabIndex = 100
        Me.N_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_h.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_h, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_h.Value = New Decimal(New Integer() {294, 0, 0, 65536})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(377, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "см"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(7, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Высота сечения"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resource1.png55
        Me.PictureBox15.Location = New System.Drawing.Point(242, 164)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(34, 15)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 157
        Me.PictureBox15.TabStop = False
        '
        'N_Ix
        '
        Me.N_Ix.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ix.DecimalPlaces = 2
        Me.N_Ix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ix.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ix.Location = New System.Drawing.Point(280, 161)
        Me.N_Ix.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Ix.Name = "N_Ix"
        Me.N_Ix.ReadOnly = True
        Me.N_Ix.Size = New System.Drawing.Size(91, 21)
        Me.N_Ix.TabIndex = 1
        Me.N_Ix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Ix.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Ix, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Ix.Value = New Decimal(New Integer() {113383, 0, 0, 65536})
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resource1.png208
        Me.PictureBox13.Location = New System.Drawing.Point(249, 330)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(26, 8)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 148
        Me.PictureBox13.TabStop = False
        '
        'N_C
        '
        Me.N_C.BackColor = System.Drawing.Color.Cornsilk
        Me.N_C.DecimalPlaces = 2
        Me.N_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_C.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_C.Location = New System.Drawing.Point(280, 323)
        Me.N_C.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_C.Name = "N_C"
        Me.N_C.ReadOnly = True
        Me.N_C.Size = New System.Drawing.Size(91, 21)
        Me.N_C.TabIndex = 146
        Me.N_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_C.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_C, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_C.Value = New Decimal(New Integer() {147, 0, 0, 65536})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(397, 160)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 12)
        Me.Label27.TabIndex = 156
        Me.Label27.Text = "4"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(377, 165)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 155
        Me.Label28.Text = "см"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.CornflowerBlue
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.Image = My.Resources.Resource1.forward11
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(476, 473)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(564, 37)
        Me.Button5.TabIndex = 119
        Me.Button5.Text = "Обновить результат"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Image = My.Resources.Resource1._011_3
        Me.PictureBox22.Location = New System.Drawing.Point(583, 27)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(356, 241)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox22.TabIndex = 112
        Me.PictureBox22.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.PaleGreen
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.ReshowDelay = 100
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 681)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form11"
        Me.Text = "011. Проверка устойчивости сжатого пояса балки"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Aef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ryf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ryw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_My, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_γc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents N_γc As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents N_Mx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents N_E As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents CMB_Class As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents N_R As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents N_Tw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents N_Bf1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents N_Tf1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents N_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents N_Ix As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents N_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents N_My As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NDN_Ryf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents NDN_Ryw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents N_t As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents N_Aef As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CHK_Ugolok As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents N_Tf2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
End Class
