Option Strict Off
Imports System.Math
Partial Public Class frmSechenie
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_param1 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label

    'принимает значения:
    'расстояние между соседними двутаврами, мм
    'Расстояние от края нижнего пояса ригеля до крайнего ряда болтов, мм
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Any error in this handler, such as a value outside NumericUpDown3's range, is skipped,
        ' and that assignment is left undone.
        On Error Resume Next

        If NomerRascheta = 3 Or NomerRascheta = 7 Then
            'код ниже для одиночных стальных двутавров (без дорного листа)
            'и для клеевых деревянных балок (ригелей или левой балки пара перекрёстных)
            'преобразует расстояние между осями двутавров/балок, вводимое в ячейку А2,
            ' в расстояние между гранями двутавров/балок (В3), используемое в заданиях примеров расчёта
            'величина расстояния между гранями двутавров B3 может быть отрицательной
            'на обоснованность расчёта программа реагировать не будет!
            If Me.CheckBox1.Checked = True Then
                ' When CheckBox1 is ticked, the value passed on is half the entered spacing: 200
                ' becomes 100. Otherwise it is copied unchanged.
                Me.NumericUpDown3.Value = (Me.NumericUpDown2.Value / 2)
            Else : Me.NumericUpDown3.Value = Me.NumericUpDown2.Value
            End If
            ' The spacing has a floor of 2. Assigning a new Value raises ValueChanged again, so
            ' NumericUpDown3 is then recomputed from the raised value.
            If Me.NumericUpDown2.Value < 2 Then Me.NumericUpDown2.Value = 2

        End If

        ' For calculation types 4 and 6 the value is always copied as is, whatever the state of
        ' CheckBox1.
        If NomerRascheta = 4 Or NomerRascheta = 6 Then
            'То же самое только для балок пары перекрестной из легких уголков по типу СК1
            Me.NumericUpDown3.Value = Me.NumericUpDown2.Value
        End If

        'Находящийся здесь программный код перенесён в NumericUpDown3_ValueChanged
    End Sub

    ''' <summary>
    ''' Entering any section-size field clears the list and disables Button55. Only
    ''' Button_param1_Click turns it back on, so results from earlier sizes cannot be carried
    ''' forward.
    ''' </summary>
    Private Sub NumericUpDown12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown12.GotFocus
        Me.NumericUpDown12.BackColor = Color.LightGreen
        Call Clear_ListView()
        Me.Button55.Enabled = False
        Me.Button55.BackColor = Color.LightGoldenrodYellow
    End Sub

    ''' <summary>
    ''' Cornsilk is the resting colour restored when the field loses focus.
    ''' </summary>
    Private Sub NumericUpDown12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown12.LostFocus
        Me.NumericUpDown12.BackColor = Color.Cornsilk
    End Sub

    Private Sub NumericUpDown12_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown12.ValueChanged
    End Sub

    Private Sub NumericUpDown11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown11.GotFocus
        Me.NumericUpDown11.BackColor = Color.LightGreen
        Call Clear_ListView()
        Me.Button55.Enabled = False
        Me.Button55.BackColor = Color.LightGoldenrodYellow
    End Sub

    Private Sub NumericUpDown11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown11.LostFocus
        Me.NumericUpDown11.BackColor = Color.Cornsilk
    End Sub

    Private Sub NumericUpDown11_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown11.ValueChanged
    End Sub

    Private Sub NumericUpDown8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown8.GotFocus
        Me.NumericUpDown8.BackColor = Color.LightGreen
        Call Clear_ListView()
        Me.Button55.Enabled = False
        Me.Button55.BackColor = Color.LightGoldenrodYellow
    End Sub

    Private Sub NumericUpDown8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown8.LostFocus
        Me.NumericUpDown8.BackColor = Color.Cornsilk
    End Sub

    Private Sub NumericUpDown8_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged

    End Sub


    Private Sub NumericUpDown7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown7.GotFocus
        Me.NumericUpDown7.BackColor = Color.LightGreen
        Call Clear_ListView()
        Me.Button55.Enabled = False
        Me.Button55.BackColor = Color.LightGoldenrodYellow
    End Sub

    Private Sub NumericUpDown7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown7.LostFocus
        Me.NumericUpDown7.BackColor = Color.Cornsilk
    End Sub


    ''' <summary>
    ''' Both checks are strict. b must exceed 2tw and h must exceed 2tf, so b = 100 with tw = 50
    ''' fails because 100 ≤ 100.
    ''' </summary>
    Private Sub Button_param1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_param1.Click

        'Определение и проверка номинальных сечений элементов
        'b, tw, h, tf

        '############################################   B ###########################################################################################
        'Definition of the Parameter (B)
        '###############################################################################################################################################

        If NumericUpDown11.Value <= 2 * NumericUpDown7.Value _
            Or NumericUpDown12.Value <= 2 * NumericUpDown8.Value Then
            Call Clear_ListView()
            Dim Ready2 As Boolean = True

            ' Each ratio is judged on its own, so the labels show which pair failed and mark the
            ' other pair green.
            If NumericUpDown11.Value <= 2 * NumericUpDown7.Value Then
                Label28.Text = "b ≤ 2tw!"
                Label26.Text = "b ≤ 2tw!"
                Label28.ForeColor = Drawing.Color.Red
                Label26.ForeColor = Drawing.Color.Red
            Else
                Label28.Text = "b - корректно"
                Label26.Text = "tw - корректно"
                Label28.ForeColor = Drawing.Color.Green
                Label26.ForeColor = Drawing.Color.Green
            End If


            If NumericUpDown12.Value <= 2 * NumericUpDown8.Value Then
                Label29.Text = "h ≤ 2tf!"
                Label25.Text = "h ≤ 2tf!"
                Label29.ForeColor = Drawing.Color.Red
                Label25.ForeColor = Drawing.Color.Red
            Else
                Label29.Text = "h - корректно"
                Label25.Text = "tf - корректно"
                Label29.ForeColor = Drawing.Color.Green
                Label25.ForeColor = Drawing.Color.Green
            End If
            '###############################################################################################################################################

        Else

            Dim Ready2 As Boolean = False

            Label29.Text = "h - корректно"
            Label29.ForeColor = Drawing.Color.Green
            Label28.Text = "b - корректно"
            Label28.ForeColor = Drawing.Color.Green

            Label25.Text = "tf - корректно"
            Label25.ForeColor = Drawing.Color.Green

            Label26.Text = "tw - корректно"
            Label26.ForeColor = Drawing.Color.Green

            ' The welded box section is filled in only when both ratios pass. Row 33 of ListView1
            ' must exist to receive its name.
            Call KOROB_Svarnoy()
            ListView1.Items(33).SubItems(2).Text = "Короб сварной"

        End If

        '###############################################################################################################################################
        'Проверка наличия параметров сечения

        If ListView1.Items(29).SubItems(2).Text = Nothing Then
            ' Button55 follows whether row 29 of ListView1 holds a value, not the ratio check
            ' itself.
            Me.Button55.Enabled = False
            Me.Button55.BackColor = Color.LightGoldenrodYellow

        Else
            Me.Button55.Enabled = True
            Me.Button55.BackColor = Color.LightGreen

        End If

    End Sub

    ''' <summary>
    ''' For calculation types 3, 4, 6, 7, 8 and 9 the value is copied into NumericUpDown5 unchanged.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        On Error Resume Next

        If NomerRascheta = 3 Or NomerRascheta = 4 Or NomerRascheta = 6 _
            Or NomerRascheta = 7 Or NomerRascheta = 8 Or NomerRascheta = 9 Then
            'код ниже для одиночных стальных двутавров (без дорного листа)
            'и для клеевых деревянных балок (ригелей или левой балки пара перекрёстных)
            'преобразует расстояние между осями двутавров/балок, вводимое в ячейку A6,
            ' в расстояние между гранями двутавров/балок (B7), используемое в заданиях примеров расчёта

            Me.NumericUpDown5.Value = Me.NumericUpDown4.Value

        End If

        'Находящийся здесь программный код перенесён в NumericUpDown3_ValueChanged

    End Sub

    ''' <summary>
    ''' This acts as a toggle only while NumericUpDown3 equals NumericUpDown2 or half of it: 200
    ''' goes to 100 and back to 200. NomerRascheta is not checked here, so it runs for every
    ''' calculation type.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If Me.NumericUpDown3.Value = Me.NumericUpDown2.Value Then
            Me.NumericUpDown3.Value = Me.NumericUpDown2.Value / 2
        Else
            Me.NumericUpDown3.Value = Me.NumericUpDown2.Value
        End If


    End Sub

    Private Sub Button_param1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_param1.MouseEnter
        ' ImageList2 must hold at least 13 images. Index 12 is the hover picture and index 11 the
        ' normal one.
        Me.Button_param1.Image = ImageList2.Images(12)
    End Sub

    Private Sub Button_param1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_param1.MouseLeave
        Me.Button_param1.Image = ImageList2.Images(11)
    End Sub

End Class
