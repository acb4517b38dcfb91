Partial Class Form3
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
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_Qx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_My As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_Mx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_Lef As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents NDN_F As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'ПРИМЕЧАНИЕ: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.NDN_δ2 = New System.Windows.Forms.NumericUpDown()
        Me.NDN_δ1 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NDN_Gc = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NDN_Ry = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.NDN_df = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.NDN_sf = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.NDN_dw = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.NDN_sw = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.NDN_Bw = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NDN_Qy = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.NDN_Qx = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.NDN_My = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.NDN_Mx = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.NDN_h = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.NDN_Lef = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.NDN_F = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.NDN_tw = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.NDN_tf = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NDN_Sy = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NDN_Sx = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NDN_Iy = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NDN_Ix = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NDN_Wy = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NDN_Wx = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NDN_Ww = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_δ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_δ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Gc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_df, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_sf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_dw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_sw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Bw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Qy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Qx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_My, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Mx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Lef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_tw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_tf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Sy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Sx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Iy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Wy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Wx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ww, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1046, 947)
        Me.Panel1.TabIndex = 0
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
        Me.Button5.Location = New System.Drawing.Point(473, 522)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(564, 37)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Обновить результат"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label62)
        Me.GroupBox4.Controls.Add(Me.Label61)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.ProgressBar6)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.ProgressBar5)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.ProgressBar4)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.ProgressBar3)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.ProgressBar2)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.ProgressBar1)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(473, 565)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(564, 328)
        Me.GroupBox4.TabIndex = 61
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Результат расчета"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Red
        Me.Label62.Location = New System.Drawing.Point(476, 266)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(82, 23)
        Me.Label62.TabIndex = 121
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(476, 220)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(82, 23)
        Me.Label61.TabIndex = 120
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(476, 173)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(82, 23)
        Me.Label60.TabIndex = 119
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(476, 126)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(82, 23)
        Me.Label59.TabIndex = 118
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Red
        Me.Label58.Location = New System.Drawing.Point(476, 79)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(82, 23)
        Me.Label58.TabIndex = 117
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label56.Location = New System.Drawing.Point(21, 299)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(523, 21)
        Me.Label56.TabIndex = 115
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(6, 250)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(446, 13)
        Me.Label55.TabIndex = 114
        Me.Label55.Text = "Использование сечения по местному напряжению в стенке под локальной нагрузкой"
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(9, 266)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar6.TabIndex = 113
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label54.Location = New System.Drawing.Point(6, 204)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(494, 13)
        Me.Label54.TabIndex = 112
        Me.Label54.Text = "Использование сечения по совместному действию σ и τ в плоскости, перпендикулярно" & _
            "й оси Y"
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(9, 220)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar5.TabIndex = 111
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label53.Location = New System.Drawing.Point(6, 157)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(494, 13)
        Me.Label53.TabIndex = 110
        Me.Label53.Text = "Использование сечения по совместному действию σ и τ в плоскости, перпендикулярно" & _
            "й оси Х"
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(9, 173)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar4.TabIndex = 109
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(6, 110)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(503, 13)
        Me.Label52.TabIndex = 108
        Me.Label52.Text = "Использование сечения по касательным напряжениям (τ) в плоскости, перпендикулярн" & _
            "ой оси Y"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(9, 126)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar3.TabIndex = 107
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label50.Location = New System.Drawing.Point(6, 63)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(503, 13)
        Me.Label50.TabIndex = 106
        Me.Label50.Text = "Использование сечения по касательным напряжениям (τ) в плоскости, перпендикулярн" & _
            "ой оси Х" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(9, 79)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar2.TabIndex = 105
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Location = New System.Drawing.Point(6, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(304, 13)
        Me.Label49.TabIndex = 104
        Me.Label49.Text = "Использование сечения по нормальным напряжениям (σ)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 41
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label51.Location = New System.Drawing.Point(228, 35)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(0, 18)
        Me.Label51.TabIndex = 40
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(657, 802)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 18)
        Me.Label16.TabIndex = 56
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Image = My.Resources.Resource1._002_eskiz
        Me.PictureBox10.Location = New System.Drawing.Point(473, 29)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(564, 447)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 58
        Me.PictureBox10.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox32)
        Me.GroupBox2.Controls.Add(Me.NDN_δ2)
        Me.GroupBox2.Controls.Add(Me.NDN_δ1)
        Me.GroupBox2.Controls.Add(Me.PictureBox31)
        Me.GroupBox2.Controls.Add(Me.PictureBox30)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.PictureBox29)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox24)
        Me.GroupBox2.Controls.Add(Me.PictureBox28)
        Me.GroupBox2.Controls.Add(Me.PictureBox27)
        Me.GroupBox2.Controls.Add(Me.PictureBox26)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.NDN_Gc)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.PictureBox25)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.NDN_Ry)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.NDN_df)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.PictureBox22)
        Me.GroupBox2.Controls.Add(Me.NDN_sf)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.PictureBox23)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.NDN_dw)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.PictureBox21)
        Me.GroupBox2.Controls.Add(Me.NDN_sw)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.PictureBox15)
        Me.GroupBox2.Controls.Add(Me.NDN_h)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.PictureBox14)
        Me.GroupBox2.Controls.Add(Me.NDN_Lef)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.PictureBox13)
        Me.GroupBox2.Controls.Add(Me.NDN_F)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 928)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        '
        'PictureBox32
        '
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox32.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox32.Location = New System.Drawing.Point(217, 863)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox32.TabIndex = 120
        Me.PictureBox32.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox32, "Показать подсказку")
        Me.PictureBox32.Visible = False
        '
        'NDN_δ2
        '
        Me.NDN_δ2.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_δ2.DecimalPlaces = 3
        Me.NDN_δ2.Enabled = False
        Me.NDN_δ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_δ2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_δ2.Location = New System.Drawing.Point(286, 896)
        Me.NDN_δ2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NDN_δ2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NDN_δ2.Name = "NDN_δ2"
        Me.NDN_δ2.Size = New System.Drawing.Size(91, 21)
        Me.NDN_δ2.TabIndex = 119
        Me.NDN_δ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_δ2.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_δ2, "1 ... 5")
        Me.NDN_δ2.Value = New Decimal(New Integer() {1073, 0, 0, 196608})
        '
        'NDN_δ1
        '
        Me.NDN_δ1.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_δ1.DecimalPlaces = 3
        Me.NDN_δ1.Enabled = False
        Me.NDN_δ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_δ1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_δ1.Location = New System.Drawing.Point(59, 896)
        Me.NDN_δ1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NDN_δ1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NDN_δ1.Name = "NDN_δ1"
        Me.NDN_δ1.Size = New System.Drawing.Size(91, 21)
        Me.NDN_δ1.TabIndex = 118
        Me.NDN_δ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_δ1.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_δ1, "1 ... 5")
        Me.NDN_δ1.Value = New Decimal(New Integer() {109, 0, 0, 131072})
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resource1.png84
        Me.PictureBox31.Location = New System.Drawing.Point(246, 898)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(33, 15)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox31.TabIndex = 117
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = My.Resources.Resource1.png83
        Me.PictureBox30.Location = New System.Drawing.Point(15, 898)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(33, 16)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 116
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox5.Location = New System.Drawing.Point(246, 862)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(202, 17)
        Me.CheckBox5.TabIndex = 115
        Me.CheckBox5.Text = "Увеличить напряжения σх в δ₂ раз"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'PictureBox29
        '
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox29.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox29.Location = New System.Drawing.Point(434, 766)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 114
        Me.PictureBox29.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox29, "Показать подсказку")
        Me.PictureBox29.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox4.Location = New System.Drawing.Point(15, 849)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(202, 43)
        Me.CheckBox4.TabIndex = 113
        Me.CheckBox4.Text = "Увеличить напряжения σy в δ₁ раз" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(напр" & _
            "имер, для сечения ""короб""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "с двумя стенками"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'PictureBox24
        '
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox24.Location = New System.Drawing.Point(434, 546)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 107
        Me.PictureBox24.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox24, "Перейти к вычислению бимомента (введенные данные сохранятся)")
        '
        'PictureBox28
        '
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox28.Location = New System.Drawing.Point(434, 615)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 109
        Me.PictureBox28.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox28, "Показать подсказку")
        '
        'PictureBox27
        '
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox27.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox27.Location = New System.Drawing.Point(434, 587)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 108
        Me.PictureBox27.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox27, "Показать подсказку")
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resource1.png74
        Me.PictureBox26.Location = New System.Drawing.Point(246, 618)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(34, 12)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 112
        Me.PictureBox26.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Location = New System.Drawing.Point(12, 618)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(161, 13)
        Me.Label48.TabIndex = 110
        Me.Label48.Text = "Коэффициент условий работы"
        '
        'NDN_Gc
        '
        Me.NDN_Gc.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Gc.DecimalPlaces = 2
        Me.NDN_Gc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Gc.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Gc.Location = New System.Drawing.Point(286, 613)
        Me.NDN_Gc.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NDN_Gc.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Gc.Name = "NDN_Gc"
        Me.NDN_Gc.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Gc.TabIndex = 111
        Me.NDN_Gc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Gc.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Gc, "0,1 ... 2")
        Me.NDN_Gc.Value = New Decimal(New Integer() {9, 0, 0, 65536})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(420, 582)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 53
        Me.Label47.Text = "2"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resource1.png73
        Me.PictureBox25.Location = New System.Drawing.Point(242, 587)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(39, 18)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 109
        Me.PictureBox25.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(12, 580)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(212, 26)
        Me.Label45.TabIndex = 99
        Me.Label45.Text = "Расчетное сопротивление проката" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки" & _
            " при растяжении, сжатии и изгибе"
        '
        'NDN_Ry
        '
        Me.NDN_Ry.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ry.DecimalPlaces = 1
        Me.NDN_Ry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ry.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ry.Location = New System.Drawing.Point(286, 584)
        Me.NDN_Ry.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NDN_Ry.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NDN_Ry.Name = "NDN_Ry"
        Me.NDN_Ry.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ry.TabIndex = 108
        Me.NDN_Ry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ry.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Ry, "1 ... 1000 Н/мм²")
        Me.NDN_Ry.Value = New Decimal(New Integer() {235, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Location = New System.Drawing.Point(383, 589)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 107
        Me.Label46.Text = "Н/мм"
        '
        'NDN_df
        '
        Me.NDN_df.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_df.DecimalPlaces = 2
        Me.NDN_df.Enabled = False
        Me.NDN_df.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_df.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_df.Location = New System.Drawing.Point(286, 816)
        Me.NDN_df.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NDN_df.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_df.Name = "NDN_df"
        Me.NDN_df.Size = New System.Drawing.Size(91, 21)
        Me.NDN_df.TabIndex = 97
        Me.NDN_df.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_df.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_df, "0,1 ... 10 см")
        Me.NDN_df.Value = New Decimal(New Integer() {14, 0, 0, 65536})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Enabled = False
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Location = New System.Drawing.Point(383, 820)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 13)
        Me.Label43.TabIndex = 98
        Me.Label43.Text = "см"
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resource1.png72
        Me.PictureBox22.Location = New System.Drawing.Point(246, 818)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(36, 19)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox22.TabIndex = 96
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'NDN_sf
        '
        Me.NDN_sf.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_sf.DecimalPlaces = 2
        Me.NDN_sf.Enabled = False
        Me.NDN_sf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_sf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_sf.Location = New System.Drawing.Point(286, 789)
        Me.NDN_sf.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_sf.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NDN_sf.Name = "NDN_sf"
        Me.NDN_sf.Size = New System.Drawing.Size(91, 21)
        Me.NDN_sf.TabIndex = 94
        Me.NDN_sf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_sf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_sf, "не менее 0,5 см")
        Me.NDN_sf.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Enabled = False
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(383, 793)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 13)
        Me.Label44.TabIndex = 95
        Me.Label44.Text = "см"
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resource1.png71
        Me.PictureBox23.Location = New System.Drawing.Point(246, 795)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(35, 14)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 93
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox3.Location = New System.Drawing.Point(242, 765)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(159, 17)
        Me.CheckBox3.TabIndex = 92
        Me.CheckBox3.Text = "Учесть отверстия в полке"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'NDN_dw
        '
        Me.NDN_dw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_dw.DecimalPlaces = 2
        Me.NDN_dw.Enabled = False
        Me.NDN_dw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_dw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_dw.Location = New System.Drawing.Point(59, 816)
        Me.NDN_dw.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NDN_dw.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_dw.Name = "NDN_dw"
        Me.NDN_dw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_dw.TabIndex = 90
        Me.NDN_dw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_dw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_dw, "0,1 ... 10 см")
        Me.NDN_dw.Value = New Decimal(New Integer() {16, 0, 0, 65536})
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Enabled = False
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(156, 820)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 13)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "см"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resource1.png70
        Me.PictureBox21.Location = New System.Drawing.Point(15, 818)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(38, 16)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 89
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'NDN_sw
        '
        Me.NDN_sw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_sw.DecimalPlaces = 2
        Me.NDN_sw.Enabled = False
        Me.NDN_sw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_sw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_sw.Location = New System.Drawing.Point(59, 789)
        Me.NDN_sw.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_sw.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NDN_sw.Name = "NDN_sw"
        Me.NDN_sw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_sw.TabIndex = 87
        Me.NDN_sw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_sw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_sw, "не менее 0,5 см")
        Me.NDN_sw.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Enabled = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(156, 793)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "см"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resource1.png69
        Me.PictureBox7.Location = New System.Drawing.Point(15, 795)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(37, 11)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 86
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox2.Location = New System.Drawing.Point(15, 765)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox2.TabIndex = 83
        Me.CheckBox2.Text = "Учесть отверстия в стенке"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox20)
        Me.GroupBox3.Controls.Add(Me.NDN_Bw)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.PictureBox18)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.NDN_Qy)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.PictureBox19)
        Me.GroupBox3.Controls.Add(Me.NDN_Qx)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.PictureBox17)
        Me.GroupBox3.Controls.Add(Me.NDN_My)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.PictureBox16)
        Me.GroupBox3.Controls.Add(Me.NDN_Mx)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox3.Location = New System.Drawing.Point(6, 418)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 154)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Внутренние усилия"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resource1.png68
        Me.PictureBox20.Location = New System.Drawing.Point(234, 128)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(41, 15)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 106
        Me.PictureBox20.TabStop = False
        '
        'NDN_Bw
        '
        Me.NDN_Bw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Bw.DecimalPlaces = 4
        Me.NDN_Bw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Bw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Bw.Location = New System.Drawing.Point(280, 125)
        Me.NDN_Bw.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Bw.Name = "NDN_Bw"
        Me.NDN_Bw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Bw.TabIndex = 104
        Me.NDN_Bw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Bw.ThousandsSeparator = True
        Me.NDN_Bw.Value = New Decimal(New Integer() {21, 0, 0, 196608})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label42.Location = New System.Drawing.Point(6, 129)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(156, 13)
        Me.Label42.TabIndex = 103
        Me.Label42.Text = "Изгибно-крутящий бимомент"
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resource1.png67
        Me.PictureBox18.Location = New System.Drawing.Point(235, 101)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(40, 18)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 102
        Me.PictureBox18.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(401, 125)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 12)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "2"
        '
        'NDN_Qy
        '
        Me.NDN_Qy.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Qy.DecimalPlaces = 3
        Me.NDN_Qy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Qy.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Qy.Location = New System.Drawing.Point(280, 98)
        Me.NDN_Qy.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Qy.Name = "NDN_Qy"
        Me.NDN_Qy.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Qy.TabIndex = 100
        Me.NDN_Qy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Qy.ThousandsSeparator = True
        Me.NDN_Qy.Value = New Decimal(New Integer() {865, 0, 0, 131072})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(377, 102)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 101
        Me.Label38.Text = "т"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(377, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "т·м"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resource1.png66
        Me.PictureBox19.Location = New System.Drawing.Point(235, 74)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 99
        Me.PictureBox19.TabStop = False
        '
        'NDN_Qx
        '
        Me.NDN_Qx.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Qx.DecimalPlaces = 3
        Me.NDN_Qx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Qx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Qx.Location = New System.Drawing.Point(280, 71)
        Me.NDN_Qx.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Qx.Name = "NDN_Qx"
        Me.NDN_Qx.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Qx.TabIndex = 97
        Me.NDN_Qx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Qx.ThousandsSeparator = True
        Me.NDN_Qx.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(377, 75)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(13, 13)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "т"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label40.Location = New System.Drawing.Point(6, 75)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(99, 13)
        Me.Label40.TabIndex = 96
        Me.Label40.Text = "Поперечные силы"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resource1.png65
        Me.PictureBox17.Location = New System.Drawing.Point(232, 47)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(43, 18)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 95
        Me.PictureBox17.TabStop = False
        '
        'NDN_My
        '
        Me.NDN_My.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_My.DecimalPlaces = 3
        Me.NDN_My.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_My.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_My.Location = New System.Drawing.Point(280, 44)
        Me.NDN_My.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_My.Name = "NDN_My"
        Me.NDN_My.Size = New System.Drawing.Size(91, 21)
        Me.NDN_My.TabIndex = 93
        Me.NDN_My.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_My.ThousandsSeparator = True
        Me.NDN_My.Value = New Decimal(New Integer() {74, 0, 0, 131072})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(377, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 13)
        Me.Label37.TabIndex = 94
        Me.Label37.Text = "т·м"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resource1.png64
        Me.PictureBox16.Location = New System.Drawing.Point(231, 20)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(44, 15)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 92
        Me.PictureBox16.TabStop = False
        '
        'NDN_Mx
        '
        Me.NDN_Mx.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Mx.DecimalPlaces = 3
        Me.NDN_Mx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Mx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Mx.Location = New System.Drawing.Point(280, 17)
        Me.NDN_Mx.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Mx.Name = "NDN_Mx"
        Me.NDN_Mx.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Mx.TabIndex = 90
        Me.NDN_Mx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Mx.ThousandsSeparator = True
        Me.NDN_Mx.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label36.Location = New System.Drawing.Point(377, 21)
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
        Me.Label35.Location = New System.Drawing.Point(6, 21)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(123, 13)
        Me.Label35.TabIndex = 89
        Me.Label35.Text = "Изгибающие моменты"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resource1.png63
        Me.PictureBox15.Location = New System.Drawing.Point(253, 723)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(28, 13)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 81
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'NDN_h
        '
        Me.NDN_h.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_h.DecimalPlaces = 2
        Me.NDN_h.Enabled = False
        Me.NDN_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_h.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_h.Location = New System.Drawing.Point(286, 721)
        Me.NDN_h.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NDN_h.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_h.Name = "NDN_h"
        Me.NDN_h.Size = New System.Drawing.Size(91, 21)
        Me.NDN_h.TabIndex = 79
        Me.NDN_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_h.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_h, "0,1 ... 20 см")
        Me.NDN_h.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Enabled = False
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(383, 725)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 13)
        Me.Label33.TabIndex = 80
        Me.Label33.Text = "см"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Enabled = False
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(12, 725)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(146, 26)
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "Расстояние от грани полки" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "до начала стенки"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resource1.png62
        Me.PictureBox14.Location = New System.Drawing.Point(236, 697)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(45, 18)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 77
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'NDN_Lef
        '
        Me.NDN_Lef.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Lef.DecimalPlaces = 2
        Me.NDN_Lef.Enabled = False
        Me.NDN_Lef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Lef.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Lef.Location = New System.Drawing.Point(286, 694)
        Me.NDN_Lef.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NDN_Lef.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Lef.Name = "NDN_Lef"
        Me.NDN_Lef.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Lef.TabIndex = 75
        Me.NDN_Lef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Lef.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Lef, "0,1 ... 50 см")
        Me.NDN_Lef.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Enabled = False
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(383, 698)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 13)
        Me.Label31.TabIndex = 76
        Me.Label31.Text = "см"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Enabled = False
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(12, 698)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(170, 13)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "Длина распределения нагрузки"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resource1.png61
        Me.PictureBox13.Location = New System.Drawing.Point(249, 670)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 73
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'NDN_F
        '
        Me.NDN_F.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_F.DecimalPlaces = 3
        Me.NDN_F.Enabled = False
        Me.NDN_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_F.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_F.Location = New System.Drawing.Point(286, 667)
        Me.NDN_F.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_F.Name = "NDN_F"
        Me.NDN_F.Size = New System.Drawing.Size(91, 21)
        Me.NDN_F.TabIndex = 71
        Me.NDN_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_F.ThousandsSeparator = True
        Me.NDN_F.Value = New Decimal(New Integer() {162, 0, 0, 65536})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Enabled = False
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(383, 671)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "т"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Enabled = False
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(12, 671)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 13)
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "Величина нагрузки"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox1.Location = New System.Drawing.Point(15, 645)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(373, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Имеются местные напряжения без укрепления ребрами жесткости"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox33)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.Controls.Add(Me.NDN_tw)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.NDN_tf)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.PictureBox8)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.NDN_Sy)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.PictureBox9)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.NDN_Sx)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.NDN_Iy)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.NDN_Ix)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.NDN_Wy)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NDN_Wx)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.NDN_Ww)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox1.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 392)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Параметры сечения"
        '
        'PictureBox33
        '
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox33.Location = New System.Drawing.Point(384, 14)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox33.TabIndex = 109
        Me.PictureBox33.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox33, "Показать подсказку")
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resource1.png60
        Me.PictureBox12.Location = New System.Drawing.Point(211, 357)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(64, 26)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 91
        Me.PictureBox12.TabStop = False
        '
        'NDN_tw
        '
        Me.NDN_tw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_tw.DecimalPlaces = 2
        Me.NDN_tw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_tw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_tw.Location = New System.Drawing.Point(280, 360)
        Me.NDN_tw.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NDN_tw.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_tw.Name = "NDN_tw"
        Me.NDN_tw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_tw.TabIndex = 89
        Me.NDN_tw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_tw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_tw, "0,1 ... 16 см")
        Me.NDN_tw.Value = New Decimal(New Integer() {115, 0, 0, 131072})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(377, 364)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "см"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(6, 364)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(150, 13)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = "Суммарная толщина стенок"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resource1.png59
        Me.PictureBox11.Location = New System.Drawing.Point(214, 327)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(61, 26)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 87
        Me.PictureBox11.TabStop = False
        '
        'NDN_tf
        '
        Me.NDN_tf.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_tf.DecimalPlaces = 2
        Me.NDN_tf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_tf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_tf.Location = New System.Drawing.Point(280, 330)
        Me.NDN_tf.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NDN_tf.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_tf.Name = "NDN_tf"
        Me.NDN_tf.Size = New System.Drawing.Size(91, 21)
        Me.NDN_tf.TabIndex = 84
        Me.NDN_tf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_tf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_tf, "0,1 ... 16 см")
        Me.NDN_tf.Value = New Decimal(New Integer() {18, 0, 0, 65536})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(377, 334)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "см"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(6, 334)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(145, 13)
        Me.Label27.TabIndex = 83
        Me.Label27.Text = "Суммарная толщина полок"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resource1.png58
        Me.PictureBox8.Location = New System.Drawing.Point(238, 297)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(37, 18)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 82
        Me.PictureBox8.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(397, 293)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "3"
        '
        'NDN_Sy
        '
        Me.NDN_Sy.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Sy.DecimalPlaces = 2
        Me.NDN_Sy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Sy.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Sy.Location = New System.Drawing.Point(280, 294)
        Me.NDN_Sy.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Sy.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Sy.Name = "NDN_Sy"
        Me.NDN_Sy.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Sy.TabIndex = 79
        Me.NDN_Sy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Sy.ThousandsSeparator = True
        Me.NDN_Sy.Value = New Decimal(New Integer() {15297, 0, 0, 131072})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(377, 298)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 80
        Me.Label20.Text = "см"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resource1.png57
        Me.PictureBox9.Location = New System.Drawing.Point(238, 270)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(37, 15)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 78
        Me.PictureBox9.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(397, 266)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 77
        Me.Label21.Text = "3"
        '
        'NDN_Sx
        '
        Me.NDN_Sx.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Sx.DecimalPlaces = 2
        Me.NDN_Sx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Sx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Sx.Location = New System.Drawing.Point(280, 267)
        Me.NDN_Sx.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Sx.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Sx.Name = "NDN_Sx"
        Me.NDN_Sx.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Sx.TabIndex = 75
        Me.NDN_Sx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Sx.ThousandsSeparator = True
        Me.NDN_Sx.Value = New Decimal(New Integer() {42458, 0, 0, 131072})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(377, 271)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 76
        Me.Label22.Text = "см"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(6, 266)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(201, 26)
        Me.Label23.TabIndex = 74
        Me.Label23.Text = "Статические моменты сопротивления" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "полусеч" & _
            "ения"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resource1.png56
        Me.PictureBox5.Location = New System.Drawing.Point(241, 243)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(34, 18)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 73
        Me.PictureBox5.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(397, 239)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 12)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "4"
        '
        'NDN_Iy
        '
        Me.NDN_Iy.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Iy.DecimalPlaces = 2
        Me.NDN_Iy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Iy.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Iy.Location = New System.Drawing.Point(280, 240)
        Me.NDN_Iy.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Iy.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Iy.Name = "NDN_Iy"
        Me.NDN_Iy.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Iy.TabIndex = 70
        Me.NDN_Iy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Iy.ThousandsSeparator = True
        Me.NDN_Iy.Value = New Decimal(New Integer() {1308, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(377, 244)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "см"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resource1.png55
        Me.PictureBox6.Location = New System.Drawing.Point(241, 216)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(34, 15)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 69
        Me.PictureBox6.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(397, 212)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(11, 12)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "4"
        '
        'NDN_Ix
        '
        Me.NDN_Ix.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ix.DecimalPlaces = 2
        Me.NDN_Ix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ix.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ix.Location = New System.Drawing.Point(280, 213)
        Me.NDN_Ix.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Ix.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Ix.Name = "NDN_Ix"
        Me.NDN_Ix.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ix.TabIndex = 66
        Me.NDN_Ix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ix.ThousandsSeparator = True
        Me.NDN_Ix.Value = New Decimal(New Integer() {85807, 0, 0, 65536})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(377, 217)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "см"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(6, 217)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 65
        Me.Label14.Text = "Моменты инерции"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resource1.png54
        Me.PictureBox4.Location = New System.Drawing.Point(232, 189)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(43, 18)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 64
        Me.PictureBox4.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(397, 185)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "3"
        '
        'NDN_Wy
        '
        Me.NDN_Wy.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Wy.DecimalPlaces = 2
        Me.NDN_Wy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Wy.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Wy.Location = New System.Drawing.Point(280, 186)
        Me.NDN_Wy.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Wy.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Wy.Name = "NDN_Wy"
        Me.NDN_Wy.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Wy.TabIndex = 61
        Me.NDN_Wy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Wy.ThousandsSeparator = True
        Me.NDN_Wy.Value = New Decimal(New Integer() {1635, 0, 0, 65536})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(377, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = "см"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resource1.png53
        Me.PictureBox3.Location = New System.Drawing.Point(232, 162)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(43, 15)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 60
        Me.PictureBox3.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(397, 158)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "3"
        '
        'NDN_Wx
        '
        Me.NDN_Wx.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Wx.DecimalPlaces = 2
        Me.NDN_Wx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Wx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Wx.Location = New System.Drawing.Point(280, 159)
        Me.NDN_Wx.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Wx.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Wx.Name = "NDN_Wx"
        Me.NDN_Wx.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Wx.TabIndex = 57
        Me.NDN_Wx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Wx.ThousandsSeparator = True
        Me.NDN_Wx.Value = New Decimal(New Integer() {6976, 0, 0, 65536})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(377, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "см"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(6, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 13)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Моменты сопротивления"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resource1.png52
        Me.PictureBox1.Location = New System.Drawing.Point(231, 135)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(44, 15)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resource1._000_Proizv
        Me.PictureBox2.Location = New System.Drawing.Point(275, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 108)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 44
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Выбор сечения")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(397, 131)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 12)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "4"
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(6, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(203, 32)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Расчетное сечение: произвольное (не задано в явном виде)"
        '
        'NDN_Ww
        '
        Me.NDN_Ww.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ww.DecimalPlaces = 2
        Me.NDN_Ww.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ww.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NDN_Ww.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ww.Location = New System.Drawing.Point(280, 132)
        Me.NDN_Ww.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Ww.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Ww.Name = "NDN_Ww"
        Me.NDN_Ww.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ww.TabIndex = 52
        Me.NDN_Ww.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ww.ThousandsSeparator = True
        Me.NDN_Ww.Value = New Decimal(New Integer() {24311, 0, 0, 65536})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(377, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "см"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(6, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(209, 13)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Момент сопротивления секториальный"
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(545, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(438, 16)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "Пример расчетного сечения с обозначением основных размеров"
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
        Me.Button2.Location = New System.Drawing.Point(473, 898)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(564, 37)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "Пояснительная записка"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.PaleGreen
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.ReshowDelay = 100
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1046, 947)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "002. Проверка прочности балки 1-го класса. ProjectSteel"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_δ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_δ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Gc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_df, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_sf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_dw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_sw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Bw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Qy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Qx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_My, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Mx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Lef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_tw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_tf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Sy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Sx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Iy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Wy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Wx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ww, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
