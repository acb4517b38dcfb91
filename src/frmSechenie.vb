' Lets the user pick one of five input panels, with the setup driven by the shared value
' NomerRascheta. On load the five group boxes are stacked at one spot, so visibility alone decides
' which one shows. Each ButtonN click first calls Gruppovaya_Obrabotka_Elementov_Upravleniya to
' hide every panel, reset button colours, blank the third column of ListView1 and disable
' Button55. It then reveals GroupBoxN and highlights its button. Every activation repeats that
' reset, then enables, shows and copies values between controls according to NomerRascheta.
Partial Public Class frmSechenie
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TreeView2 As System.Windows.Forms.TreeView
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TreeView3 As System.Windows.Forms.TreeView
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label

    Private Sub frmSechenie_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' On Error Resume Next skips any failing statement below, so a failing assignment does not
        ' stop the remaining enable and visibility settings. One example is a NumericUpDown value
        ' outside its Minimum or Maximum.
        On Error Resume Next

        Call Gruppovaya_Obrabotka_Elementov_Upravleniya()
        ' Each IIf turns NomerRascheta into an enabled flag. With NomerRascheta = 3, Button3,
        ' NumericUpDown3 and NumericUpDown5 are disabled, while Button1, Button4 and Button5 stay
        ' enabled.
        Button1.Enabled = IIf(NomerRascheta = 4, False, True)
        Button3.Enabled = IIf(NomerRascheta = 3 Or NomerRascheta = 4 Or NomerRascheta = 5 Or NomerRascheta = 8 Or NomerRascheta = 9, False, True)
        Button4.Enabled = IIf(NomerRascheta = 4 Or NomerRascheta = 6 Or NomerRascheta = 8 Or NomerRascheta = 10 Or NomerRascheta = 11, False, True)
        Button5.Enabled = IIf(NomerRascheta = 6 Or NomerRascheta = 8 Or NomerRascheta = 10 Or NomerRascheta = 11, False, True)
        NumericUpDown3.Enabled = IIf(NomerRascheta = 3 Or NomerRascheta = 4 Or NomerRascheta = 6 Or NomerRascheta = 7, False, True)
        NumericUpDown5.Enabled = IIf(NomerRascheta = 3 Or NomerRascheta = 4 Or NomerRascheta = 6 Or NomerRascheta = 7 Or NomerRascheta = 8 Or NomerRascheta = 9, False, True)

        ' Label24 shows for 3, 4 and 7, but CheckBox1 shows only for 3 and 7, the same modes in
        ' which its state is read just below.
        Label24.Visible = IIf(NomerRascheta = 3 Or NomerRascheta = 4 Or NomerRascheta = 7, True, False)
        CheckBox1.Visible = IIf(NomerRascheta = 3 Or NomerRascheta = 7, True, False)

        If NomerRascheta = 3 Or NomerRascheta = 7 Then
            ' With CheckBox1 checked and NumericUpDown2 at 10, NumericUpDown3 becomes 5;
            ' unchecked, it becomes 10. The clamp of NumericUpDown2 to at least 2 runs after this
            ' copy, so in that activation NumericUpDown3 is derived from the value before
            ' clamping.
            If CheckBox1.Checked Then NumericUpDown3.Value = NumericUpDown2.Value / 2 Else NumericUpDown3.Value = NumericUpDown2.Value
            NumericUpDown5.Value = NumericUpDown4.Value
            If NumericUpDown2.Value < 2 Then NumericUpDown2.Value = 2
        End If

        ' In modes 4 and 6, NumericUpDown3 and NumericUpDown5 are kept equal to NumericUpDown2 and
        ' NumericUpDown4. Both were disabled above for these modes, so the copied values cannot be
        ' edited.
        If NomerRascheta = 4 Or NomerRascheta = 6 Then
            NumericUpDown3.Value = NumericUpDown2.Value
            NumericUpDown5.Value = NumericUpDown4.Value
        End If

        ' Modes 8 and 9 mirror only NumericUpDown5, and NumericUpDown3 stays enabled and editable
        ' there.
        If NomerRascheta = 8 Or NomerRascheta = 9 Then
            NumericUpDown5.Value = NumericUpDown4.Value
        End If
    End Sub

    Private Sub frmSechenie_AutoSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AutoSizeChanged

    End Sub

    Private Sub frmSechenie_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All five group boxes move to the same point and overlap, so the click handlers rely on
        ' visibility alone to show one. The lookup by name needs GroupBox1 to GroupBox5 to be
        ' direct children of the form.
        For I As Byte = 1 To 5
            Me.Controls("GroupBox" & I).Left = 12
            Me.Controls("GroupBox" & I).Top = 145
        Next
    End Sub

    ''' <summary>
    ''' All five button handlers follow one pattern: reset first so the previously shown group box
    ''' is hidden, then show the matching one. Label27 is shown only for panels 2 and 5.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Gruppovaya_Obrabotka_Elementov_Upravleniya()
        GroupBox1.Visible = True
        Button1.BackColor = Color.LightGreen
        Label27.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call Gruppovaya_Obrabotka_Elementov_Upravleniya()
        GroupBox2.Visible = True
        Button2.BackColor = Color.LightGreen
        Label27.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call Gruppovaya_Obrabotka_Elementov_Upravleniya()
        GroupBox3.Visible = True
        Button3.BackColor = Color.LightGreen
        Label27.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call Gruppovaya_Obrabotka_Elementov_Upravleniya()
        GroupBox4.Visible = True
        Button4.BackColor = Color.LightGreen
        Label27.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call Gruppovaya_Obrabotka_Elementov_Upravleniya()
        GroupBox5.Visible = True
        Button5.BackColor = Color.LightGreen
        Label27.Visible = True
    End Sub

    ''' <summary>
    ''' Shared reset used by activation and every button click. Controls are found by name, so
    ''' Button1 to Button5 and GroupBox1 to GroupBox5 must exist directly on the form.
    ''' </summary>
    Private Sub Gruppovaya_Obrabotka_Elementov_Upravleniya()
        For I As Byte = 1 To 5
            Me.Controls("Button" & I).BackColor = Color.LightGoldenrodYellow
            Me.Controls("GroupBox" & I).Visible = False
        Next
        Call Clear_ListView()
        ' Button55 is disabled and returned to the default colour on every reset, including each
        ' activation.
        Button55.Enabled = False
        Button55.BackColor = Color.LightGoldenrodYellow
        Label27.Visible = False
    End Sub

    ''' <summary>
    ''' Each link collapses every node of its own tree view.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        TreeView1.CollapseAll()
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        TreeView2.CollapseAll()
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        TreeView3.CollapseAll()
    End Sub

    ''' <summary>
    ''' Blanks SubItems index 2 of rows 0 to 35. ListView1 must hold at least 36 items, each with
    ''' three or more subitems, or the indexing throws.
    ''' </summary>
    Private Sub Clear_ListView()
        For I As Byte = 0 To 35
            ListView1.Items.Item(I).SubItems(2).Text = Nothing
        Next
    End Sub
End Class
