<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.N_Wx = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.N_h = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.N_Tw = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.N_Tf = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.N_Bf = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.N_Mx = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.N_Qx = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.N_Ry = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.N_E = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.N_Yc = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.N_Yf = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.N_Lef = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.N_δ2 = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Wx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Qx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Yc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Yf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Lef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_δ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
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
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.PictureBox22)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1047, 632)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.N_Ry)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.N_E)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.N_Yc)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.N_Yf)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.N_Lef)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.N_δ2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 617)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.N_Wx)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.N_h)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.N_Tw)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.N_Tf)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.N_Bf)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox1.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(443, 278)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Параметры сечения"
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(6, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(203, 45)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Расчетное сечение: сварной двутавр симметричный"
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
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(6, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Момент сопротивления сечения Wx"
        '
        'N_Wx
        '
        Me.N_Wx.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Wx.DecimalPlaces = 2
        Me.N_Wx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Wx.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Wx.Location = New System.Drawing.Point(280, 130)
        Me.N_Wx.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.N_Wx.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Wx.Name = "N_Wx"
        Me.N_Wx.ReadOnly = True
        Me.N_Wx.Size = New System.Drawing.Size(91, 21)
        Me.N_Wx.TabIndex = 7
        Me.N_Wx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Wx.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Wx, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Wx.Value = New Decimal(New Integer() {87376, 0, 0, 131072})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(377, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "см³"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(6, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Высота сечения h"
        '
        'N_h
        '
        Me.N_h.BackColor = System.Drawing.Color.Cornsilk
        Me.N_h.DecimalPlaces = 2
        Me.N_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_h.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_h.Location = New System.Drawing.Point(280, 154)
        Me.N_h.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.N_h.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_h.Name = "N_h"
        Me.N_h.ReadOnly = True
        Me.N_h.Size = New System.Drawing.Size(91, 21)
        Me.N_h.TabIndex = 10
        Me.N_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_h.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_h, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_h.Value = New Decimal(New Integer() {328, 0, 0, 65536})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(377, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "см"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(6, 182)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Толщина стенки tw"
        '
        'N_Tw
        '
        Me.N_Tw.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tw.DecimalPlaces = 2
        Me.N_Tw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tw.Location = New System.Drawing.Point(280, 178)
        Me.N_Tw.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N_Tw.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.N_Tw.Name = "N_Tw"
        Me.N_Tw.ReadOnly = True
        Me.N_Tw.Size = New System.Drawing.Size(91, 21)
        Me.N_Tw.TabIndex = 13
        Me.N_Tw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tw, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(377, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "см"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(6, 206)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Толщина сжатого пояса tf"
        '
        'N_Tf
        '
        Me.N_Tf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tf.DecimalPlaces = 2
        Me.N_Tf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tf.Location = New System.Drawing.Point(280, 202)
        Me.N_Tf.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N_Tf.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.N_Tf.Name = "N_Tf"
        Me.N_Tf.ReadOnly = True
        Me.N_Tf.Size = New System.Drawing.Size(91, 21)
        Me.N_Tf.TabIndex = 16
        Me.N_Tf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Tf, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Tf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(377, 206)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "см"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(6, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(138, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Ширина сжатого пояса bf"
        '
        'N_Bf
        '
        Me.N_Bf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Bf.DecimalPlaces = 2
        Me.N_Bf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Bf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Bf.Location = New System.Drawing.Point(280, 226)
        Me.N_Bf.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.N_Bf.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Bf.Name = "N_Bf"
        Me.N_Bf.ReadOnly = True
        Me.N_Bf.Size = New System.Drawing.Size(91, 21)
        Me.N_Bf.TabIndex = 19
        Me.N_Bf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Bf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Bf, "Ручной ввод запрещен; характеристики" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сечения вычисляются автоматически")
        Me.N_Bf.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(377, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(12, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "см"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox1.Location = New System.Drawing.Point(9, 254)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(284, 17)
        Me.CheckBox1.TabIndex = 21
        Me.CheckBox1.Text = "Пояс балки имеет фрикционные поясные соединения"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.N_Mx)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.N_Qx)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox3.Location = New System.Drawing.Point(6, 301)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(443, 96)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Усилия"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(6, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Изгибающий момент Mx"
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
        Me.N_Mx.TabIndex = 24
        Me.N_Mx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Mx.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Mx, "0 ... 999999999 т·м")
        Me.N_Mx.Value = New Decimal(New Integer() {1251, 0, 0, 131072})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(377, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "т·м"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(6, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(252, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Поперечная сила Qx (Qx = 0 - чистый изгиб)"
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
        Me.N_Qx.TabIndex = 27
        Me.N_Qx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Qx.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Qx, "0 ... 999999999 т")
        Me.N_Qx.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(377, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(6, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "т"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox2.Location = New System.Drawing.Point(9, 70)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(247, 17)
        Me.CheckBox2.TabIndex = 29
        Me.CheckBox2.Text = "Нагрузка приложена к растянутому поясу"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(12, 410)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(260, 26)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Расчетное сопротивление проката" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки при растяжении, сжатии и изгибе Ry"
        '
        'N_Ry
        '
        Me.N_Ry.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ry.DecimalPlaces = 1
        Me.N_Ry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ry.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ry.Location = New System.Drawing.Point(286, 414)
        Me.N_Ry.Maximum = New Decimal(New Integer() {700, 0, 0, 0})
        Me.N_Ry.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_Ry.Name = "N_Ry"
        Me.N_Ry.Size = New System.Drawing.Size(91, 21)
        Me.N_Ry.TabIndex = 31
        Me.N_Ry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Ry.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Ry, "1 ... 700 МПа")
        Me.N_Ry.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(383, 418)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "МПа"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(12, 446)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(260, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Модуль упругости проката E"
        '
        'N_E
        '
        Me.N_E.BackColor = System.Drawing.Color.Cornsilk
        Me.N_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_E.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_E.Location = New System.Drawing.Point(286, 442)
        Me.N_E.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.N_E.Minimum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.N_E.Name = "N_E"
        Me.N_E.Size = New System.Drawing.Size(91, 21)
        Me.N_E.TabIndex = 34
        Me.N_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_E.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_E, "100000 ... 600000 МПа")
        Me.N_E.Value = New Decimal(New Integer() {206000, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(383, 446)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "МПа"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(12, 476)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(260, 13)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Коэффициент условий работы γc"
        '
        'N_Yc
        '
        Me.N_Yc.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Yc.DecimalPlaces = 2
        Me.N_Yc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Yc.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Yc.Location = New System.Drawing.Point(286, 472)
        Me.N_Yc.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.N_Yc.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Yc.Name = "N_Yc"
        Me.N_Yc.Size = New System.Drawing.Size(91, 21)
        Me.N_Yc.TabIndex = 37
        Me.N_Yc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Yc.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Yc, "0,1 ... 2")
        Me.N_Yc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(12, 506)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(260, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Коэффициент надежности по нагрузке γf"
        '
        'N_Yf
        '
        Me.N_Yf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Yf.DecimalPlaces = 2
        Me.N_Yf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Yf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Yf.Location = New System.Drawing.Point(286, 502)
        Me.N_Yf.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.N_Yf.Minimum = New Decimal(New Integer() {9, 0, 0, 65536})
        Me.N_Yf.Name = "N_Yf"
        Me.N_Yf.Size = New System.Drawing.Size(91, 21)
        Me.N_Yf.TabIndex = 39
        Me.N_Yf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Yf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Yf, "0,9 ... 2")
        Me.N_Yf.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(12, 536)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(260, 26)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Расстояние между точками закреплений" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сжатого пояса от поперечных смещений Lef"
        '
        'N_Lef
        '
        Me.N_Lef.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Lef.DecimalPlaces = 3
        Me.N_Lef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Lef.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Lef.Location = New System.Drawing.Point(286, 540)
        Me.N_Lef.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.N_Lef.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_Lef.Name = "N_Lef"
        Me.N_Lef.Size = New System.Drawing.Size(91, 21)
        Me.N_Lef.TabIndex = 41
        Me.N_Lef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Lef.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_Lef, "0,1 ... 30 м")
        Me.N_Lef.Value = New Decimal(New Integer() {46, 0, 0, 65536})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(383, 544)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(6, 13)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "м"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(12, 572)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(260, 26)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "Коэффициент ослабления сечения" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "δ2 = Wx / Wxn"
        '
        'N_δ2
        '
        Me.N_δ2.BackColor = System.Drawing.Color.Cornsilk
        Me.N_δ2.DecimalPlaces = 3
        Me.N_δ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_δ2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_δ2.Location = New System.Drawing.Point(286, 576)
        Me.N_δ2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.N_δ2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_δ2.Name = "N_δ2"
        Me.N_δ2.Size = New System.Drawing.Size(91, 21)
        Me.N_δ2.TabIndex = 44
        Me.N_δ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_δ2.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.N_δ2, "1 ... 5")
        Me.N_δ2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label54.Location = New System.Drawing.Point(545, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(438, 16)
        Me.Label54.TabIndex = 45
        Me.Label54.Text = "Пример расчетного сечения с обозначением основных размеров"
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Image = My.Resources.Resource1._007_eskiz
        Me.PictureBox22.Location = New System.Drawing.Point(473, 26)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(564, 330)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox22.TabIndex = 46
        Me.PictureBox22.TabStop = False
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
        Me.Button5.Location = New System.Drawing.Point(473, 362)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(564, 37)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = "Обновить результат"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label65)
        Me.GroupBox6.Controls.Add(Me.ProgressBar1)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(473, 405)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(564, 103)
        Me.GroupBox6.TabIndex = 48
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Результат расчета"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label65.Location = New System.Drawing.Point(6, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(370, 13)
        Me.Label65.TabIndex = 49
        Me.Label65.Text = "Использование сечения по условной гибкости сжатого пояса (λb / δ·λub)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 50
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(476, 35)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(82, 23)
        Me.Label57.TabIndex = 51
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(21, 70)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(523, 21)
        Me.Label56.TabIndex = 52
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Location = New System.Drawing.Point(473, 514)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(564, 62)
        Me.Panel2.TabIndex = 53
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(6, 5)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(532, 52)
        Me.Label52.TabIndex = 54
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
        Me.Button2.Location = New System.Drawing.Point(473, 582)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(564, 37)
        Me.Button2.TabIndex = 55
        Me.Button2.Text = "Пояснительная записка"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1047, 632)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form7"
        Me.Text = "007. Проверка общей устойчивости балки 2-го и 3-го классов. ProjectSteel"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Wx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Qx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Yc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Yf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Lef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_δ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents N_Wx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents N_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents N_Tw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents N_Tf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents N_Bf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents N_Mx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents N_Qx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents N_Ry As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents N_E As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents N_Yc As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents N_Yf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents N_Lef As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents N_δ2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
