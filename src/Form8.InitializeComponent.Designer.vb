Partial Class Form8
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Схема 1", 0)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Схема 2", 1)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Схема 3", 2)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.N_γc = New System.Windows.Forms.NumericUpDown
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label72 = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.Label68 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label69 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.N_S = New System.Windows.Forms.NumericUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.N_h1 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.N_a1 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.N_a = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.CHK_Opiranie_plit = New System.Windows.Forms.CheckBox
        Me.CMB_Schvy_poyasa = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.NDN_F = New System.Windows.Forms.NumericUpDown
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.NDN_b = New System.Windows.Forms.NumericUpDown
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CHK_Privarka = New System.Windows.Forms.CheckBox
        Me.CMB_Rejim = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.NDN_Ap = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.CMB_Marka = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.NDN_ycr = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.NDN_hr = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.NDN_br = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.NDN_Itp = New System.Windows.Forms.NumericUpDown
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.NDN_Ixp = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.N_γd = New System.Windows.Forms.NumericUpDown
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.N_γf = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.N_E = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.N_Ry = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.N_Qx = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.N_Mx = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CHK_Prilojenie_k_rastyanutomu = New System.Windows.Forms.CheckBox
        Me.CHK_Frikcion = New System.Windows.Forms.CheckBox
        Me.CHK_F = New System.Windows.Forms.CheckBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.N_Ix = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.N_R = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.N_C = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.N_Bf2 = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.CHK_Kranovaya = New System.Windows.Forms.CheckBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.N_Tw = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.N_Bf1 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.N_Tf = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.N_h = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_γc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NDN_F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_ycr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_hr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_br, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Itp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ixp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_γd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_γf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Qx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.PictureBox33)
        Me.Panel1.Controls.Add(Me.PictureBox37)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.N_γc)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.PictureBox24)
        Me.Panel1.Controls.Add(Me.PictureBox23)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.PictureBox22)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1048, 940)
        Me.Panel1.TabIndex = 0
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
        Me.Button4.Location = New System.Drawing.Point(483, 251)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(247, 37)
        Me.Button4.TabIndex = 128
        Me.Button4.Text = "Перейти к расчету ребер жесткости"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox33.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox33.Location = New System.Drawing.Point(882, 497)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox33.TabIndex = 124
        Me.PictureBox33.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox33, "Показать подсказку")
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resource1.png74
        Me.PictureBox37.Location = New System.Drawing.Point(713, 499)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(34, 12)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox37.TabIndex = 127
        Me.PictureBox37.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label73.Location = New System.Drawing.Point(479, 499)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(161, 13)
        Me.Label73.TabIndex = 125
        Me.Label73.Text = "Коэффициент условий работы"
        '
        'N_γc
        '
        Me.N_γc.BackColor = System.Drawing.Color.Cornsilk
        Me.N_γc.DecimalPlaces = 2
        Me.N_γc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_γc.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_γc.Location = New System.Drawing.Point(753, 494)
        Me.N_γc.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.N_γc.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_γc.Name = "N_γc"
        Me.N_γc.Size = New System.Drawing.Size(91, 21)
        Me.N_γc.TabIndex = 126
        Me.N_γc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_γc.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_γc, "0,1 ... 2")
        Me.N_γc.Value = New Decimal(New Integer() {9, 0, 0, 65536})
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
        Me.Button3.Location = New System.Drawing.Point(483, 208)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(247, 37)
        Me.Button3.TabIndex = 123
        Me.Button3.Text = "Перейти к расчету устойчивости"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Label72)
        Me.Panel2.Location = New System.Drawing.Point(473, 801)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(564, 87)
        Me.Panel2.TabIndex = 122
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label72.Location = New System.Drawing.Point(6, 5)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(532, 182)
        Me.Label72.TabIndex = 107
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ListView1.FullRowSelect = True
        ListViewItem26.StateImageIndex = 0
        ListViewItem27.StateImageIndex = 0
        ListViewItem28.StateImageIndex = 0
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem26, ListViewItem27, ListViewItem28})
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(339, -274)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(353, 322)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 117
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.SmallIcon
        Me.ListView1.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "sch_08_01.png")
        Me.ImageList1.Images.SetKeyName(1, "sch_08_02.png")
        Me.ImageList1.Images.SetKeyName(2, "sch_08_03.png")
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
        Me.Button5.Location = New System.Drawing.Point(473, 551)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(564, 37)
        Me.Button5.TabIndex = 119
        Me.Button5.Text = "Обновить результат"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.ProgressBar3)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Controls.Add(Me.Label67)
        Me.GroupBox7.Controls.Add(Me.ProgressBar2)
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Controls.Add(Me.ProgressBar1)
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(473, 594)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(564, 198)
        Me.GroupBox7.TabIndex = 120
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Результат расчета"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Red
        Me.Label75.Location = New System.Drawing.Point(476, 124)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(82, 23)
        Me.Label75.TabIndex = 120
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label76.Location = New System.Drawing.Point(6, 108)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(213, 13)
        Me.Label76.TabIndex = 119
        Me.Label76.Text = "Использование стенки по напряжениям"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(9, 124)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar3.TabIndex = 118
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Red
        Me.Label64.Location = New System.Drawing.Point(476, 79)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(82, 23)
        Me.Label64.TabIndex = 117
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(476, 35)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(82, 23)
        Me.Label65.TabIndex = 116
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Red
        Me.Label66.Location = New System.Drawing.Point(21, 162)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(523, 21)
        Me.Label66.TabIndex = 115
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label67.Location = New System.Drawing.Point(6, 63)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(375, 13)
        Me.Label67.TabIndex = 106
        Me.Label67.Text = "Использование стенки по условной гибкости (дополнительное условие)"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(9, 79)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar2.TabIndex = 105
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label68.Location = New System.Drawing.Point(6, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(340, 13)
        Me.Label68.TabIndex = 104
        Me.Label68.Text = "Использование стенки по условной гибкости (основное условие)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 41
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label69.Location = New System.Drawing.Point(228, 35)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(0, 18)
        Me.Label69.TabIndex = 40
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button2.Location = New System.Drawing.Point(473, 895)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(564, 37)
        Me.Button2.TabIndex = 121
        Me.Button2.Text = "Пояснительная записка"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label70)
        Me.GroupBox6.Controls.Add(Me.PictureBox30)
        Me.GroupBox6.Controls.Add(Me.PictureBox31)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.N_S)
        Me.GroupBox6.Controls.Add(Me.Label71)
        Me.GroupBox6.Controls.Add(Me.PictureBox8)
        Me.GroupBox6.Controls.Add(Me.N_h1)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.PictureBox3)
        Me.GroupBox6.Controls.Add(Me.N_a1)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.PictureBox7)
        Me.GroupBox6.Controls.Add(Me.N_a)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label106)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox6.Location = New System.Drawing.Point(473, 338)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(566, 151)
        Me.GroupBox6.TabIndex = 118
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Параметры расстановки ребер жесткости"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label70.Location = New System.Drawing.Point(6, 117)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(210, 29)
        Me.Label70.TabIndex = 143
        Me.Label70.Text = "Ширина полки поясного уголка во фрикционном соединении"
        '
        'PictureBox30
        '
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox30.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox30.Location = New System.Drawing.Point(409, 86)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 137
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resource1.png213
        Me.PictureBox31.Location = New System.Drawing.Point(249, 121)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(27, 8)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox31.TabIndex = 142
        Me.PictureBox31.TabStop = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(6, 83)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(210, 30)
        Me.Label17.TabIndex = 143
        Me.Label17.Text = "Расстояние от границы расчетного отсека до центра продольного ребра"
        '
        'N_S
        '
        Me.N_S.BackColor = System.Drawing.Color.Cornsilk
        Me.N_S.DecimalPlaces = 2
        Me.N_S.Enabled = False
        Me.N_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_S.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_S.Location = New System.Drawing.Point(280, 113)
        Me.N_S.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.N_S.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_S.Name = "N_S"
        Me.N_S.Size = New System.Drawing.Size(91, 21)
        Me.N_S.TabIndex = 140
        Me.N_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_S.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_S, "1 ... 50 см")
        Me.N_S.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label71.Location = New System.Drawing.Point(377, 117)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(23, 13)
        Me.Label71.TabIndex = 141
        Me.Label71.Text = "см"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resource1.png211
        Me.PictureBox8.Location = New System.Drawing.Point(241, 84)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(35, 17)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 142
        Me.PictureBox8.TabStop = False
        '
        'N_h1
        '
        Me.N_h1.BackColor = System.Drawing.Color.Cornsilk
        Me.N_h1.DecimalPlaces = 2
        Me.N_h1.Enabled = False
        Me.N_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_h1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_h1.Location = New System.Drawing.Point(280, 82)
        Me.N_h1.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_h1.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.N_h1.Name = "N_h1"
        Me.N_h1.Size = New System.Drawing.Size(91, 21)
        Me.N_h1.TabIndex = 140
        Me.N_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_h1.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_h1, "не менее 3 см")
        Me.N_h1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(377, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 13)
        Me.Label18.TabIndex = 141
        Me.Label18.Text = "см"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(6, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 26)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "Шаг дополнительных поперечных ребер" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ширина расчетного отсека)"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resource1.png210
        Me.PictureBox3.Location = New System.Drawing.Point(241, 54)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 96
        Me.PictureBox3.TabStop = False
        '
        'N_a1
        '
        Me.N_a1.BackColor = System.Drawing.Color.Cornsilk
        Me.N_a1.DecimalPlaces = 2
        Me.N_a1.Enabled = False
        Me.N_a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_a1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_a1.Location = New System.Drawing.Point(280, 48)
        Me.N_a1.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_a1.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.N_a1.Name = "N_a1"
        Me.N_a1.Size = New System.Drawing.Size(91, 21)
        Me.N_a1.TabIndex = 94
        Me.N_a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_a1.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_a1, "не менее 3 см")
        Me.N_a1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(377, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "см"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resource1.png151
        Me.PictureBox7.Location = New System.Drawing.Point(247, 24)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(28, 8)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 92
        Me.PictureBox7.TabStop = False
        '
        'N_a
        '
        Me.N_a.BackColor = System.Drawing.Color.Cornsilk
        Me.N_a.DecimalPlaces = 2
        Me.N_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_a.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_a.Location = New System.Drawing.Point(280, 17)
        Me.N_a.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.N_a.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.N_a.Name = "N_a"
        Me.N_a.Size = New System.Drawing.Size(91, 21)
        Me.N_a.TabIndex = 90
        Me.N_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_a.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_a, "не менее 3 см")
        Me.N_a.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(377, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "см"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label106.Location = New System.Drawing.Point(6, 21)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(175, 26)
        Me.Label106.TabIndex = 89
        Me.Label106.Text = "Шаг основных поперечных ребер" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ширина расчетного отсека)"
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.PaleGreen
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = My.Resources.Resource1.rkfapayvodsuvpbretku
        Me.PictureBox24.Location = New System.Drawing.Point(718, 76)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 116
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Image = My.Resources.Resource1._01_1
        Me.PictureBox23.Location = New System.Drawing.Point(477, 28)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 114
        Me.PictureBox23.TabStop = False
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
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "Пример расчетного сечения с обозначением основных размеров"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox38)
        Me.GroupBox2.Controls.Add(Me.PictureBox32)
        Me.GroupBox2.Controls.Add(Me.CHK_Opiranie_plit)
        Me.GroupBox2.Controls.Add(Me.CMB_Schvy_poyasa)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.PictureBox27)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox29)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.N_γd)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.N_γf)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.N_E)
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
        Me.GroupBox2.Size = New System.Drawing.Size(455, 925)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        '
        'PictureBox38
        '
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox38.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox38.Location = New System.Drawing.Point(433, 645)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox38.TabIndex = 197
        Me.PictureBox38.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox32.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox32.Location = New System.Drawing.Point(433, 719)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox32.TabIndex = 196
        Me.PictureBox32.TabStop = False
        '
        'CHK_Opiranie_plit
        '
        Me.CHK_Opiranie_plit.AutoSize = True
        Me.CHK_Opiranie_plit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Opiranie_plit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Opiranie_plit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Opiranie_plit.Location = New System.Drawing.Point(15, 902)
        Me.CHK_Opiranie_plit.Name = "CHK_Opiranie_plit"
        Me.CHK_Opiranie_plit.Size = New System.Drawing.Size(271, 17)
        Me.CHK_Opiranie_plit.TabIndex = 124
        Me.CHK_Opiranie_plit.Text = "На балку непрерывно опирается настил (плиты)"
        Me.CHK_Opiranie_plit.UseVisualStyleBackColor = True
        '
        'CMB_Schvy_poyasa
        '
        Me.CMB_Schvy_poyasa.BackColor = System.Drawing.Color.Cornsilk
        Me.CMB_Schvy_poyasa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Schvy_poyasa.DropDownHeight = 120
        Me.CMB_Schvy_poyasa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Schvy_poyasa.Enabled = False
        Me.CMB_Schvy_poyasa.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Schvy_poyasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Schvy_poyasa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Schvy_poyasa.FormattingEnabled = True
        Me.CMB_Schvy_poyasa.IntegralHeight = False
        Me.CMB_Schvy_poyasa.ItemHeight = 13
        Me.CMB_Schvy_poyasa.Items.AddRange(New Object() {"Двусторонние", "Односторонние"})
        Me.CMB_Schvy_poyasa.Location = New System.Drawing.Point(286, 875)
        Me.CMB_Schvy_poyasa.Name = "CMB_Schvy_poyasa"
        Me.CMB_Schvy_poyasa.Size = New System.Drawing.Size(163, 21)
        Me.CMB_Schvy_poyasa.TabIndex = 119
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label15.Location = New System.Drawing.Point(285, 874)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(165, 23)
        Me.Label15.TabIndex = 120
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(12, 878)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(219, 13)
        Me.Label39.TabIndex = 195
        Me.Label39.Text = "Швы, соединяющие стенку и пояса балки"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.NDN_F)
        Me.GroupBox5.Controls.Add(Me.PictureBox28)
        Me.GroupBox5.Controls.Add(Me.PictureBox26)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.NDN_b)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox5.Location = New System.Drawing.Point(6, 629)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(417, 65)
        Me.GroupBox5.TabIndex = 118
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Параметры локального усилия"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label62.Location = New System.Drawing.Point(6, 18)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(155, 13)
        Me.Label62.TabIndex = 118
        Me.Label62.Text = "Величина локального усилия"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label61.Location = New System.Drawing.Point(377, 18)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 13)
        Me.Label61.TabIndex = 120
        Me.Label61.Text = "т"
        '
        'NDN_F
        '
        Me.NDN_F.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_F.DecimalPlaces = 3
        Me.NDN_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_F.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_F.Location = New System.Drawing.Point(280, 14)
        Me.NDN_F.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_F.Name = "NDN_F"
        Me.NDN_F.Size = New System.Drawing.Size(91, 21)
        Me.NDN_F.TabIndex = 119
        Me.NDN_F.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_F.ThousandsSeparator = True
        Me.NDN_F.Value = New Decimal(New Integer() {162, 0, 0, 65536})
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = My.Resources.Resource1.png61
        Me.PictureBox28.Location = New System.Drawing.Point(243, 17)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 121
        Me.PictureBox28.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resource1.png212
        Me.PictureBox26.Location = New System.Drawing.Point(248, 42)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(26, 13)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 125
        Me.PictureBox26.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(6, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(159, 13)
        Me.Label60.TabIndex = 122
        Me.Label60.Text = "Длина распределения усилия"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Location = New System.Drawing.Point(377, 42)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 13)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "см"
        '
        'NDN_b
        '
        Me.NDN_b.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_b.DecimalPlaces = 2
        Me.NDN_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_b.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_b.Location = New System.Drawing.Point(280, 38)
        Me.NDN_b.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NDN_b.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_b.Name = "NDN_b"
        Me.NDN_b.Size = New System.Drawing.Size(91, 21)
        Me.NDN_b.TabIndex = 123
        Me.NDN_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_b.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_b, "0,1 ... 50 см")
        Me.NDN_b.Value = New Decimal(New Integer() {156, 0, 0, 65536})
        '
        'PictureBox27
        '
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox27.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox27.Location = New System.Drawing.Point(434, 822)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 118
        Me.PictureBox27.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.CHK_Privarka)
        Me.GroupBox4.Controls.Add(Me.CMB_Rejim)
        Me.GroupBox4.Controls.Add(Me.Label63)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.PictureBox17)
        Me.GroupBox4.Controls.Add(Me.NDN_Ap)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.CMB_Marka)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.PictureBox35)
        Me.GroupBox4.Controls.Add(Me.NDN_ycr)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.PictureBox20)
        Me.GroupBox4.Controls.Add(Me.NDN_hr)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.PictureBox21)
        Me.GroupBox4.Controls.Add(Me.NDN_br)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.PictureBox25)
        Me.GroupBox4.Controls.Add(Me.NDN_Itp)
        Me.GroupBox4.Controls.Add(Me.PictureBox34)
        Me.GroupBox4.Controls.Add(Me.NDN_Ixp)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox4.Location = New System.Drawing.Point(6, 386)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(417, 240)
        Me.GroupBox4.TabIndex = 194
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Параметры рельса"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(6, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 13)
        Me.Label16.TabIndex = 142
        Me.Label16.Text = "Режим работы крана"
        '
        'CHK_Privarka
        '
        Me.CHK_Privarka.AutoSize = True
        Me.CHK_Privarka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Privarka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Privarka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Privarka.Location = New System.Drawing.Point(10, 218)
        Me.CHK_Privarka.Name = "CHK_Privarka"
        Me.CHK_Privarka.Size = New System.Drawing.Size(393, 17)
        Me.CHK_Privarka.TabIndex = 121
        Me.CHK_Privarka.Text = "Рельс приварен к поясу балки, что обеспечивает их совместную работу"
        Me.CHK_Privarka.UseVisualStyleBackColor = True
        '
        'CMB_Rejim
        '
        Me.CMB_Rejim.BackColor = System.Drawing.Color.Cornsilk
        Me.CMB_Rejim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Rejim.DropDownHeight = 120
        Me.CMB_Rejim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Rejim.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Rejim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Rejim.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Rejim.FormattingEnabled = True
        Me.CMB_Rejim.IntegralHeight = False
        Me.CMB_Rejim.ItemHeight = 13
        Me.CMB_Rejim.Items.AddRange(New Object() {"6К", "7К", "8К с гибким подвесом груза", "8К с жестким подвесом груза", "Другие режимы работы"})
        Me.CMB_Rejim.Location = New System.Drawing.Point(233, 42)
        Me.CMB_Rejim.Name = "CMB_Rejim"
        Me.CMB_Rejim.Size = New System.Drawing.Size(170, 21)
        Me.CMB_Rejim.TabIndex = 141
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label63.Location = New System.Drawing.Point(232, 41)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(172, 23)
        Me.Label63.TabIndex = 143
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(6, 196)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(137, 13)
        Me.Label32.TabIndex = 119
        Me.Label32.Text = "Площадь сечения рельса"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(396, 190)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 12)
        Me.Label33.TabIndex = 118
        Me.Label33.Text = "2"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resource1.png129
        Me.PictureBox17.Location = New System.Drawing.Point(236, 194)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(39, 18)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 117
        Me.PictureBox17.TabStop = False
        '
        'NDN_Ap
        '
        Me.NDN_Ap.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ap.DecimalPlaces = 2
        Me.NDN_Ap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ap.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ap.Location = New System.Drawing.Point(280, 192)
        Me.NDN_Ap.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Ap.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Ap.Name = "NDN_Ap"
        Me.NDN_Ap.ReadOnly = True
        Me.NDN_Ap.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ap.TabIndex = 115
        Me.NDN_Ap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ap.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Ap, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.NDN_Ap.Value = New Decimal(New Integer() {10585, 0, 0, 131072})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(377, 196)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 116
        Me.Label30.Text = "см"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label51.Location = New System.Drawing.Point(6, 171)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(202, 13)
        Me.Label51.TabIndex = 113
        Me.Label51.Text = "Расстояние от подошвы до ц. тяжести"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label50.Location = New System.Drawing.Point(6, 146)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 13)
        Me.Label50.TabIndex = 112
        Me.Label50.Text = "Высота рельса"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Location = New System.Drawing.Point(6, 121)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(134, 13)
        Me.Label49.TabIndex = 111
        Me.Label49.Text = "Ширина подошвы рельса"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label42.Location = New System.Drawing.Point(6, 96)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(201, 13)
        Me.Label42.TabIndex = 110
        Me.Label42.Text = "Момент инерции при кручении рельса"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label40.Location = New System.Drawing.Point(6, 71)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(131, 13)
        Me.Label40.TabIndex = 109
        Me.Label40.Text = "Момент инерции рельса"
        '
        'CMB_Marka
        '
        Me.CMB_Marka.BackColor = System.Drawing.Color.Cornsilk
        Me.CMB_Marka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMB_Marka.DropDownHeight = 120
        Me.CMB_Marka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Marka.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CMB_Marka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CMB_Marka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CMB_Marka.FormattingEnabled = True
        Me.CMB_Marka.IntegralHeight = False
        Me.CMB_Marka.ItemHeight = 13
        Me.CMB_Marka.Items.AddRange(New Object() {"КР70 ГОСТ 4121-96", "КР80 ГОСТ 4121-96", "КР100 ГОСТ 4121-96", "КР120 ГОСТ 4121-96", "КР140 ГОСТ 4121-96", "Р50 ГОСТ Р 51685-2000", "Р65 ГОСТ Р 51685-2000", "Р65К ГОСТ Р 51685-2000", "Р75 ГОСТ Р 51685-2000"})
        Me.CMB_Marka.Location = New System.Drawing.Point(233, 15)
        Me.CMB_Marka.Name = "CMB_Marka"
        Me.CMB_Marka.Size = New System.Drawing.Size(170, 21)
        Me.CMB_Marka.TabIndex = 108
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(377, 171)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 13)
        Me.Label41.TabIndex = 107
        Me.Label41.Text = "см"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = My.Resources.Resource1.png124
        Me.PictureBox35.Location = New System.Drawing.Point(235, 173)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(40, 14)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox35.TabIndex = 106
        Me.PictureBox35.TabStop = False
        '
        'NDN_ycr
        '
        Me.NDN_ycr.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_ycr.DecimalPlaces = 2
        Me.NDN_ycr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_ycr.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_ycr.Location = New System.Drawing.Point(280, 167)
        Me.NDN_ycr.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_ycr.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_ycr.Name = "NDN_ycr"
        Me.NDN_ycr.ReadOnly = True
        Me.NDN_ycr.Size = New System.Drawing.Size(91, 21)
        Me.NDN_ycr.TabIndex = 105
        Me.NDN_ycr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_ycr.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_ycr, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.NDN_ycr.Value = New Decimal(New Integer() {755, 0, 0, 131072})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Location = New System.Drawing.Point(377, 146)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 13)
        Me.Label43.TabIndex = 104
        Me.Label43.Text = "см"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resource1.png123
        Me.PictureBox20.Location = New System.Drawing.Point(240, 145)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(35, 16)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 103
        Me.PictureBox20.TabStop = False
        '
        'NDN_hr
        '
        Me.NDN_hr.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_hr.DecimalPlaces = 2
        Me.NDN_hr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_hr.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_hr.Location = New System.Drawing.Point(280, 142)
        Me.NDN_hr.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_hr.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_hr.Name = "NDN_hr"
        Me.NDN_hr.ReadOnly = True
        Me.NDN_hr.Size = New System.Drawing.Size(91, 21)
        Me.NDN_hr.TabIndex = 102
        Me.NDN_hr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_hr.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_hr, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.NDN_hr.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(377, 121)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 13)
        Me.Label44.TabIndex = 101
        Me.Label44.Text = "см"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resource1.png122
        Me.PictureBox21.Location = New System.Drawing.Point(242, 120)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(33, 16)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 100
        Me.PictureBox21.TabStop = False
        '
        'NDN_br
        '
        Me.NDN_br.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_br.DecimalPlaces = 2
        Me.NDN_br.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_br.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_br.Location = New System.Drawing.Point(280, 117)
        Me.NDN_br.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_br.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_br.Name = "NDN_br"
        Me.NDN_br.ReadOnly = True
        Me.NDN_br.Size = New System.Drawing.Size(91, 21)
        Me.NDN_br.TabIndex = 99
        Me.NDN_br.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_br.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_br, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.NDN_br.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(396, 90)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 12)
        Me.Label45.TabIndex = 98
        Me.Label45.Text = "4"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(377, 96)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(23, 13)
        Me.Label52.TabIndex = 97
        Me.Label52.Text = "см"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(396, 65)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(11, 12)
        Me.Label55.TabIndex = 96
        Me.Label55.Text = "4"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resource1.png125
        Me.PictureBox25.Location = New System.Drawing.Point(237, 95)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(38, 18)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 95
        Me.PictureBox25.TabStop = False
        '
        'NDN_Itp
        '
        Me.NDN_Itp.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Itp.DecimalPlaces = 2
        Me.NDN_Itp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Itp.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Itp.Location = New System.Drawing.Point(280, 92)
        Me.NDN_Itp.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Itp.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Itp.Name = "NDN_Itp"
        Me.NDN_Itp.ReadOnly = True
        Me.NDN_Itp.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Itp.TabIndex = 93
        Me.NDN_Itp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Itp.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Itp, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.NDN_Itp.Value = New Decimal(New Integer() {700, 0, 0, 0})
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = My.Resources.Resource1.png121
        Me.PictureBox34.Location = New System.Drawing.Point(234, 70)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(41, 18)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox34.TabIndex = 92
        Me.PictureBox34.TabStop = False
        '
        'NDN_Ixp
        '
        Me.NDN_Ixp.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ixp.DecimalPlaces = 2
        Me.NDN_Ixp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ixp.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ixp.Location = New System.Drawing.Point(280, 67)
        Me.NDN_Ixp.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Ixp.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Ixp.Name = "NDN_Ixp"
        Me.NDN_Ixp.ReadOnly = True
        Me.NDN_Ixp.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ixp.TabIndex = 90
        Me.NDN_Ixp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ixp.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Ixp, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.NDN_Ixp.Value = New Decimal(New Integer() {276843, 0, 0, 131072})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(377, 71)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 13)
        Me.Label56.TabIndex = 91
        Me.Label56.Text = "см"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label57.Location = New System.Drawing.Point(6, 18)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(79, 13)
        Me.Label57.TabIndex = 89
        Me.Label57.Text = "Марка рельса"
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label58.Location = New System.Drawing.Point(232, 14)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(172, 23)
        Me.Label58.TabIndex = 114
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resource1.png128
        Me.PictureBox29.Location = New System.Drawing.Point(246, 827)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 121
        Me.PictureBox29.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(12, 826)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 13)
        Me.Label59.TabIndex = 119
        Me.Label59.Text = "Коэффициент динамичности"
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox5.Location = New System.Drawing.Point(434, 850)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 189
        Me.PictureBox5.TabStop = False
        '
        'N_γd
        '
        Me.N_γd.BackColor = System.Drawing.Color.Cornsilk
        Me.N_γd.DecimalPlaces = 3
        Me.N_γd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_γd.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_γd.Location = New System.Drawing.Point(286, 821)
        Me.N_γd.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.N_γd.Minimum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.N_γd.Name = "N_γd"
        Me.N_γd.Size = New System.Drawing.Size(91, 21)
        Me.N_γd.TabIndex = 120
        Me.N_γd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_γd.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_γd, "0,7 ... 8")
        Me.N_γd.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resource1.png89
        Me.PictureBox6.Location = New System.Drawing.Point(245, 854)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(36, 14)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 192
        Me.PictureBox6.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(12, 853)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(205, 13)
        Me.Label12.TabIndex = 190
        Me.Label12.Text = "Коэффициент надежности по нагрузке"
        '
        'N_γf
        '
        Me.N_γf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_γf.DecimalPlaces = 3
        Me.N_γf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_γf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_γf.Location = New System.Drawing.Point(286, 848)
        Me.N_γf.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.N_γf.Minimum = New Decimal(New Integer() {9, 0, 0, 65536})
        Me.N_γf.Name = "N_γf"
        Me.N_γf.Size = New System.Drawing.Size(91, 21)
        Me.N_γf.TabIndex = 191
        Me.N_γf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_γf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_γf, "0,9 ... 1,5")
        Me.N_γf.Value = New Decimal(New Integer() {11, 0, 0, 65536})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(420, 794)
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
        Me.Label34.Location = New System.Drawing.Point(383, 801)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 174
        Me.Label34.Text = "Н/мм"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resource1.png153
        Me.PictureBox9.Location = New System.Drawing.Point(248, 800)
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
        Me.Label37.Location = New System.Drawing.Point(12, 801)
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
        Me.N_E.Location = New System.Drawing.Point(286, 797)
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
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(420, 769)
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
        Me.Label46.Location = New System.Drawing.Point(383, 776)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 144
        Me.Label46.Text = "Н/мм"
        '
        'PictureBox18
        '
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox18.Location = New System.Drawing.Point(434, 775)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 136
        Me.PictureBox18.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = My.Resources.Resource1.png73
        Me.PictureBox36.Location = New System.Drawing.Point(242, 775)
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
        Me.Label38.Location = New System.Drawing.Point(12, 768)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(212, 26)
        Me.Label38.TabIndex = 134
        Me.Label38.Text = "Расчетное сопротивление проката" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки при растяжении, сжатии и изгибе"
        '
        'N_Ry
        '
        Me.N_Ry.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ry.DecimalPlaces = 1
        Me.N_Ry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ry.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ry.Location = New System.Drawing.Point(286, 772)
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.PictureBox19)
        Me.GroupBox3.Controls.Add(Me.N_Qx)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.PictureBox16)
        Me.GroupBox3.Controls.Add(Me.N_Mx)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox3.Location = New System.Drawing.Point(6, 698)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 68)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Усилия (средние значения в пределах отсека между ребрами)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(6, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 13)
        Me.Label11.TabIndex = 139
        Me.Label11.Text = "Поперечная сила"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resource1.png66
        Me.PictureBox19.Location = New System.Drawing.Point(235, 43)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 96
        Me.PictureBox19.TabStop = False
        '
        'N_Qx
        '
        Me.N_Qx.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Qx.DecimalPlaces = 3
        Me.N_Qx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Qx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Qx.Location = New System.Drawing.Point(280, 41)
        Me.N_Qx.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.N_Qx.Name = "N_Qx"
        Me.N_Qx.Size = New System.Drawing.Size(91, 21)
        Me.N_Qx.TabIndex = 94
        Me.N_Qx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Qx.ThousandsSeparator = True
        Me.N_Qx.Value = New Decimal(New Integer() {34, 0, 0, 65536})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(377, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 95
        Me.Label31.Text = "т"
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
        Me.N_Mx.Value = New Decimal(New Integer() {731, 0, 0, 131072})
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
        Me.Label35.Size = New System.Drawing.Size(115, 13)
        Me.Label35.TabIndex = 89
        Me.Label35.Text = "Изгибающий момент"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CHK_Prilojenie_k_rastyanutomu)
        Me.GroupBox1.Controls.Add(Me.CHK_Frikcion)
        Me.GroupBox1.Controls.Add(Me.CHK_F)
        Me.GroupBox1.Controls.Add(Me.PictureBox15)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.N_Ix)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.N_R)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.PictureBox13)
        Me.GroupBox1.Controls.Add(Me.N_C)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.Controls.Add(Me.N_Bf2)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.CHK_Kranovaya)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.N_Tw)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.N_Bf1)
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
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox1.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 362)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Параметры сечения"
        '
        'CHK_Prilojenie_k_rastyanutomu
        '
        Me.CHK_Prilojenie_k_rastyanutomu.AutoSize = True
        Me.CHK_Prilojenie_k_rastyanutomu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Prilojenie_k_rastyanutomu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Prilojenie_k_rastyanutomu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Prilojenie_k_rastyanutomu.Location = New System.Drawing.Point(11, 134)
        Me.CHK_Prilojenie_k_rastyanutomu.Name = "CHK_Prilojenie_k_rastyanutomu"
        Me.CHK_Prilojenie_k_rastyanutomu.Size = New System.Drawing.Size(241, 17)
        Me.CHK_Prilojenie_k_rastyanutomu.TabIndex = 123
        Me.CHK_Prilojenie_k_rastyanutomu.Text = "Нагрузка приложена к растянутому поясу"
        Me.CHK_Prilojenie_k_rastyanutomu.UseVisualStyleBackColor = True
        '
        'CHK_Frikcion
        '
        Me.CHK_Frikcion.AutoSize = True
        Me.CHK_Frikcion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Frikcion.Enabled = False
        Me.CHK_Frikcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Frikcion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Frikcion.Location = New System.Drawing.Point(11, 116)
        Me.CHK_Frikcion.Name = "CHK_Frikcion"
        Me.CHK_Frikcion.Size = New System.Drawing.Size(214, 17)
        Me.CHK_Frikcion.TabIndex = 122
        Me.CHK_Frikcion.Text = "Поясные соединения - фрикционные"
        Me.CHK_Frikcion.UseVisualStyleBackColor = True
        '
        'CHK_F
        '
        Me.CHK_F.AutoSize = True
        Me.CHK_F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_F.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_F.Location = New System.Drawing.Point(11, 98)
        Me.CHK_F.Name = "CHK_F"
        Me.CHK_F.Size = New System.Drawing.Size(166, 17)
        Me.CHK_F.TabIndex = 195
        Me.CHK_F.Text = "Учесть локальное усилие F"
        Me.CHK_F.UseVisualStyleBackColor = True
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resource1.png55
        Me.PictureBox15.Location = New System.Drawing.Point(242, 162)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(34, 15)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 157
        Me.PictureBox15.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(397, 158)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 12)
        Me.Label27.TabIndex = 156
        Me.Label27.Text = "4"
        '
        'N_Ix
        '
        Me.N_Ix.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ix.DecimalPlaces = 2
        Me.N_Ix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ix.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ix.Location = New System.Drawing.Point(280, 159)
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
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(377, 163)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 155
        Me.Label28.Text = "см"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(7, 159)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 13)
        Me.Label29.TabIndex = 153
        Me.Label29.Text = "Момент инерции сечения"
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resource1.png209
        Me.PictureBox14.Location = New System.Drawing.Point(244, 338)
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
        Me.N_R.Location = New System.Drawing.Point(280, 333)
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
        Me.Label25.Location = New System.Drawing.Point(377, 337)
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
        Me.Label26.Location = New System.Drawing.Point(7, 336)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(148, 13)
        Me.Label26.TabIndex = 149
        Me.Label26.Text = "Радиус закругления стенки"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resource1.png208
        Me.PictureBox13.Location = New System.Drawing.Point(249, 310)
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
        Me.N_C.Location = New System.Drawing.Point(280, 303)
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
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(377, 307)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 147
        Me.Label21.Text = "см"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(7, 306)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(222, 28)
        Me.Label22.TabIndex = 145
        Me.Label22.Text = "Расстояние от нижней грани сечения до центра тяжести"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resource1.png207
        Me.PictureBox12.Location = New System.Drawing.Point(234, 281)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(41, 19)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 144
        Me.PictureBox12.TabStop = False
        '
        'N_Bf2
        '
        Me.N_Bf2.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Bf2.DecimalPlaces = 2
        Me.N_Bf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Bf2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Bf2.Location = New System.Drawing.Point(280, 279)
        Me.N_Bf2.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Bf2.Name = "N_Bf2"
        Me.N_Bf2.ReadOnly = True
        Me.N_Bf2.Size = New System.Drawing.Size(91, 21)
        Me.N_Bf2.TabIndex = 142
        Me.N_Bf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Bf2.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Bf2, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Bf2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(377, 283)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 143
        Me.Label19.Text = "см"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(7, 282)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(196, 13)
        Me.Label20.TabIndex = 141
        Me.Label20.Text = "Ширина растянутого (нижнего) пояса"
        '
        'CHK_Kranovaya
        '
        Me.CHK_Kranovaya.AutoSize = True
        Me.CHK_Kranovaya.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Kranovaya.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Kranovaya.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Kranovaya.Location = New System.Drawing.Point(11, 80)
        Me.CHK_Kranovaya.Name = "CHK_Kranovaya"
        Me.CHK_Kranovaya.Size = New System.Drawing.Size(114, 17)
        Me.CHK_Kranovaya.TabIndex = 134
        Me.CHK_Kranovaya.Text = "Балка - крановая"
        Me.CHK_Kranovaya.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
        Me.PictureBox2.Location = New System.Drawing.Point(275, 44)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 108)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 119
        Me.PictureBox2.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(197, 13)
        Me.Label13.TabIndex = 135
        Me.Label13.Text = "Схема расстановки ребер жесткости"
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(8, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(261, 30)
        Me.Label10.TabIndex = 118
        Me.Label10.Text = "Прокатный двутавр 30Ш1"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.Cornsilk
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown1.InterceptArrowKeys = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(213, 12)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown1.TabIndex = 0
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Cornsilk
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Navy
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGreen
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button1.Location = New System.Drawing.Point(275, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(29, 21)
        Me.Button1.TabIndex = 77
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resource1.png150
        Me.PictureBox10.Location = New System.Drawing.Point(240, 234)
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
        Me.N_Tw.Location = New System.Drawing.Point(280, 231)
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
        Me.Label23.Location = New System.Drawing.Point(377, 235)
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
        Me.Label24.Location = New System.Drawing.Point(7, 234)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(91, 13)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = "Толщина стенки"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resource1.png206
        Me.PictureBox11.Location = New System.Drawing.Point(234, 257)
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
        Me.N_Bf1.Location = New System.Drawing.Point(280, 255)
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
        Me.Label8.Location = New System.Drawing.Point(377, 259)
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
        Me.Label9.Location = New System.Drawing.Point(7, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(179, 13)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Ширина сжатого (верхнего) пояса"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resource1.png119
        Me.PictureBox4.Location = New System.Drawing.Point(242, 210)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 18)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 106
        Me.PictureBox4.TabStop = False
        '
        'N_Tf
        '
        Me.N_Tf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tf.DecimalPlaces = 2
        Me.N_Tf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tf.Location = New System.Drawing.Point(280, 207)
        Me.N_Tf.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Tf.Name = "N_Tf"
        Me.N_Tf.ReadOnly = True
        Me.N_Tf.Size = New System.Drawing.Size(91, 21)
        Me.N_Tf.TabIndex = 104
        Me.N_Tf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tf, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(377, 211)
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
        Me.Label7.Location = New System.Drawing.Point(7, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Толщина поясов"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resource1.png63
        Me.PictureBox1.Location = New System.Drawing.Point(247, 186)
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
        Me.N_h.Location = New System.Drawing.Point(280, 183)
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
        Me.Label4.Location = New System.Drawing.Point(377, 187)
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
        Me.Label5.Location = New System.Drawing.Point(7, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Высота сечения"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.PaleGreen
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label53.Location = New System.Drawing.Point(477, 74)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(259, 224)
        Me.Label53.TabIndex = 115
        Me.Label53.Text = resources.GetString("Label53.Text")
        Me.Label53.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Image = My.Resources.Resource1.ris_08_01
        Me.PictureBox22.Location = New System.Drawing.Point(473, 26)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(566, 306)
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
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1048, 940)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form8"
        Me.Text = "008. Проверка устойчивости стенки балки 1-го класса"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_γc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NDN_F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_ycr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_hr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_br, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Itp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ixp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_γd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_γf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Qx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
