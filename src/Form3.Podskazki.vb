' Partial form that pins itself to the screen's top-left corner, swaps hover images on its help
' icons and buttons, shows Russian help texts in message boxes, and uses Timer1 to flash a group
' of numeric input fields. Each help icon's Click shows a multi-line XML literal's text as an
' information message. Hover feedback always comes in pairs: MouseEnter sets the highlighted image
' and MouseLeave puts the plain one back. Timer1_Tick shares the ibln and iTick counters across
' ticks to alternate the fields' colours, then stops itself and restores a neutral background.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These numeric inputs, together with NDN_Ww, are the fields Timer1_Tick flashes and then
    ''' returns to Cornsilk.
    ''' </summary>
    Friend WithEvents NDN_tw As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_tf As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Sy As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Sx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Iy As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Ix As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Wy As System.Windows.Forms.NumericUpDown
    Friend WithEvents NDN_Wx As System.Windows.Forms.NumericUpDown

    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click
        ' The help text defines δ₁ = Wy/Wyn and δ₂ = Wx/Wxn, the ratio of gross to net section
        ' modulus about the Y and X axes.
        Dim XDoc = <Code>Коэффициенты δ₁ и δ₂ показывают во сколько раз
момент сопротивления сечения "нетто" (при наличии отверстий)
меньше момента сопротивления сечения "брутто" соответственно
относительно оси Y и оси X, т.е. δ₁ = Wy/Wyn, δ₂ = Wx/Wxn</Code>
        MsgBox(XDoc, vbInformation, "Информация")
    End Sub

    ''' <summary>
    ''' This runs on every activation, so refocusing the form always moves it back to the corner,
    ''' wherever it was dragged.
    ''' </summary>
    Private Sub Form3_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.Left = 0
        Me.Top = 0
    End Sub

    ''' <summary>
    ''' Snaps to the edge within 20 pixels. Negative positions also pass the test, so Left = -35
    ''' becomes 0, while Left = 25 is left alone.
    ''' </summary>
    Private Sub Form3_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        If Me.Left < 20 Then Me.Left = 0
        If Me.Top < 20 Then Me.Top = 0
    End Sub

    ''' <summary>
    ''' MouseLeave below restores the plain icon, so the highlighted image shows only while the
    ''' pointer is over the icon.
    ''' </summary>
    Private Sub PictureBox32_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox32.MouseEnter
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox32_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox32.MouseLeave
        PictureBox32.Image = My.Resources.Resource1.sign_question_icon
    End Sub

    Private Sub Button5_MouseEnter(sender As Object, e As EventArgs) Handles Button5.MouseEnter
        Button5.Image = My.Resources.Resource1.forward22
    End Sub

    Private Sub Button5_MouseLeave(sender As Object, e As EventArgs) Handles Button5.MouseLeave
        Button5.Image = My.Resources.Resource1.forward11
    End Sub

    Private Sub Button2_MouseEnter(sender As Object, e As EventArgs) Handles Button2.MouseEnter
        Button2.Image = My.Resources.Resource1.forward2
    End Sub

    Private Sub Button2_MouseLeave(sender As Object, e As EventArgs) Handles Button2.MouseLeave
        Button2.Image = My.Resources.Resource1.forward
    End Sub

    ''' <summary>
    ''' Each tick flips ibln, which alternates every field between LightGreen and Yellow, and
    ''' advances iTick toward the stop value of 10.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ibln = Not ibln
        iTick += 1

        NDN_Ww.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Wx.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Wy.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Ix.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Iy.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Sx.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_Sy.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)

        NDN_tf.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)
        NDN_tw.BackColor = IIf(ibln, Color.LightGreen, Color.Yellow)

        ' iTick is reset to 1 rather than 0. A later run therefore ticks through 2 to 10, giving
        ' nine colour flips before the fields return to Cornsilk.
        If iTick = 10 Then
            Timer1.Enabled = False
            iTick = 1

            NDN_Ww.BackColor = Color.Cornsilk
            NDN_Wx.BackColor = Color.Cornsilk
            NDN_Wy.BackColor = Color.Cornsilk
            NDN_Ix.BackColor = Color.Cornsilk
            NDN_Iy.BackColor = Color.Cornsilk
            NDN_Sx.BackColor = Color.Cornsilk
            NDN_Sy.BackColor = Color.Cornsilk

            NDN_tf.BackColor = Color.Cornsilk
            NDN_tw.BackColor = Color.Cornsilk
        End If

    End Sub


    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        ' This help text tells the user they may type hand-computed characteristics of any other
        ' cross-section directly into the input fields.
        Dim XDoc = <Code>Если Вы хотите выполнить расчет произвольного сечения, отличного от тех, характеристики которых 
вычисляются автоматически в данной программе, то, вычислив характеристики произвольного сечения вручную или
в стороннем приложении, Вы можете ввести эти характеристики с клавиатуры в соответствующие поля ввода</Code>
        MsgBox(XDoc, vbInformation, "Информация")
    End Sub

    Private Sub PictureBox33_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox33.MouseEnter
        PictureBox33.Image = My.Resources.Resource1.sign_question_icon2
    End Sub

    Private Sub PictureBox33_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox33.MouseLeave
        PictureBox33.Image = My.Resources.Resource1.sign_question_icon
    End Sub

End Class
