Partial Class Form5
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CMB_Rejim = New System.Windows.Forms.ComboBox()
        Me.CHK_Frikcion = New System.Windows.Forms.CheckBox()
        Me.CHK_Privarka = New System.Windows.Forms.CheckBox()
        Me.CHK_Razrezn = New System.Windows.Forms.CheckBox()
        Me.NDN_sw = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.NDN_dw = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.NDN_δ2 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.NDN_Ry = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.NDN_Ap = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CMB_Marka = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.NDN_ycr = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.NDN_hr = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.NDN_br = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.NDN_Itp = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.NDN_Ixp = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NDN_γf = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NDN_γd = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.NDN_Qx = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.NDN_Fn = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.NDN_Mx = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.NDN_bf = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.NDN_tf = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NDN_hw = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.NDN_tw = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NDN_Wx = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NDN_sw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_dw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_δ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_ycr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_hr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_br, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Itp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Ixp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_γf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_γd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Qx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Fn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Mx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_bf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_tf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_hw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_tw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NDN_Wx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel1.Size = New System.Drawing.Size(1047, 930)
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
        Me.Button5.Location = New System.Drawing.Point(473, 597)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(564, 37)
        Me.Button5.TabIndex = 71
        Me.Button5.Text = "Обновить результат"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Controls.Add(Me.ProgressBar6)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.ProgressBar3)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.ProgressBar2)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.ProgressBar1)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(473, 640)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(564, 238)
        Me.GroupBox6.TabIndex = 72
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Результат расчета"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Red
        Me.Label62.Location = New System.Drawing.Point(476, 168)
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
        Me.Label56.Location = New System.Drawing.Point(21, 201)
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
        Me.Label55.Location = New System.Drawing.Point(6, 152)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(306, 13)
        Me.Label55.TabIndex = 114
        Me.Label55.Text = "Использование сечения по касательным напряжениям (τ)"
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(9, 168)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar6.TabIndex = 113
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(6, 110)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(501, 13)
        Me.Label52.TabIndex = 108
        Me.Label52.Text = "Использование сечения по нормальным напряжениям (σ) в плоскости, перпендикулярной " & _
            "оси Y"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(9, 126)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar3.TabIndex = 107
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(6, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(501, 13)
        Me.Label17.TabIndex = 106
        Me.Label17.Text = "Использование сечения по нормальным напряжениям (σ) в плоскости, перпендикулярной " & _
            "оси Х"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(9, 79)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar2.TabIndex = 105
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(6, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(289, 13)
        Me.Label18.TabIndex = 104
        Me.Label18.Text = "Использование сечения по сумме всех напряжений (σ)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 41
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(228, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 18)
        Me.Label29.TabIndex = 40
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Button2.Location = New System.Drawing.Point(473, 884)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(564, 37)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "Пояснительная записка"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resource1._005
        Me.PictureBox6.Location = New System.Drawing.Point(473, 26)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(564, 542)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 68
        Me.PictureBox6.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(545, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(438, 16)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Пример расчетного сечения с обозначением основных размеров"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.PictureBox18)
        Me.GroupBox2.Controls.Add(Me.PictureBox36)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.NDN_Ry)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.NDN_γf)
        Me.GroupBox2.Controls.Add(Me.PictureBox28)
        Me.GroupBox2.Controls.Add(Me.PictureBox26)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.NDN_γd)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 914)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.CMB_Rejim)
        Me.GroupBox5.Controls.Add(Me.CHK_Frikcion)
        Me.GroupBox5.Controls.Add(Me.CHK_Privarka)
        Me.GroupBox5.Controls.Add(Me.CHK_Razrezn)
        Me.GroupBox5.Controls.Add(Me.NDN_sw)
        Me.GroupBox5.Controls.Add(Me.CheckBox2)
        Me.GroupBox5.Controls.Add(Me.PictureBox7)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.PictureBox21)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.NDN_dw)
        Me.GroupBox5.Controls.Add(Me.PictureBox30)
        Me.GroupBox5.Controls.Add(Me.NDN_δ2)
        Me.GroupBox5.Controls.Add(Me.PictureBox29)
        Me.GroupBox5.Controls.Add(Me.PictureBox32)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox5.Location = New System.Drawing.Point(6, 700)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(417, 207)
        Me.GroupBox5.TabIndex = 83
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Параметры"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(9, 179)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(115, 13)
        Me.Label13.TabIndex = 127
        Me.Label13.Text = "Режим работы крана"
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
        Me.CMB_Rejim.Items.AddRange(New Object() {"8К с жестким подвесом груза", "8К с гибким подвесом груза", "7К"})
        Me.CMB_Rejim.Location = New System.Drawing.Point(169, 176)
        Me.CMB_Rejim.Name = "CMB_Rejim"
        Me.CMB_Rejim.Size = New System.Drawing.Size(202, 21)
        Me.CMB_Rejim.TabIndex = 122
        '
        'CHK_Frikcion
        '
        Me.CHK_Frikcion.AutoSize = True
        Me.CHK_Frikcion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Frikcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Frikcion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Frikcion.Location = New System.Drawing.Point(9, 148)
        Me.CHK_Frikcion.Name = "CHK_Frikcion"
        Me.CHK_Frikcion.Size = New System.Drawing.Size(344, 17)
        Me.CHK_Frikcion.TabIndex = 121
        Me.CHK_Frikcion.Text = "Подкрановая балка имеет фрикционные поясные соединения"
        Me.CHK_Frikcion.UseVisualStyleBackColor = True
        '
        'CHK_Privarka
        '
        Me.CHK_Privarka.AutoSize = True
        Me.CHK_Privarka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Privarka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Privarka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Privarka.Location = New System.Drawing.Point(9, 125)
        Me.CHK_Privarka.Name = "CHK_Privarka"
        Me.CHK_Privarka.Size = New System.Drawing.Size(393, 17)
        Me.CHK_Privarka.TabIndex = 120
        Me.CHK_Privarka.Text = "Рельс приварен к поясу балки, что обеспечивает их совместную работу"
        Me.CHK_Privarka.UseVisualStyleBackColor = True
        '
        'CHK_Razrezn
        '
        Me.CHK_Razrezn.AutoSize = True
        Me.CHK_Razrezn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHK_Razrezn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CHK_Razrezn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CHK_Razrezn.Location = New System.Drawing.Point(9, 102)
        Me.CHK_Razrezn.Name = "CHK_Razrezn"
        Me.CHK_Razrezn.Size = New System.Drawing.Size(296, 17)
        Me.CHK_Razrezn.TabIndex = 119
        Me.CHK_Razrezn.Text = "Подкрановая балка - НЕразрезная (расчет на опоре)"
        Me.CHK_Razrezn.UseVisualStyleBackColor = True
        '
        'NDN_sw
        '
        Me.NDN_sw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_sw.DecimalPlaces = 2
        Me.NDN_sw.Enabled = False
        Me.NDN_sw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_sw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_sw.Location = New System.Drawing.Point(53, 44)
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
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox2.Location = New System.Drawing.Point(9, 20)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(164, 17)
        Me.CheckBox2.TabIndex = 83
        Me.CheckBox2.Text = "Учесть отверстия в стенке"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resource1.png69
        Me.PictureBox7.Location = New System.Drawing.Point(11, 50)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(37, 11)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 86
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Enabled = False
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(150, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "см"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resource1.png70
        Me.PictureBox21.Location = New System.Drawing.Point(11, 73)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(38, 16)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 89
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Enabled = False
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(150, 75)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 13)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "см"
        '
        'NDN_dw
        '
        Me.NDN_dw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_dw.DecimalPlaces = 2
        Me.NDN_dw.Enabled = False
        Me.NDN_dw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_dw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_dw.Location = New System.Drawing.Point(53, 71)
        Me.NDN_dw.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NDN_dw.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_dw.Name = "NDN_dw"
        Me.NDN_dw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_dw.TabIndex = 90
        Me.NDN_dw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_dw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_dw, "0.1 ... 10 см")
        Me.NDN_dw.Value = New Decimal(New Integer() {16, 0, 0, 65536})
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = My.Resources.Resource1.png84
        Me.PictureBox30.Location = New System.Drawing.Point(242, 23)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(33, 15)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 116
        Me.PictureBox30.TabStop = False
        '
        'NDN_δ2
        '
        Me.NDN_δ2.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_δ2.DecimalPlaces = 3
        Me.NDN_δ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_δ2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_δ2.Location = New System.Drawing.Point(280, 21)
        Me.NDN_δ2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NDN_δ2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NDN_δ2.Name = "NDN_δ2"
        Me.NDN_δ2.Size = New System.Drawing.Size(91, 21)
        Me.NDN_δ2.TabIndex = 118
        Me.NDN_δ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_δ2.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_δ2, "1 ... 5")
        Me.NDN_δ2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PictureBox29
        '
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox29.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox29.Location = New System.Drawing.Point(179, 21)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 114
        Me.PictureBox29.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox29, "Показать подсказку")
        Me.PictureBox29.Visible = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox32.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox32.Location = New System.Drawing.Point(377, 23)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox32.TabIndex = 120
        Me.PictureBox32.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox32, "Показать подсказку")
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label31.Location = New System.Drawing.Point(168, 175)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(204, 23)
        Me.Label31.TabIndex = 140
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(420, 616)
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
        Me.Label46.Location = New System.Drawing.Point(383, 623)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 13)
        Me.Label46.TabIndex = 144
        Me.Label46.Text = "Н/мм"
        '
        'PictureBox18
        '
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox18.Location = New System.Drawing.Point(434, 622)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 136
        Me.PictureBox18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox18, "Показать подсказку")
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = My.Resources.Resource1.png73
        Me.PictureBox36.Location = New System.Drawing.Point(242, 622)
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
        Me.Label38.Location = New System.Drawing.Point(12, 615)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(212, 26)
        Me.Label38.TabIndex = 134
        Me.Label38.Text = "Расчетное сопротивление проката" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "балки при растяжении, сжатии и изгибе"
        '
        'NDN_Ry
        '
        Me.NDN_Ry.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ry.DecimalPlaces = 1
        Me.NDN_Ry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ry.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ry.Location = New System.Drawing.Point(286, 619)
        Me.NDN_Ry.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NDN_Ry.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NDN_Ry.Name = "NDN_Ry"
        Me.NDN_Ry.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Ry.TabIndex = 137
        Me.NDN_Ry.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Ry.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_Ry, "1 ... 1000 Н/мм²")
        Me.NDN_Ry.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.PictureBox10)
        Me.GroupBox4.Controls.Add(Me.NDN_Ap)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.CMB_Marka)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.PictureBox35)
        Me.GroupBox4.Controls.Add(Me.NDN_ycr)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.PictureBox20)
        Me.GroupBox4.Controls.Add(Me.NDN_hr)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.PictureBox12)
        Me.GroupBox4.Controls.Add(Me.NDN_br)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.PictureBox24)
        Me.GroupBox4.Controls.Add(Me.NDN_Itp)
        Me.GroupBox4.Controls.Add(Me.PictureBox34)
        Me.GroupBox4.Controls.Add(Me.NDN_Ixp)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox4.Location = New System.Drawing.Point(6, 295)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(417, 208)
        Me.GroupBox4.TabIndex = 83
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Параметры рельса"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(6, 181)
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
        Me.Label33.Location = New System.Drawing.Point(396, 175)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 12)
        Me.Label33.TabIndex = 118
        Me.Label33.Text = "2"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resource1.png129
        Me.PictureBox10.Location = New System.Drawing.Point(236, 179)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(39, 18)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 117
        Me.PictureBox10.TabStop = False
        '
        'NDN_Ap
        '
        Me.NDN_Ap.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Ap.DecimalPlaces = 2
        Me.NDN_Ap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Ap.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Ap.Location = New System.Drawing.Point(280, 177)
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
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(377, 181)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 13)
        Me.Label34.TabIndex = 116
        Me.Label34.Text = "см"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label51.Location = New System.Drawing.Point(6, 154)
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
        Me.Label50.Location = New System.Drawing.Point(6, 127)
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
        Me.Label49.Location = New System.Drawing.Point(6, 100)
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
        Me.Label42.Location = New System.Drawing.Point(6, 73)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(201, 13)
        Me.Label42.TabIndex = 110
        Me.Label42.Text = "Момент инерции при кручении рельса"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(6, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(131, 13)
        Me.Label28.TabIndex = 109
        Me.Label28.Text = "Момент инерции рельса"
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
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(377, 154)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 107
        Me.Label27.Text = "см"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = My.Resources.Resource1.png124
        Me.PictureBox35.Location = New System.Drawing.Point(235, 156)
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
        Me.NDN_ycr.Location = New System.Drawing.Point(280, 150)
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
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(377, 127)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 13)
        Me.Label23.TabIndex = 104
        Me.Label23.Text = "см"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resource1.png123
        Me.PictureBox20.Location = New System.Drawing.Point(240, 126)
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
        Me.NDN_hr.Location = New System.Drawing.Point(280, 123)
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
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(377, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 13)
        Me.Label24.TabIndex = 101
        Me.Label24.Text = "см"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resource1.png122
        Me.PictureBox12.Location = New System.Drawing.Point(242, 99)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(33, 16)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 100
        Me.PictureBox12.TabStop = False
        '
        'NDN_br
        '
        Me.NDN_br.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_br.DecimalPlaces = 2
        Me.NDN_br.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_br.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_br.Location = New System.Drawing.Point(280, 96)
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
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(396, 67)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 98
        Me.Label21.Text = "4"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(377, 73)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 97
        Me.Label22.Text = "см"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(396, 40)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 12)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "4"
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resource1.png125
        Me.PictureBox24.Location = New System.Drawing.Point(237, 72)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(38, 18)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 95
        Me.PictureBox24.TabStop = False
        '
        'NDN_Itp
        '
        Me.NDN_Itp.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Itp.DecimalPlaces = 2
        Me.NDN_Itp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Itp.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Itp.Location = New System.Drawing.Point(280, 69)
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
        Me.PictureBox34.Location = New System.Drawing.Point(234, 45)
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
        Me.NDN_Ixp.Location = New System.Drawing.Point(280, 42)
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
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(377, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 91
        Me.Label25.Text = "см"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(6, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 13)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "Марка рельса"
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label30.Location = New System.Drawing.Point(232, 14)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(172, 23)
        Me.Label30.TabIndex = 114
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox8.Location = New System.Drawing.Point(434, 674)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 125
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, "Показать подсказку")
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resource1.png89
        Me.PictureBox9.Location = New System.Drawing.Point(245, 678)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(36, 14)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 128
        Me.PictureBox9.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(12, 678)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(205, 13)
        Me.Label14.TabIndex = 126
        Me.Label14.Text = "Коэффициент надежности по нагрузке"
        '
        'NDN_γf
        '
        Me.NDN_γf.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_γf.DecimalPlaces = 3
        Me.NDN_γf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_γf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_γf.Location = New System.Drawing.Point(286, 673)
        Me.NDN_γf.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.NDN_γf.Minimum = New Decimal(New Integer() {9, 0, 0, 65536})
        Me.NDN_γf.Name = "NDN_γf"
        Me.NDN_γf.Size = New System.Drawing.Size(91, 21)
        Me.NDN_γf.TabIndex = 127
        Me.NDN_γf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_γf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_γf, "0.9 ... 1.5")
        Me.NDN_γf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'PictureBox28
        '
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox28.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox28.Location = New System.Drawing.Point(434, 647)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 109
        Me.PictureBox28.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox28, "Показать подсказку")
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resource1.png128
        Me.PictureBox26.Location = New System.Drawing.Point(246, 651)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(35, 12)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 112
        Me.PictureBox26.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Location = New System.Drawing.Point(12, 651)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(152, 13)
        Me.Label48.TabIndex = 110
        Me.Label48.Text = "Коэффициент динамичности"
        '
        'NDN_γd
        '
        Me.NDN_γd.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_γd.DecimalPlaces = 3
        Me.NDN_γd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_γd.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_γd.Location = New System.Drawing.Point(286, 646)
        Me.NDN_γd.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NDN_γd.Minimum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.NDN_γd.Name = "NDN_γd"
        Me.NDN_γd.Size = New System.Drawing.Size(91, 21)
        Me.NDN_γd.TabIndex = 111
        Me.NDN_γd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_γd.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_γd, "0.7 ... 8")
        Me.NDN_γd.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.PictureBox19)
        Me.GroupBox3.Controls.Add(Me.NDN_Qx)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.PictureBox17)
        Me.GroupBox3.Controls.Add(Me.NDN_Fn)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.PictureBox16)
        Me.GroupBox3.Controls.Add(Me.NDN_Mx)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox3.Location = New System.Drawing.Point(6, 509)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 102)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Усилия"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(6, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(177, 26)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Нормативная нагрузка от одного" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "колеса крана"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resource1.png66
        Me.PictureBox19.Location = New System.Drawing.Point(235, 76)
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
        Me.NDN_Qx.Location = New System.Drawing.Point(280, 73)
        Me.NDN_Qx.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Qx.Name = "NDN_Qx"
        Me.NDN_Qx.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Qx.TabIndex = 97
        Me.NDN_Qx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Qx.ThousandsSeparator = True
        Me.NDN_Qx.Value = New Decimal(New Integer() {915, 0, 0, 131072})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(377, 77)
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
        Me.Label40.Location = New System.Drawing.Point(6, 77)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(95, 13)
        Me.Label40.TabIndex = 96
        Me.Label40.Text = "Поперечная сила"
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resource1.png126
        Me.PictureBox17.Location = New System.Drawing.Point(237, 47)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(38, 15)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 95
        Me.PictureBox17.TabStop = False
        '
        'NDN_Fn
        '
        Me.NDN_Fn.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_Fn.DecimalPlaces = 3
        Me.NDN_Fn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_Fn.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_Fn.Location = New System.Drawing.Point(280, 44)
        Me.NDN_Fn.Maximum = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.NDN_Fn.Name = "NDN_Fn"
        Me.NDN_Fn.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Fn.TabIndex = 93
        Me.NDN_Fn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Fn.ThousandsSeparator = True
        Me.NDN_Fn.Value = New Decimal(New Integer() {183, 0, 0, 65536})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(377, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(13, 13)
        Me.Label37.TabIndex = 94
        Me.Label37.Text = "т"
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
        Me.NDN_Mx.Value = New Decimal(New Integer() {1251, 0, 0, 131072})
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
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.NDN_bf)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.NDN_tf)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.NDN_hw)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PictureBox33)
        Me.GroupBox1.Controls.Add(Me.NDN_tw)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NDN_Wx)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Brown
        Me.GroupBox1.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 269)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Параметры сечения"
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resource1.sign_question_icon
        Me.PictureBox5.Location = New System.Drawing.Point(384, 14)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 111
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Показать подсказку")
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resource1.png118
        Me.PictureBox11.Location = New System.Drawing.Point(241, 241)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(34, 19)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 110
        Me.PictureBox11.TabStop = False
        '
        'NDN_bf
        '
        Me.NDN_bf.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_bf.DecimalPlaces = 2
        Me.NDN_bf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_bf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_bf.Location = New System.Drawing.Point(280, 239)
        Me.NDN_bf.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NDN_bf.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_bf.Name = "NDN_bf"
        Me.NDN_bf.Size = New System.Drawing.Size(91, 21)
        Me.NDN_bf.TabIndex = 108
        Me.NDN_bf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_bf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_bf, "0.1 ... 1000 см")
        Me.NDN_bf.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(377, 243)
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
        Me.Label9.Location = New System.Drawing.Point(6, 243)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 13)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Ширина верхнего пояса"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resource1.png119
        Me.PictureBox4.Location = New System.Drawing.Point(242, 215)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 18)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 106
        Me.PictureBox4.TabStop = False
        '
        'NDN_tf
        '
        Me.NDN_tf.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_tf.DecimalPlaces = 2
        Me.NDN_tf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_tf.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_tf.Location = New System.Drawing.Point(280, 212)
        Me.NDN_tf.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NDN_tf.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_tf.Name = "NDN_tf"
        Me.NDN_tf.Size = New System.Drawing.Size(91, 21)
        Me.NDN_tf.TabIndex = 104
        Me.NDN_tf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_tf.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_tf, "0.1 ... 16 см")
        Me.NDN_tf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(377, 216)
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
        Me.Label7.Location = New System.Drawing.Point(6, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 13)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Толщина верхнего пояса"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resource1.png120
        Me.PictureBox1.Location = New System.Drawing.Point(237, 161)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 102
        Me.PictureBox1.TabStop = False
        '
        'NDN_hw
        '
        Me.NDN_hw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_hw.DecimalPlaces = 2
        Me.NDN_hw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_hw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_hw.Location = New System.Drawing.Point(280, 158)
        Me.NDN_hw.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NDN_hw.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_hw.Name = "NDN_hw"
        Me.NDN_hw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_hw.TabIndex = 100
        Me.NDN_hw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_hw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_hw, "0.1 ... 1000 см")
        Me.NDN_hw.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(377, 162)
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
        Me.Label5.Location = New System.Drawing.Point(6, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Высота стенки (стенок)"
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = My.Resources.Resource1.png60
        Me.PictureBox33.Location = New System.Drawing.Point(211, 182)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(64, 26)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox33.TabIndex = 98
        Me.PictureBox33.TabStop = False
        '
        'NDN_tw
        '
        Me.NDN_tw.BackColor = System.Drawing.Color.Cornsilk
        Me.NDN_tw.DecimalPlaces = 2
        Me.NDN_tw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NDN_tw.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NDN_tw.Location = New System.Drawing.Point(280, 185)
        Me.NDN_tw.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NDN_tw.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_tw.Name = "NDN_tw"
        Me.NDN_tw.Size = New System.Drawing.Size(91, 21)
        Me.NDN_tw.TabIndex = 96
        Me.NDN_tw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_tw.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NDN_tw, "0.1 ... 16 см")
        Me.NDN_tw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(377, 189)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 97
        Me.Label19.Text = "см"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(6, 189)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 13)
        Me.Label20.TabIndex = 95
        Me.Label20.Text = "Суммарная толщина стенок"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resource1.png53
        Me.PictureBox3.Location = New System.Drawing.Point(232, 134)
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
        Me.Label1.Location = New System.Drawing.Point(397, 130)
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
        Me.NDN_Wx.Location = New System.Drawing.Point(280, 131)
        Me.NDN_Wx.Maximum = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.NDN_Wx.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NDN_Wx.Name = "NDN_Wx"
        Me.NDN_Wx.Size = New System.Drawing.Size(91, 21)
        Me.NDN_Wx.TabIndex = 57
        Me.NDN_Wx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NDN_Wx.ThousandsSeparator = True
        Me.NDN_Wx.Value = New Decimal(New Integer() {89637, 0, 0, 131072})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(377, 135)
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
        Me.Label3.Location = New System.Drawing.Point(6, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(204, 13)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Момент сопротивления относит. оси Х"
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
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.PaleGreen
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.ReshowDelay = 100
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1047, 930)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.Text = "005. Проверка прочности стенки подкрановой балки (7К и 8К). ProjectSteel"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NDN_sw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_dw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_δ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_ycr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_hr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_br, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Itp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Ixp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_γf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_γd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Qx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Fn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Mx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_bf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_tf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_hw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_tw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NDN_Wx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
