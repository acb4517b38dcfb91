<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Perevod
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CMB_Velichina As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents N_Znachenie As System.Windows.Forms.NumericUpDown
    Friend WithEvents CMB_Edinica As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CMB_Velichina = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.N_Znachenie = New System.Windows.Forms.NumericUpDown()
        Me.CMB_Edinica = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.N_Znachenie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Величина"
        '
        'CMB_Velichina
        '
        Me.CMB_Velichina.BackColor = System.Drawing.Color.LightYellow
        Me.CMB_Velichina.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Velichina.FormattingEnabled = True
        Me.CMB_Velichina.Items.AddRange(New Object() {"Сила", "Момент", "Распределенная нагрузка", "Прочность, напряжение"})
        Me.CMB_Velichina.Location = New System.Drawing.Point(100, 12)
        Me.CMB_Velichina.Name = "CMB_Velichina"
        Me.CMB_Velichina.Size = New System.Drawing.Size(232, 21)
        Me.CMB_Velichina.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Значение"
        '
        'N_Znachenie
        '
        Me.N_Znachenie.BackColor = System.Drawing.Color.LightYellow
        Me.N_Znachenie.DecimalPlaces = 4
        Me.N_Znachenie.Location = New System.Drawing.Point(100, 42)
        Me.N_Znachenie.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.N_Znachenie.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.N_Znachenie.Name = "N_Znachenie"
        Me.N_Znachenie.Size = New System.Drawing.Size(110, 20)
        Me.N_Znachenie.TabIndex = 3
        Me.N_Znachenie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMB_Edinica
        '
        Me.CMB_Edinica.BackColor = System.Drawing.Color.LightYellow
        Me.CMB_Edinica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Edinica.FormattingEnabled = True
        Me.CMB_Edinica.Location = New System.Drawing.Point(216, 41)
        Me.CMB_Edinica.Name = "CMB_Edinica"
        Me.CMB_Edinica.Size = New System.Drawing.Size(116, 21)
        Me.CMB_Edinica.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Результат"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(100, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(232, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frm_Perevod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 104)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CMB_Edinica)
        Me.Controls.Add(Me.N_Znachenie)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CMB_Velichina)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frm_Perevod"
        Me.Text = "Перевод единиц измерения"
        CType(Me.N_Znachenie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
