Partial Class Form6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.N_Yc = New System.Windows.Forms.NumericUpDown
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.N_δ2 = New System.Windows.Forms.NumericUpDown
        Me.N_δ1 = New System.Windows.Forms.NumericUpDown
        Me.N_Lef = New System.Windows.Forms.NumericUpDown
        Me.N_Ry = New System.Windows.Forms.NumericUpDown
        Me.N_t = New System.Windows.Forms.NumericUpDown
        Me.N_a = New System.Windows.Forms.NumericUpDown
        Me.N_E = New System.Windows.Forms.NumericUpDown
        Me.N_It = New System.Windows.Forms.NumericUpDown
        Me.N_Iy = New System.Windows.Forms.NumericUpDown
        Me.N_Ix = New System.Windows.Forms.NumericUpDown
        Me.N_Tw = New System.Windows.Forms.NumericUpDown
        Me.N_Wcw = New System.Windows.Forms.NumericUpDown
        Me.N_Wcy = New System.Windows.Forms.NumericUpDown
        Me.N_Bf = New System.Windows.Forms.NumericUpDown
        Me.N_Tf = New System.Windows.Forms.NumericUpDown
        Me.N_h = New System.Windows.Forms.NumericUpDown
        Me.N_Wcx = New System.Windows.Forms.NumericUpDown
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.Label65 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label66 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.CMB_Vid_Nagr = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.CMB_Tip_Zakrep = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.CMB_Tip_Balki = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.CMB_Mesto_Nagruzki = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.N_Bw = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.N_My = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.N_Mx = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Yc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_δ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_δ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Lef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_It, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Iy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Wcw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Wcy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Wcx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_My, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.PaleGreen
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.ReshowDelay = 100
        '
        'PictureBox28
        '
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox28.Location = New System.Drawing.Point(434, 684)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 165
        Me.PictureBox28.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox28, "Показать подсказку")
        '
        'N_Yc
        '
        Me.N_Yc.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Yc.DecimalPlaces = 2
        Me.N_Yc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Yc.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Yc.Location = New System.Drawing.Point(286, 683)
        Me.N_Yc.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.N_Yc.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Yc.Name = "N_Yc"
        Me.N_Yc.Size = New System.Drawing.Size(91, 21)
        Me.N_Yc.TabIndex = 167
        Me.N_Yc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Yc.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Yc, "0,1 ... 2")
        Me.N_Yc.Value = New Decimal(New Integer() {9, 0, 0, 65536})
        '
        'PictureBox32
        '
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox32.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox32.Location = New System.Drawing.Point(434, 712)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox32.TabIndex = 164
        Me.PictureBox32.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox32, "Показать подсказку")
        '
        'N_δ2
        '
        Me.N_δ2.BackColor = System.Drawing.Color.Cornsilk
        Me.N_δ2.DecimalPlaces = 3
        Me.N_δ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_δ2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_δ2.Location = New System.Drawing.Point(286, 710)
        Me.N_δ2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.N_δ2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_δ2.Name = "N_δ2"
        Me.N_δ2.Size = New System.Drawing.Size(91, 21)
        Me.N_δ2.TabIndex = 163
        Me.N_δ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_δ2.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_δ2, "1 ... 5")
        Me.N_δ2.Value = New Decimal(New Integer() {1013, 0, 0, 196608})
        '
        'N_δ1
        '
        Me.N_δ1.BackColor = System.Drawing.Color.Cornsilk
        Me.N_δ1.DecimalPlaces = 3
        Me.N_δ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_δ1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_δ1.Location = New System.Drawing.Point(53, 710)
        Me.N_δ1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.N_δ1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_δ1.Name = "N_δ1"
        Me.N_δ1.Size = New System.Drawing.Size(91, 21)
        Me.N_δ1.TabIndex = 162
        Me.N_δ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_δ1.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_δ1, "1 ... 5")
        Me.N_δ1.Value = New Decimal(New Integer() {1007, 0, 0, 196608})
        '
        'N_Lef
        '
        Me.N_Lef.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Lef.DecimalPlaces = 3
        Me.N_Lef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Lef.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Lef.Location = New System.Drawing.Point(286, 739)
        Me.N_Lef.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.N_Lef.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Lef.Name = "N_Lef"
        Me.N_Lef.Size = New System.Drawing.Size(91, 21)
        Me.N_Lef.TabIndex = 176
        Me.N_Lef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Lef.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Lef, "0,1 ... 30 м")
        Me.N_Lef.Value = New Decimal(New Integer() {46, 0, 0, 65536})
        '
        'N_Ry
        '
        Me.N_Ry.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ry.DecimalPlaces = 1
        Me.N_Ry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ry.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ry.Location = New System.Drawing.Point(286, 633)
        Me.N_Ry.Maximum = New Decimal(New Integer() {700, 0, 0, 0})
        Me.N_Ry.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_Ry.Name = "N_Ry"
        Me.N_Ry.Size = New System.Drawing.Size(91, 21)
        Me.N_Ry.TabIndex = 137
        Me.N_Ry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Ry.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Ry, "1 ... 700 Н/мм²")
        Me.N_Ry.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'N_t
        '
        Me.N_t.BackColor = System.Drawing.Color.Cornsilk
        Me.N_t.DecimalPlaces = 2
        Me.N_t.Enabled = False
        Me.N_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_t.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_t.Location = New System.Drawing.Point(280, 415)
        Me.N_t.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.N_t.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_t.Name = "N_t"
        Me.N_t.Size = New System.Drawing.Size(91, 21)
        Me.N_t.TabIndex = 140
        Me.N_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_t.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_t, "0,1 ... 300 см")
        Me.N_t.Value = New Decimal(New Integer() {28, 0, 0, 65536})
        '
        'N_a
        '
        Me.N_a.BackColor = System.Drawing.Color.Cornsilk
        Me.N_a.DecimalPlaces = 2
        Me.N_a.Enabled = False
        Me.N_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_a.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_a.Location = New System.Drawing.Point(280, 388)
        Me.N_a.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N_a.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_a.Name = "N_a"
        Me.N_a.Size = New System.Drawing.Size(91, 21)
        Me.N_a.TabIndex = 136
        Me.N_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_a.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_a, "0,1 ... 1000 см")
        Me.N_a.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'N_E
        '
        Me.N_E.BackColor = System.Drawing.Color.Cornsilk
        Me.N_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_E.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_E.Location = New System.Drawing.Point(286, 658)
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
        'N_It
        '
        Me.N_It.BackColor = System.Drawing.Color.Cornsilk
        Me.N_It.DecimalPlaces = 3
        Me.N_It.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_It.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_It.Location = New System.Drawing.Point(280, 246)
        Me.N_It.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_It.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.N_It.Name = "N_It"
        Me.N_It.ReadOnly = True
        Me.N_It.Size = New System.Drawing.Size(91, 21)
        Me.N_It.TabIndex = 144
        Me.N_It.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_It.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_It, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_It.Value = New Decimal(New Integer() {33173, 0, 0, 196608})
        '
        'N_Iy
        '
        Me.N_Iy.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Iy.DecimalPlaces = 2
        Me.N_Iy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Iy.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Iy.Location = New System.Drawing.Point(280, 222)
        Me.N_Iy.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.N_Iy.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Iy.Name = "N_Iy"
        Me.N_Iy.ReadOnly = True
        Me.N_Iy.Size = New System.Drawing.Size(91, 21)
        Me.N_Iy.TabIndex = 130
        Me.N_Iy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Iy.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Iy, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Iy.Value = New Decimal(New Integer() {16025, 0, 0, 65536})
        '
        'N_Ix
        '
        Me.N_Ix.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ix.DecimalPlaces = 2
        Me.N_Ix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ix.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ix.Location = New System.Drawing.Point(280, 198)
        Me.N_Ix.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.N_Ix.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Ix.Name = "N_Ix"
        Me.N_Ix.ReadOnly = True
        Me.N_Ix.Size = New System.Drawing.Size(91, 21)
        Me.N_Ix.TabIndex = 126
        Me.N_Ix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Ix.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Ix, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Ix.Value = New Decimal(New Integer() {143297, 0, 0, 65536})
        '
        'N_Tw
        '
        Me.N_Tw.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tw.DecimalPlaces = 2
        Me.N_Tw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tw.Location = New System.Drawing.Point(280, 294)
        Me.N_Tw.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N_Tw.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.N_Tw.Name = "N_Tw"
        Me.N_Tw.ReadOnly = True
        Me.N_Tw.Size = New System.Drawing.Size(91, 21)
        Me.N_Tw.TabIndex = 122
        Me.N_Tw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tw, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'N_Wcw
        '
        Me.N_Wcw.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Wcw.DecimalPlaces = 2
        Me.N_Wcw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Wcw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Wcw.Location = New System.Drawing.Point(280, 174)
        Me.N_Wcw.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.N_Wcw.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Wcw.Name = "N_Wcw"
        Me.N_Wcw.ReadOnly = True
        Me.N_Wcw.Size = New System.Drawing.Size(91, 21)
        Me.N_Wcw.TabIndex = 117
        Me.N_Wcw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Wcw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Wcw, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Wcw.Value = New Decimal(New Integer() {2528, 0, 0, 0})
        '
        'N_Wcy
        '
        Me.N_Wcy.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Wcy.DecimalPlaces = 2
        Me.N_Wcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Wcy.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Wcy.Location = New System.Drawing.Point(280, 150)
        Me.N_Wcy.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.N_Wcy.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Wcy.Name = "N_Wcy"
        Me.N_Wcy.ReadOnly = True
        Me.N_Wcy.Size = New System.Drawing.Size(91, 21)
        Me.N_Wcy.TabIndex = 112
        Me.N_Wcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Wcy.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Wcy, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Wcy.Value = New Decimal(New Integer() {16025, 0, 0, 131072})
        '
        'N_Bf
        '
        Me.N_Bf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Bf.DecimalPlaces = 2
        Me.N_Bf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Bf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Bf.Location = New System.Drawing.Point(280, 342)
        Me.N_Bf.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.N_Bf.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Bf.Name = "N_Bf"
        Me.N_Bf.ReadOnly = True
        Me.N_Bf.Size = New System.Drawing.Size(91, 21)
        Me.N_Bf.TabIndex = 108
        Me.N_Bf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Bf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Bf, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Bf.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'N_Tf
        '
        Me.N_Tf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tf.DecimalPlaces = 2
        Me.N_Tf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tf.Location = New System.Drawing.Point(280, 318)
        Me.N_Tf.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N_Tf.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.N_Tf.Name = "N_Tf"
        Me.N_Tf.ReadOnly = True
        Me.N_Tf.Size = New System.Drawing.Size(91, 21)
        Me.N_Tf.TabIndex = 104
        Me.N_Tf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tf, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'N_h
        '
        Me.N_h.BackColor = System.Drawing.Color.Cornsilk
        Me.N_h.DecimalPlaces = 2
        Me.N_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_h.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_h.Location = New System.Drawing.Point(280, 270)
        Me.N_h.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.N_h.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_h.Name = "N_h"
        Me.N_h.ReadOnly = True
        Me.N_h.Size = New System.Drawing.Size(91, 21)
        Me.N_h.TabIndex = 100
        Me.N_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_h.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_h, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_h.Value = New Decimal(New Integer() {328, 0, 0, 65536})
        '
        'N_Wcx
        '
        Me.N_Wcx.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Wcx.DecimalPlaces = 2
        Me.N_Wcx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Wcx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Wcx.Location = New System.Drawing.Point(280, 126)
        Me.N_Wcx.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.N_Wcx.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Wcx.Name = "N_Wcx"
        Me.N_Wcx.ReadOnly = True
        Me.N_Wcx.Size = New System.Drawing.Size(91, 21)
        Me.N_Wcx.TabIndex = 57
        Me.N_Wcx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Wcx.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Wcx, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Wcx.Value = New Decimal(New Integer() {87376, 0, 0, 131072})
        '
        'PictureBox21
        '
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox21.Location = New System.Drawing.Point(434, 540)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 192
        Me.PictureBox21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox21, "Перейти к вычислению бимомента (введенные данные сохранятся)")
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.PictureBox24)
        Me.Panel1.Controls.Add(Me.PictureBox23)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.PictureBox22)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1047, 882)
        Me.Panel1.TabIndex = 72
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
        Me.Button1.Location = New System.Drawing.Point(507, 151)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(214, 37)
        Me.Button1.TabIndex = 112
        Me.Button1.Text = "Перейти к указанному расчету"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.PaleGreen
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = My.Resources.Resource1.rkfapayvodsuvpbretku
        Me.PictureBox24.Location = New System.Drawing.Point(727, 86)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 111
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Image = My.Resources.Resource1._01_1
        Me.PictureBox23.Location = New System.Drawing.Point(486, 37)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 109
        Me.PictureBox23.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Location = New System.Drawing.Point(473, 743)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(564, 87)
        Me.Panel2.TabIndex = 108
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(6, 5)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(532, 182)
        Me.Label52.TabIndex = 107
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
        Me.Button5.Location = New System.Drawing.Point(473, 545)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(564, 37)
        Me.Button5.TabIndex = 75
        Me.Button5.Text = "Обновить результат"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.ProgressBar2)
        Me.GroupBox6.Controls.Add(Me.Label65)
        Me.GroupBox6.Controls.Add(Me.ProgressBar1)
        Me.GroupBox6.Controls.Add(Me.Label66)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(473, 588)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(564, 149)
        Me.GroupBox6.TabIndex = 76
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Результат расчета"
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
        Me.Label56.Location = New System.Drawing.Point(21, 112)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(523, 21)
        Me.Label56.TabIndex = 115
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label64.Location = New System.Drawing.Point(6, 63)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(365, 13)
        Me.Label64.TabIndex = 106
        Me.Label64.Text = "Использование сечения по при проверке гибкости (λb) сжатого пояса"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(9, 79)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar2.TabIndex = 105
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label65.Location = New System.Drawing.Point(6, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(289, 13)
        Me.Label65.TabIndex = 104
        Me.Label65.Text = "Использование сечения по сумме всех напряжений (σ)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 41
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label66.Location = New System.Drawing.Point(228, 35)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(0, 18)
        Me.Label66.TabIndex = 40
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button2.Location = New System.Drawing.Point(473, 836)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(564, 37)
        Me.Button2.TabIndex = 77
        Me.Button2.Text = "Пояснительная записка"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label54.Location = New System.Drawing.Point(545, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(438, 16)
        Me.Label54.TabIndex = 74
        Me.Label54.Text = "Пример расчетного сечения с обозначением основных размеров"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox21)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.CMB_Vid_Nagr)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.CMB_Tip_Zakrep)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.CMB_Tip_Balki)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.N_Lef)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.N_E)
        Me.GroupBox2.Controls.Add(Me.PictureBox28)
        Me.GroupBox2.Controls.Add(Me.PictureBox26)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.N_Yc)
        Me.GroupBox2.Controls.Add(Me.PictureBox32)
        Me.GroupBox2.Controls.Add(Me.N_δ2)
        Me.GroupBox2.Controls.Add(Me.N_δ1)
        Me.GroupBox2.Controls.Add(Me.PictureBox31)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.PictureBox18)
        Me.GroupBox2.Controls.Add(Me.PictureBox36)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.N_Ry)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 866)
        Me.GroupBox2.TabIndex = 72
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label50.Location = New System.Drawing.Point(14, 839)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(128, 13)
        Me.Label50.TabIndex = 188
        Me.Label50.Text = "Вид нагрузки в пролете"
        '
        'CMB_Vid_Nagr
        '
        Me.CMB_Vid_Nagr.BackColor = System.Drawing.Color.Gainsboro
        Me.CMB_Vid_Nagr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Vid_Nagr.DropDownHeight = 120
        Me.CMB_Vid_Nagr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Vid_Nagr.Enabled = False
        Me.CMB_Vid_Nagr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Vid_Nagr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Vid_Nagr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Vid_Nagr.FormattingEnabled = True
        Me.CMB_Vid_Nagr.IntegralHeight = False
        Me.CMB_Vid_Nagr.ItemHeight = 13
        Me.CMB_Vid_Nagr.Location = New System.Drawing.Point(208, 836)
        Me.CMB_Vid_Nagr.Name = "CMB_Vid_Nagr"
        Me.CMB_Vid_Nagr.Size = New System.Drawing.Size(240, 21)
        Me.CMB_Vid_Nagr.TabIndex = 186
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label51.Location = New System.Drawing.Point(207, 835)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(242, 23)
        Me.Label51.TabIndex = 187
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(14, 812)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(173, 13)
        Me.Label45.TabIndex = 185
        Me.Label45.Text = "Тип закрепления сжатого пояса"
        '
        'CMB_Tip_Zakrep
        '
        Me.CMB_Tip_Zakrep.BackColor = System.Drawing.Color.Gainsboro
        Me.CMB_Tip_Zakrep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Tip_Zakrep.DropDownHeight = 120
        Me.CMB_Tip_Zakrep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Tip_Zakrep.Enabled = False
        Me.CMB_Tip_Zakrep.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Tip_Zakrep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Tip_Zakrep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Tip_Zakrep.FormattingEnabled = True
        Me.CMB_Tip_Zakrep.IntegralHeight = False
        Me.CMB_Tip_Zakrep.ItemHeight = 13
        Me.CMB_Tip_Zakrep.Location = New System.Drawing.Point(208, 809)
        Me.CMB_Tip_Zakrep.Name = "CMB_Tip_Zakrep"
        Me.CMB_Tip_Zakrep.Size = New System.Drawing.Size(240, 21)
        Me.CMB_Tip_Zakrep.TabIndex = 183
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label49.Location = New System.Drawing.Point(207, 808)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(242, 23)
        Me.Label49.TabIndex = 184
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(14, 785)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(59, 13)
        Me.Label44.TabIndex = 182
        Me.Label44.Text = "Тип балки"
        '
        'CMB_Tip_Balki
        '
        Me.CMB_Tip_Balki.BackColor = System.Drawing.Color.Cornsilk
        Me.CMB_Tip_Balki.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Tip_Balki.DropDownHeight = 120
        Me.CMB_Tip_Balki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Tip_Balki.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Tip_Balki.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Tip_Balki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Tip_Balki.FormattingEnabled = True
        Me.CMB_Tip_Balki.IntegralHeight = False
        Me.CMB_Tip_Balki.ItemHeight = 13
        Me.CMB_Tip_Balki.Items.AddRange(New Object() {"Консольная", "НЕ консольная"})
        Me.CMB_Tip_Balki.Location = New System.Drawing.Point(208, 782)
        Me.CMB_Tip_Balki.Name = "CMB_Tip_Balki"
        Me.CMB_Tip_Balki.Size = New System.Drawing.Size(240, 21)
        Me.CMB_Tip_Balki.TabIndex = 180
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label43.Location = New System.Drawing.Point(207, 781)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(242, 23)
        Me.Label43.TabIndex = 181
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resource1.png83
        Me.PictureBox8.Location = New System.Drawing.Point(15, 711)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(33, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 179
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resource1.png62
        Me.PictureBox7.Location = New System.Drawing.Point(236, 742)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(45, 18)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 178
        Me.PictureBox7.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(383, 743)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 13)
        Me.Label15.TabIndex = 177
        Me.Label15.Text = "м"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(12, 743)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(237, 31)
        Me.Label39.TabIndex = 175
        Me.Label39.Text = "Расстояние между точками закреплений сжатого пояса от поперечных смещений"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(420, 655)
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
        Me.Label34.Location = New System.Drawing.Point(383, 662)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 174
        Me.Label34.Text = "Н/мм"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resource1.png153
        Me.PictureBox9.Location = New System.Drawing.Point(248, 661)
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
        Me.Label37.Location = New System.Drawing.Point(12, 662)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(142, 13)
        Me.Label37.TabIndex = 169
        Me.Label37.Text = "Модуль упругости проката"
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resource1.png74
        Me.PictureBox26.Location = New System.Drawing.Point(247, 688)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(34, 12)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 168
        Me.PictureBox26.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Location = New System.Drawing.Point(12, 688)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(161, 13)
        Me.Label48.TabIndex = 166
        Me.Label48.Text = "Коэффициент условий работы"
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resource1.png84
        Me.PictureBox31.Location = New System.Drawing.Point(248, 712)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(33, 15)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox31.TabIndex = 161
        Me.PictureBox31.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(420, 630)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 143
        Me.Label47.Text = "2"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Location = New System.Drawing.Point(383, 637)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 144
        Me.Label46.Text = "Н/мм"
        '
        'PictureBox18
        '
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox18.Location = New System.Drawing.Point(434, 636)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 136
        Me.PictureBox18.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = My.Resources.Resource1.png73
        Me.PictureBox36.Location = New System.Drawing.Point(242, 636)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(39, 18)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox36.TabIndex = 138
        Me.PictureBox36.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(12, 629)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(212, 26)
        Me.Label38.TabIndex = 134
        Me.Label38.Text = "Расчетное сопротивление проката" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки при растяжении, сжа" & _
            "тии и изгибе"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.CMB_Mesto_Nagruzki)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.PictureBox20)
        Me.GroupBox3.Controls.Add(Me.N_Bw)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.PictureBox19)
        Me.GroupBox3.Controls.Add(Me.N_My)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.PictureBox16)
        Me.GroupBox3.Controls.Add(Me.N_Mx)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox3.Location = New System.Drawing.Point(6, 474)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 147)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Усилия"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(6, 96)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(153, 13)
        Me.Label41.TabIndex = 138
        Me.Label41.Text = "Место приложения нагрузки"
        '
        'CMB_Mesto_Nagruzki
        '
        Me.CMB_Mesto_Nagruzki.BackColor = System.Drawing.Color.Cornsilk
        Me.CMB_Mesto_Nagruzki.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Mesto_Nagruzki.DropDownHeight = 120
        Me.CMB_Mesto_Nagruzki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Mesto_Nagruzki.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Mesto_Nagruzki.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Mesto_Nagruzki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Mesto_Nagruzki.FormattingEnabled = True
        Me.CMB_Mesto_Nagruzki.IntegralHeight = False
        Me.CMB_Mesto_Nagruzki.ItemHeight = 13
        Me.CMB_Mesto_Nagruzki.Items.AddRange(New Object() {"К сжатому поясу", "К растянутому поясу"})
        Me.CMB_Mesto_Nagruzki.Location = New System.Drawing.Point(201, 93)
        Me.CMB_Mesto_Nagruzki.Name = "CMB_Mesto_Nagruzki"
        Me.CMB_Mesto_Nagruzki.Size = New System.Drawing.Size(170, 21)
        Me.CMB_Mesto_Nagruzki.TabIndex = 136
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label40.Location = New System.Drawing.Point(200, 92)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(172, 23)
        Me.Label40.TabIndex = 137
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox2.Location = New System.Drawing.Point(9, 124)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(233, 17)
        Me.CheckBox2.TabIndex = 135
        Me.CheckBox2.Text = "Балка испытывает чистый изгиб (Qx = 0)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resource1.png68
        Me.PictureBox20.Location = New System.Drawing.Point(234, 68)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(41, 15)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 111
        Me.PictureBox20.TabStop = False
        '
        'N_Bw
        '
        Me.N_Bw.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Bw.DecimalPlaces = 4
        Me.N_Bw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Bw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Bw.Location = New System.Drawing.Point(280, 65)
        Me.N_Bw.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_Bw.Name = "N_Bw"
        Me.N_Bw.Size = New System.Drawing.Size(91, 21)
        Me.N_Bw.TabIndex = 110
        Me.N_Bw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Bw.ThousandsSeparator = True
        Me.N_Bw.Value = New Decimal(New Integer() {11, 0, 0, 196608})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label42.Location = New System.Drawing.Point(6, 69)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(156, 13)
        Me.Label42.TabIndex = 109
        Me.Label42.Text = "Изгибно-крутящий бимомент"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(401, 65)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(11, 12)
        Me.Label32.TabIndex = 108
        Me.Label32.Text = "2"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(377, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(26, 13)
        Me.Label33.TabIndex = 107
        Me.Label33.Text = "т·м"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resource1.png65
        Me.PictureBox19.Location = New System.Drawing.Point(232, 44)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(43, 18)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 96
        Me.PictureBox19.TabStop = False
        '
        'N_My
        '
        Me.N_My.BackColor = System.Drawing.Color.Cornsilk
        Me.N_My.DecimalPlaces = 3
        Me.N_My.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_My.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_My.Location = New System.Drawing.Point(280, 41)
        Me.N_My.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_My.Name = "N_My"
        Me.N_My.Size = New System.Drawing.Size(91, 21)
        Me.N_My.TabIndex = 94
        Me.N_My.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_My.ThousandsSeparator = True
        Me.N_My.Value = New Decimal(New Integer() {154, 0, 0, 131072})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(377, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(26, 13)
        Me.Label31.TabIndex = 95
        Me.Label31.Text = "т·м"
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
        'N_Mx
        '
        Me.N_Mx.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Mx.DecimalPlaces = 3
        Me.N_Mx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Mx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Mx.Location = New System.Drawing.Point(280, 17)
        Me.N_Mx.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_Mx.Name = "N_Mx"
        Me.N_Mx.Size = New System.Drawing.Size(91, 21)
        Me.N_Mx.TabIndex = 90
        Me.N_Mx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Mx.ThousandsSeparator = True
        Me.N_Mx.Value = New Decimal(New Integer() {1251, 0, 0, 131072})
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.N_It)
        Me.GroupBox1.Controls.Add(Me.PictureBox17)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.PictureBox15)
        Me.GroupBox1.Controls.Add(Me.N_t)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.N_a)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.N_Iy)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.PictureBox13)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.N_Ix)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.N_Tw)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.N_Wcw)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.N_Wcy)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.N_Bf)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.N_Tf)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.N_h)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.N_Wcx)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox1.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 451)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Параметры сечения"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resource1.png21
        Me.PictureBox17.Location = New System.Drawing.Point(242, 249)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(32, 15)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 147
        Me.PictureBox17.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(398, 246)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(11, 12)
        Me.Label12.TabIndex = 146
        Me.Label12.Text = "4"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(377, 251)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 145
        Me.Label13.Text = "см"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(6, 249)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(141, 13)
        Me.Label30.TabIndex = 143
        Me.Label30.Text = "Момент инерции кручения"
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resource1.png152
        Me.PictureBox15.Location = New System.Drawing.Point(249, 419)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(25, 12)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 142
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Enabled = False
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(377, 419)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 141
        Me.Label28.Text = "см"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(6, 419)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(205, 26)
        Me.Label29.TabIndex = 139
        Me.Label29.Text = "Суммарная толщина стенки и вертикальных полок поясных уголков"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resource1.png151
        Me.PictureBox14.Location = New System.Drawing.Point(246, 394)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(28, 8)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 138
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Enabled = False
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(377, 392)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 13)
        Me.Label17.TabIndex = 137
        Me.Label17.Text = "см"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(6, 392)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(205, 31)
        Me.Label22.TabIndex = 135
        Me.Label22.Text = "Ширина вертикальной полки поясного уголка за вычетом толщины его полки"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox1.Location = New System.Drawing.Point(9, 369)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(325, 17)
        Me.CheckBox1.TabIndex = 134
        Me.CheckBox1.Text = "Пояс имеет фрикционные соединения на поясных уголках"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resource1.png56
        Me.PictureBox12.Location = New System.Drawing.Point(241, 225)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(34, 18)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 133
        Me.PictureBox12.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(397, 221)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 132
        Me.Label19.Text = "4"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(377, 226)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 131
        Me.Label20.Text = "см"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resource1.png55
        Me.PictureBox13.Location = New System.Drawing.Point(241, 201)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(34, 15)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 129
        Me.PictureBox13.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(397, 197)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 12)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "4"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(377, 202)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "см"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(6, 202)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 13)
        Me.Label27.TabIndex = 125
        Me.Label27.Text = "Моменты инерции"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resource1.png150
        Me.PictureBox10.Location = New System.Drawing.Point(239, 297)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(35, 15)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 124
        Me.PictureBox10.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(377, 298)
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
        Me.Label24.Location = New System.Drawing.Point(6, 298)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(91, 13)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = "Толщина стенки"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resource1.png148
        Me.PictureBox6.Location = New System.Drawing.Point(225, 177)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 15)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 120
        Me.PictureBox6.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(397, 173)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 12)
        Me.Label18.TabIndex = 119
        Me.Label18.Text = "4"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(377, 178)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 118
        Me.Label21.Text = "см"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resource1.png149
        Me.PictureBox5.Location = New System.Drawing.Point(227, 153)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(48, 18)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 115
        Me.PictureBox5.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(397, 149)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 12)
        Me.Label11.TabIndex = 114
        Me.Label11.Text = "3"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(377, 154)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 113
        Me.Label16.Text = "см"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resource1.png118
        Me.PictureBox11.Location = New System.Drawing.Point(241, 344)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(34, 19)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 110
        Me.PictureBox11.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(377, 346)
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
        Me.Label9.Location = New System.Drawing.Point(6, 346)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 13)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Ширина сжатого пояса"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resource1.png119
        Me.PictureBox4.Location = New System.Drawing.Point(242, 321)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 18)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 106
        Me.PictureBox4.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(377, 322)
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
        Me.Label7.Location = New System.Drawing.Point(6, 322)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 13)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Толщина сжатого пояса"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resource1.png63
        Me.PictureBox1.Location = New System.Drawing.Point(247, 273)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 13)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(377, 274)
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
        Me.Label5.Location = New System.Drawing.Point(6, 274)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Высота сечения"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resource1.png147
        Me.PictureBox3.Location = New System.Drawing.Point(226, 129)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 15)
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
        Me.Label1.Location = New System.Drawing.Point(397, 125)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(377, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "см"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(6, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(214, 41)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Моменты сопротивления сечения," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "вычисленные для наиб" & _
            "олее сжатой" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "точки [сжатого] пояса"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
        Me.PictureBox2.Location = New System.Drawing.Point(275, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 108)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 44
        Me.PictureBox2.TabStop = False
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
        Me.Label10.Text = "Расчетное сечение: сварной двутавр"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.PaleGreen
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label53.Location = New System.Drawing.Point(486, 84)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(259, 114)
        Me.Label53.TabIndex = 110
        Me.Label53.Text = "Данный расчет является правомочным, если выполняется требование расчета балки на " & _
            "прочность"
        Me.Label53.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Image = My.Resources.Resource1._006
        Me.PictureBox22.Location = New System.Drawing.Point(473, 26)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(564, 513)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox22.TabIndex = 73
        Me.PictureBox22.TabStop = False
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1047, 882)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form6"
        Me.Text = "006. Проверка общей устойчивости балки 1-го класса. ProjectSteel"
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Yc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_δ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_δ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Lef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_It, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Iy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Wcw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Wcy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Wcx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_My, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
