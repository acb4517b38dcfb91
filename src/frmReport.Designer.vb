<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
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

    Friend WithEvents RtfRep As System.Windows.Forms.RichTextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RtfRep = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RtfRep
        '
        Me.RtfRep.BackColor = System.Drawing.Color.White
        Me.RtfRep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RtfRep.Location = New System.Drawing.Point(0, 0)
        Me.RtfRep.Name = "RtfRep"
        Me.RtfRep.ReadOnly = True
        Me.RtfRep.Size = New System.Drawing.Size(784, 561)
        Me.RtfRep.TabIndex = 0
        Me.RtfRep.Text = ""
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.RtfRep)
        Me.Name = "frmReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Пояснительная записка"
        Me.ResumeLayout(False)

    End Sub
End Class
