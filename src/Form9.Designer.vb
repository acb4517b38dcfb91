<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label68 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.N_Ix = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.N_h = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.N_Tf = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.N_Tw = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.N_Bf1 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.N_Bf2 = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.N_C = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.N_R = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.N_Mx = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.N_Qx = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.N_Ryw = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.N_Ryf = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.N_E = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.N_γc = New System.Windows.Forms.NumericUpDown
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Bf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Qx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ryw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_Ryf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N_γc, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1048, 580)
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
        Me.Button5.Location = New System.Drawing.Point(473, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(564, 37)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Обновить результат"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Controls.Add(Me.ProgressBar1)
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(473, 63)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(564, 104)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Результат расчета"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(476, 35)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(82, 23)
        Me.Label65.TabIndex = 3
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Red
        Me.Label66.Location = New System.Drawing.Point(21, 70)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(523, 21)
        Me.Label66.TabIndex = 4
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 5
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label68.Location = New System.Drawing.Point(6, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(262, 13)
        Me.Label68.TabIndex = 6
        Me.Label68.Text = "Использование стенки по условию устойчивости"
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
        Me.Button2.Location = New System.Drawing.Point(473, 173)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(564, 37)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Пояснительная записка"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.N_Ryw)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.N_Ryf)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.N_E)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.N_γc)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 560)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.N_Ix)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.N_h)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.N_Tf)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.N_Tw)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.N_Bf1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.N_Bf2)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.N_C)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.N_R)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox1.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 340)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Параметры сечения"
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(8, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(261, 30)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Прокатный двутавр 30Ш1"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
        Me.PictureBox2.Location = New System.Drawing.Point(275, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(103, 108)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(7, 138)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Момент инерции сечения"
        '
        'N_Ix
        '
        Me.N_Ix.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ix.DecimalPlaces = 2
        Me.N_Ix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ix.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ix.Location = New System.Drawing.Point(280, 135)
        Me.N_Ix.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Ix.Name = "N_Ix"
        Me.N_Ix.ReadOnly = True
        Me.N_Ix.Size = New System.Drawing.Size(91, 21)
        Me.N_Ix.TabIndex = 13
        Me.N_Ix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Ix.ThousandsSeparator = True
        Me.N_Ix.Value = New Decimal(New Integer() {113383, 0, 0, 65536})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(377, 139)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "см"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(397, 134)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 12)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(7, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Высота сечения"
        '
        'N_h
        '
        Me.N_h.BackColor = System.Drawing.Color.Cornsilk
        Me.N_h.DecimalPlaces = 2
        Me.N_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_h.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_h.Location = New System.Drawing.Point(280, 159)
        Me.N_h.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_h.Name = "N_h"
        Me.N_h.ReadOnly = True
        Me.N_h.Size = New System.Drawing.Size(91, 21)
        Me.N_h.TabIndex = 17
        Me.N_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_h.ThousandsSeparator = True
        Me.N_h.Value = New Decimal(New Integer() {294, 0, 0, 65536})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(377, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "см"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(7, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Толщина поясов"
        '
        'N_Tf
        '
        Me.N_Tf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tf.DecimalPlaces = 2
        Me.N_Tf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tf.Location = New System.Drawing.Point(280, 183)
        Me.N_Tf.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Tf.Name = "N_Tf"
        Me.N_Tf.ReadOnly = True
        Me.N_Tf.Size = New System.Drawing.Size(91, 21)
        Me.N_Tf.TabIndex = 20
        Me.N_Tf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tf.ThousandsSeparator = True
        Me.N_Tf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(377, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "см"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(7, 210)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(91, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Толщина стенки"
        '
        'N_Tw
        '
        Me.N_Tw.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Tw.DecimalPlaces = 2
        Me.N_Tw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Tw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Tw.Location = New System.Drawing.Point(280, 207)
        Me.N_Tw.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Tw.Name = "N_Tw"
        Me.N_Tw.ReadOnly = True
        Me.N_Tw.Size = New System.Drawing.Size(91, 21)
        Me.N_Tw.TabIndex = 23
        Me.N_Tw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Tw.ThousandsSeparator = True
        Me.N_Tw.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(377, 211)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "см"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(7, 234)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(179, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Ширина сжатого (верхнего) пояса"
        '
        'N_Bf1
        '
        Me.N_Bf1.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Bf1.DecimalPlaces = 2
        Me.N_Bf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Bf1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Bf1.Location = New System.Drawing.Point(280, 231)
        Me.N_Bf1.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Bf1.Name = "N_Bf1"
        Me.N_Bf1.ReadOnly = True
        Me.N_Bf1.Size = New System.Drawing.Size(91, 21)
        Me.N_Bf1.TabIndex = 26
        Me.N_Bf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Bf1.ThousandsSeparator = True
        Me.N_Bf1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(377, 235)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "см"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(7, 258)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(196, 13)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Ширина растянутого (нижнего) пояса"
        '
        'N_Bf2
        '
        Me.N_Bf2.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Bf2.DecimalPlaces = 2
        Me.N_Bf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Bf2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Bf2.Location = New System.Drawing.Point(280, 255)
        Me.N_Bf2.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_Bf2.Name = "N_Bf2"
        Me.N_Bf2.ReadOnly = True
        Me.N_Bf2.Size = New System.Drawing.Size(91, 21)
        Me.N_Bf2.TabIndex = 29
        Me.N_Bf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Bf2.ThousandsSeparator = True
        Me.N_Bf2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(377, 259)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "см"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(7, 282)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(222, 28)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "Расстояние от нижней грани сечения до центра тяжести"
        '
        'N_C
        '
        Me.N_C.BackColor = System.Drawing.Color.Cornsilk
        Me.N_C.DecimalPlaces = 2
        Me.N_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_C.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_C.Location = New System.Drawing.Point(280, 279)
        Me.N_C.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_C.Name = "N_C"
        Me.N_C.ReadOnly = True
        Me.N_C.Size = New System.Drawing.Size(91, 21)
        Me.N_C.TabIndex = 32
        Me.N_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_C.ThousandsSeparator = True
        Me.N_C.Value = New Decimal(New Integer() {147, 0, 0, 65536})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(377, 283)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "см"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(7, 312)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(148, 13)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "Радиус закругления стенки"
        '
        'N_R
        '
        Me.N_R.BackColor = System.Drawing.Color.Cornsilk
        Me.N_R.DecimalPlaces = 2
        Me.N_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_R.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_R.Location = New System.Drawing.Point(280, 309)
        Me.N_R.Maximum = New Decimal(New Integer() {-1486618625, 232830643, 0, 0})
        Me.N_R.Name = "N_R"
        Me.N_R.ReadOnly = True
        Me.N_R.Size = New System.Drawing.Size(91, 21)
        Me.N_R.TabIndex = 35
        Me.N_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_R.ThousandsSeparator = True
        Me.N_R.Value = New Decimal(New Integer() {18, 0, 0, 65536})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(377, 313)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "см"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.N_Mx)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.N_Qx)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox3.Location = New System.Drawing.Point(6, 366)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 68)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Усилия (средние значения в пределах отсека между ребрами)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(6, 21)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(115, 13)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Изгибающий момент"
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
        Me.N_Mx.TabIndex = 39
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
        Me.Label36.TabIndex = 40
        Me.Label36.Text = "т·м"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(6, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Поперечная сила"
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
        Me.N_Qx.TabIndex = 42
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
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "т"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(12, 447)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(204, 13)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "Расчетное сопротивление стали стенки"
        '
        'N_Ryw
        '
        Me.N_Ryw.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ryw.DecimalPlaces = 1
        Me.N_Ryw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ryw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ryw.Location = New System.Drawing.Point(286, 443)
        Me.N_Ryw.Maximum = New Decimal(New Integer() {700, 0, 0, 0})
        Me.N_Ryw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_Ryw.Name = "N_Ryw"
        Me.N_Ryw.Size = New System.Drawing.Size(91, 21)
        Me.N_Ryw.TabIndex = 45
        Me.N_Ryw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Ryw.ThousandsSeparator = True
        Me.N_Ryw.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Location = New System.Drawing.Point(383, 447)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 13)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "МПа"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(12, 474)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(204, 13)
        Me.Label37.TabIndex = 47
        Me.Label37.Text = "Расчетное сопротивление стали поясов"
        '
        'N_Ryf
        '
        Me.N_Ryf.BackColor = System.Drawing.Color.Cornsilk
        Me.N_Ryf.DecimalPlaces = 1
        Me.N_Ryf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_Ryf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_Ryf.Location = New System.Drawing.Point(286, 470)
        Me.N_Ryf.Maximum = New Decimal(New Integer() {700, 0, 0, 0})
        Me.N_Ryf.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.N_Ryf.Name = "N_Ryf"
        Me.N_Ryf.Size = New System.Drawing.Size(91, 21)
        Me.N_Ryf.TabIndex = 48
        Me.N_Ryf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_Ryf.ThousandsSeparator = True
        Me.N_Ryf.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(383, 474)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 13)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "МПа"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(12, 501)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 13)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "Модуль упругости проката"
        '
        'N_E
        '
        Me.N_E.BackColor = System.Drawing.Color.Cornsilk
        Me.N_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_E.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_E.Location = New System.Drawing.Point(286, 497)
        Me.N_E.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.N_E.Minimum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.N_E.Name = "N_E"
        Me.N_E.Size = New System.Drawing.Size(91, 21)
        Me.N_E.TabIndex = 51
        Me.N_E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_E.ThousandsSeparator = True
        Me.N_E.Value = New Decimal(New Integer() {206000, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(383, 501)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "МПа"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label73.Location = New System.Drawing.Point(12, 528)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(161, 13)
        Me.Label73.TabIndex = 53
        Me.Label73.Text = "Коэффициент условий работы"
        '
        'N_γc
        '
        Me.N_γc.BackColor = System.Drawing.Color.Cornsilk
        Me.N_γc.DecimalPlaces = 2
        Me.N_γc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.N_γc.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.N_γc.Location = New System.Drawing.Point(286, 524)
        Me.N_γc.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.N_γc.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N_γc.Name = "N_γc"
        Me.N_γc.Size = New System.Drawing.Size(91, 21)
        Me.N_γc.TabIndex = 54
        Me.N_γc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.N_γc.ThousandsSeparator = True
        Me.N_γc.Value = New Decimal(New Integer() {9, 0, 0, 65536})
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1048, 580)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form9"
        Me.Text = "009. Проверка устойчивости стенки балки 2-го и 3-го классов"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Tw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Bf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Mx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Qx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ryw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_Ryf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N_γc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents N_Ix As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents N_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents N_Tf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents N_Tw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents N_Bf1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents N_Bf2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents N_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents N_R As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents N_Mx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents N_Qx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents N_Ryw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents N_Ryf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents N_E As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents N_γc As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
