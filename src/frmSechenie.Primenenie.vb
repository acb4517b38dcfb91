' Hands a section chosen on this form over to one of eleven calculation forms, selected by
' NomerRascheta. Button55_Click reads which GroupBox is visible to decide the section type. It
' then reads property values by fixed row index from column 2 of ListView1, and writes a picture,
' a caption and NumericUpDown values onto the VB default instance of the target form. After
' writing, it enables the target's Timer1 and closes this form. ListView1 must hold at least 32
' rows, and a rolled section needs a selected node in its TreeView, or the handler throws partway
' through.
Partial Public Class frmSechenie
    Inherits System.Windows.Forms.Form

#Region "OK"
    ''' <summary>
    ''' Confirms the chosen section and copies its picture, name and properties into the form
    ''' selected by NomerRascheta. Each block writes the values first, enables that form's Timer1 to
    ''' start its calculation, then closes this form. A NomerRascheta outside 1 to 11 matches no
    ''' block, so nothing is copied and this form stays open.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' The eleven blocks are separate If statements, not ElseIf, so after one block runs the
        ' later tests are still evaluated against NomerRascheta. Inside each block the GroupBox
        ' tests run in order, so if more than one GroupBox were visible the first one listed would
        ' win. Form1, Form3, frm003 and the other targets are reached through their VB default
        ' instances.
        If NomerRascheta = 1 Then
            If GroupBox1.Visible = True Then
                Form1.PictureBox4.Image = My.Resources.Resource1._000_Dvutavr
                ' TreeView1.SelectedNode is Nothing when no node is selected, which makes this
                ' concatenation throw a NullReferenceException after the picture has already been
                ' replaced.
                Form1.Label10.Text = "Расчетное сечение: прокатный двутавр " & TreeView1.SelectedNode.Text
            ElseIf GroupBox2.Visible = True Then
                Form1.PictureBox4.Image = My.Resources.Resource1._000_Dvut_nesimm
                ' No TreeView text is appended for the welded I-beam, so this branch needs no
                ' selected node.
                Form1.Label10.Text = "Расчетное сечение: сварной двутавр"
            ElseIf GroupBox3.Visible = True Then
                Form1.PictureBox4.Image = My.Resources.Resource1._000_Schvell
                ' The rolled channel takes its name from TreeView2 and the box of channels from
                ' TreeView3, each needing a selected node.
                Form1.Label10.Text = "Расчетное сечение: прокатный швеллер " & TreeView2.SelectedNode.Text
            ElseIf GroupBox4.Visible = True Then
                Form1.PictureBox4.Image = My.Resources.Resource1._000_Korob_schvell
                Form1.Label10.Text = "Расчетное сечение: короб из швеллеров " & TreeView3.SelectedNode.Text
            Else
                ' Reached only when none of GroupBox1 to GroupBox4 is visible; the welded box has
                ' no TreeView name appended.
                Form1.PictureBox4.Image = My.Resources.Resource1._000_Korob_Svarnoy
                Form1.Label10.Text = "Расчетное сечение: короб сварной"
            End If

            ' Assigning ListView text to NumericUpDown.Value relies on implicit String-to-Decimal
            ' conversion, parsed in the current culture. Non-numeric text throws
            ' InvalidCastException, and a number outside the control's Minimum..Maximum throws
            ' ArgumentOutOfRangeException. Either one leaves the target partly updated, Timer1 not
            ' enabled and this form open. Case 1 passes only rows 18 and 19; the same conversion
            ' applies to every value copy below.
            Form1.NumericUpDown3.Value = ListView1.Items(18).SubItems(2).Text
            Form1.NumericUpDown4.Value = ListView1.Items(19).SubItems(2).Text

            ' A Windows Forms Timer raises Tick on the UI thread only after this handler returns,
            ' so the tick sees every value written above.
            Form1.Timer1.Enabled = True
            ' Close does not leave the Sub; execution carries on into the following If blocks.
            Me.Close()
        End If
        '-------------------------------------------------------------------
        If NomerRascheta = 2 Then
            If GroupBox1.Visible = True Then
                Form3.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form3.Label10.Text = "Расчетное сечение: прокатный двутавр " & TreeView1.SelectedNode.Text

                ' Form3 receives rows 16, 6, 7, 4, 5, 8 and 9 unchanged in every branch; the
                ' branches differ only in picture, caption, and how NDN_tf and NDN_tw are derived.
                Form3.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                Form3.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form3.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                Form3.NDN_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form3.NDN_Iy.Value = ListView1.Items(5).SubItems(2).Text

                Form3.NDN_Sx.Value = ListView1.Items(8).SubItems(2).Text
                Form3.NDN_Sy.Value = ListView1.Items(9).SubItems(2).Text

                ' For the rolled I-beam NDN_tf is twice row 27: a row 27 of 10.2 gives 20.4. CDec
                ' makes the multiplication Decimal.
                Form3.NDN_tf.Value = 2 * CDec(ListView1.Items(27).SubItems(2).Text)
                Form3.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text
            ElseIf GroupBox2.Visible = True Then
                Form3.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                Form3.Label10.Text = "Расчетное сечение: сварной двутавр"

                Form3.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                Form3.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form3.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                Form3.NDN_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form3.NDN_Iy.Value = ListView1.Items(5).SubItems(2).Text

                Form3.NDN_Sx.Value = ListView1.Items(8).SubItems(2).Text
                Form3.NDN_Sy.Value = ListView1.Items(9).SubItems(2).Text

                ' The welded I-beam adds rows 27 and 28 instead of doubling row 27, e.g. 12 + 16 =
                ' 28. Both CDec calls are needed: with two String operands the + operator would
                ' concatenate and yield 1216.
                Form3.NDN_tf.Value = CDec(ListView1.Items(27).SubItems(2).Text) + CDec(ListView1.Items(28).SubItems(2).Text)
                Form3.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text
            ElseIf GroupBox3.Visible = True Then
                Form3.PictureBox2.Image = My.Resources.Resource1._000_Schvell
                Form3.Label10.Text = "Расчетное сечение: прокатный швеллер " & TreeView2.SelectedNode.Text

                Form3.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                Form3.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form3.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                Form3.NDN_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form3.NDN_Iy.Value = ListView1.Items(5).SubItems(2).Text

                Form3.NDN_Sx.Value = ListView1.Items(8).SubItems(2).Text
                Form3.NDN_Sy.Value = ListView1.Items(9).SubItems(2).Text

                ' The rolled channel uses the same doubling of row 27 as the rolled I-beam.
                Form3.NDN_tf.Value = 2 * CDec(ListView1.Items(27).SubItems(2).Text)
                Form3.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text
            ElseIf GroupBox4.Visible = True Then
                Form3.PictureBox2.Image = My.Resources.Resource1._000_Korob_schvell
                Form3.Label10.Text = "Расчетное сечение: короб из швеллеров " & TreeView3.SelectedNode.Text

                Form3.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                Form3.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form3.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                Form3.NDN_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form3.NDN_Iy.Value = ListView1.Items(5).SubItems(2).Text

                Form3.NDN_Sx.Value = ListView1.Items(8).SubItems(2).Text
                Form3.NDN_Sy.Value = ListView1.Items(9).SubItems(2).Text

                ' Both box sections double row 27 for NDN_tf and also double row 29 for NDN_tw,
                ' unlike the single-wall sections; a row 29 of 6 becomes 12.
                Form3.NDN_tf.Value = 2 * CDec(ListView1.Items(27).SubItems(2).Text)
                Form3.NDN_tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)
            Else
                Form3.PictureBox2.Image = My.Resources.Resource1._000_Korob_Svarnoy
                Form3.Label10.Text = "Расчетное сечение: короб сварной"

                Form3.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                Form3.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form3.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                Form3.NDN_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form3.NDN_Iy.Value = ListView1.Items(5).SubItems(2).Text

                Form3.NDN_Sx.Value = ListView1.Items(8).SubItems(2).Text
                Form3.NDN_Sy.Value = ListView1.Items(9).SubItems(2).Text

                Form3.NDN_tf.Value = 2 * CDec(ListView1.Items(27).SubItems(2).Text)
                Form3.NDN_tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)
            End If

            Form3.Timer1.Enabled = True
            Me.Close()
        End If
        '-------------------------------------------------------------------------------------------------------
        If NomerRascheta = 3 Then
            ' There is no GroupBox3 test in this block; when GroupBox1, GroupBox2 and GroupBox4
            ' are all hidden, the Else branch runs.
            If GroupBox1.Visible = True Then
                frm003.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                frm003.Label10.Text = "Расчетное сечение: прокатный двутавр " & TreeView1.SelectedNode.Text

                frm003.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                frm003.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                frm003.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                ' String operands of * are converted to Double, so NDN_Af is the Double product of
                ' rows 27 and 26, converted to Decimal on assignment: 10 and 150 give 1500.
                frm003.NDN_Af.Value = ListView1.Items(27).SubItems(2).Text * ListView1.Items(26).SubItems(2).Text
                ' NDN_Aw takes row 24, subtracts twice row 27 and twice row 31, and multiplies by
                ' row 29. With rows 24 = 300, 27 = 10, 31 = 15 and 29 = 7 this gives (300 - 20 -
                ' 30) × 7 = 1750. The - and * operators convert the String operands, so it is
                ' evaluated in Double.
                frm003.NDN_Aw.Value = (ListView1.Items(24).SubItems(2).Text - 2 * ListView1.Items(27).SubItems(2).Text - 2 * ListView1.Items(31).SubItems(2).Text) * ListView1.Items(29).SubItems(2).Text
                frm003.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text

                ' Each branch sets both NDN_Bw.BackColor and Label16.Visible, so the result does
                ' not depend on the state frm003 already had.
                frm003.NDN_Bw.BackColor = Color.Cornsilk
                frm003.Label16.Visible = False
            ElseIf GroupBox2.Visible = True Then
                frm003.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                frm003.Label10.Text = "Расчетное сечение: сварной двутавр"

                frm003.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                frm003.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                frm003.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                frm003.NDN_Af.Value = ListView1.Items(27).SubItems(2).Text * ListView1.Items(26).SubItems(2).Text
                ' The welded I-beam subtracts only twice row 27 from row 24, with no row 31 term:
                ' 400 - 2 × 12 = 376, and times a row 29 of 8 that gives 3008.
                frm003.NDN_Aw.Value = (ListView1.Items(24).SubItems(2).Text - 2 * ListView1.Items(27).SubItems(2).Text) * ListView1.Items(29).SubItems(2).Text
                frm003.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text

                ' CheckBox1 on this form decides the final caption, replacing the text just
                ' written, and switches the NDN_Bw highlight and Label16 together.
                If CheckBox1.Checked = True Then
                    frm003.NDN_Bw.BackColor = Color.LightSalmon
                    frm003.Label16.Visible = True
                    frm003.Label10.Text = "Расчетное сечение: сварной двутавр НЕсимметричный"
                Else
                    frm003.NDN_Bw.BackColor = Color.Cornsilk
                    frm003.Label16.Visible = False
                    frm003.Label10.Text = "Расчетное сечение: сварной двутавр симметричный"
                End If
            ElseIf GroupBox4.Visible = True Then
                frm003.PictureBox2.Image = My.Resources.Resource1._000_Korob_schvell
                frm003.Label10.Text = "Расчетное сечение: короб из швеллеров " & TreeView3.SelectedNode.Text

                frm003.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                frm003.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                frm003.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                ' For the box of channels NDN_Af is row 27 × 2 × row 26, all in Double.
                frm003.NDN_Af.Value = ListView1.Items(27).SubItems(2).Text * 2 * ListView1.Items(26).SubItems(2).Text
                ' The web term is the rolled I-beam expression, doubled, with CDec turning the
                ' Double result into Decimal first. Rows 24 = 200, 27 = 9, 31 = 10 and 29 = 5 give
                ' (200 - 18 - 20) × 5 = 810, then 1620.
                frm003.NDN_Aw.Value = 2 * CDec((ListView1.Items(24).SubItems(2).Text - 2 * ListView1.Items(27).SubItems(2).Text - 2 * ListView1.Items(31).SubItems(2).Text) * ListView1.Items(29).SubItems(2).Text)
                frm003.NDN_tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)

                frm003.NDN_Bw.BackColor = Color.LightSalmon
                frm003.Label16.Visible = True
            Else
                frm003.PictureBox2.Image = My.Resources.Resource1._000_Korob_Svarnoy
                frm003.Label10.Text = "Расчетное сечение: короб сварной"

                frm003.NDN_Ww.Value = ListView1.Items(16).SubItems(2).Text
                frm003.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                frm003.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                ' The welded box takes NDN_Af without the doubling used for the box of channels,
                ' while NDN_Aw and NDN_tw are doubled in the same way.
                frm003.NDN_Af.Value = ListView1.Items(27).SubItems(2).Text * ListView1.Items(26).SubItems(2).Text
                frm003.NDN_Aw.Value = 2 * CDec((ListView1.Items(24).SubItems(2).Text - 2 * ListView1.Items(27).SubItems(2).Text - 2 * ListView1.Items(31).SubItems(2).Text) * ListView1.Items(29).SubItems(2).Text)
                frm003.NDN_tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)

                frm003.NDN_Bw.BackColor = Color.LightSalmon
                frm003.Label16.Visible = True
            End If
            frm003.Timer1.Enabled = True
            Me.Close()
        End If
        '---------------------------------------------------------------------------------------
        If NomerRascheta = 4 Then
            ' Form4 distinguishes only the welded I-beam; whenever GroupBox2 is hidden, the
            ' section is sent as the welded box, and no TreeView is read, so no selected node is
            ' needed.
            If GroupBox2.Visible = True Then
                Form4.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                Form4.Label10.Text = "Расчетное сечение: сварной двутавр"

                Form4.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form4.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                ' Form4 gets only Wx, Wy, Af, Aw and tw, using the same formulas as the matching
                ' frm003 branches.
                Form4.NDN_Af.Value = ListView1.Items(27).SubItems(2).Text * ListView1.Items(26).SubItems(2).Text
                Form4.NDN_Aw.Value = (ListView1.Items(24).SubItems(2).Text - 2 * ListView1.Items(27).SubItems(2).Text) * ListView1.Items(29).SubItems(2).Text
                Form4.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text
            Else
                Form4.PictureBox2.Image = My.Resources.Resource1._000_Korob_Svarnoy
                Form4.Label10.Text = "Расчетное сечение: короб сварной"

                Form4.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form4.NDN_Wy.Value = ListView1.Items(7).SubItems(2).Text

                Form4.NDN_Af.Value = ListView1.Items(27).SubItems(2).Text * ListView1.Items(26).SubItems(2).Text

                Form4.NDN_Aw.Value = 2 * CDec((ListView1.Items(24).SubItems(2).Text - 2 * ListView1.Items(27).SubItems(2).Text - 2 * ListView1.Items(31).SubItems(2).Text) * ListView1.Items(29).SubItems(2).Text)
                Form4.NDN_tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)
            End If
            Form4.Timer1.Enabled = True
            Me.Close()
        End If
        '-------------------------------------------------------------------------------
        If NomerRascheta = 5 Then
            ' Every branch unchecks Form5.CHK_Frikcion, and only the welded I-beam leaves it
            ' enabled, so a check already on the control is always cleared.
            If GroupBox1.Visible = True Then
                Form5.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form5.Label10.Text = "Расчетное сечение: прокатный двутавр " & TreeView1.SelectedNode.Text
                Form5.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text
                Form5.CHK_Frikcion.Enabled = False
                Form5.CHK_Frikcion.Checked = False
            ElseIf GroupBox2.Visible = True Then
                Form5.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                Form5.Label10.Text = "Расчетное сечение: сварной двутавр"
                Form5.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text
                Form5.CHK_Frikcion.Enabled = True
                Form5.CHK_Frikcion.Checked = False
            ElseIf GroupBox3.Visible = True Then
                Form5.PictureBox2.Image = My.Resources.Resource1._000_Schvell
                Form5.Label10.Text = "Расчетное сечение: прокатный швеллер " & TreeView2.SelectedNode.Text
                Form5.NDN_tw.Value = ListView1.Items(29).SubItems(2).Text
                Form5.CHK_Frikcion.Enabled = False
                Form5.CHK_Frikcion.Checked = False
            ElseIf GroupBox4.Visible = True Then
                Form5.PictureBox2.Image = My.Resources.Resource1._000_Korob_schvell
                Form5.Label10.Text = "Расчетное сечение: короб из швеллеров " & TreeView3.SelectedNode.Text
                ' Box sections send twice row 29 as NDN_tw; single-wall sections send row 29 as
                ' is.
                Form5.NDN_tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)
                Form5.CHK_Frikcion.Enabled = False
                Form5.CHK_Frikcion.Checked = False
            Else
                Form5.PictureBox2.Image = My.Resources.Resource1._000_Korob_Svarnoy
                Form5.Label10.Text = "Расчетное сечение: короб сварной"
                Form5.NDN_tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)
                Form5.CHK_Frikcion.Enabled = False
                Form5.CHK_Frikcion.Checked = False
            End If

            ' These four values are written after the branch, so they are the same for every
            ' section type.
            Form5.NDN_Wx.Value = ListView1.Items(6).SubItems(2).Text
            ' NDN_hw is row 24 minus rows 27 and 28, each converted with CDec so the subtraction
            ' runs in Decimal: 400 - 12 - 14 = 374.
            Form5.NDN_hw.Value = CDec(ListView1.Items(24).SubItems(2).Text) - CDec(ListView1.Items(27).SubItems(2).Text) - CDec(ListView1.Items(28).SubItems(2).Text)
            Form5.NDN_tf.Value = ListView1.Items(27).SubItems(2).Text
            Form5.NDN_bf.Value = ListView1.Items(25).SubItems(2).Text

            Form5.Timer1.Enabled = True
            Me.Close()
        End If
        '-----------------------------------------------------------------------------------------------
        If NomerRascheta = 6 Then
            ' Form6 has three cases: rolled I-beam, welded I-beam, and an Else branch that always
            ' shows the rolled channel and reads TreeView2. TreeView2 therefore needs a selected
            ' node whenever GroupBox1 and GroupBox2 are both hidden, whichever other GroupBox is
            ' showing.
            If GroupBox1.Visible = True Then
                Form6.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form6.Label10.Text = "Расчетное сечение: прокатный двутавр " & TreeView1.SelectedNode.Text
                Form6.CheckBox1.Enabled = False
                Form6.CheckBox1.Checked = False
            ElseIf GroupBox2.Visible = True Then
                Form6.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                Form6.Label10.Text = "Расчетное сечение: сварной двутавр"
                ' As with Form5, only the welded I-beam enables CheckBox1, and every branch
                ' unchecks it.
                Form6.CheckBox1.Enabled = True
                Form6.CheckBox1.Checked = False
            Else
                Form6.PictureBox2.Image = My.Resources.Resource1._000_Schvell
                Form6.Label10.Text = "Расчетное сечение: прокатный швеллер " & TreeView2.SelectedNode.Text
                Form6.CheckBox1.Enabled = False
                Form6.CheckBox1.Checked = False
            End If

            ' All ten values are copied after the branch with no doubling, so Form6 receives the
            ' same rows for every section. N_It takes row 19, the same row case 1 sends to
            ' NumericUpDown4.
            Form6.N_Wcx.Value = ListView1.Items(6).SubItems(2).Text
            Form6.N_Wcy.Value = ListView1.Items(7).SubItems(2).Text
            Form6.N_Wcw.Value = ListView1.Items(16).SubItems(2).Text
            Form6.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
            Form6.N_Iy.Value = ListView1.Items(5).SubItems(2).Text
            Form6.N_It.Value = ListView1.Items(19).SubItems(2).Text
            Form6.N_h.Value = ListView1.Items(24).SubItems(2).Text
            Form6.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
            Form6.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
            Form6.N_Bf.Value = ListView1.Items(25).SubItems(2).Text

            Form6.Timer1.Enabled = True
            Me.Close()
        End If
        '----------------------------------------------------------------------------------
        If NomerRascheta = 7 Then
            ' Form7 gets rows 6, 24, 29, 27 and 25 in every branch; the box branches differ only
            ' in which of them are doubled.
            If GroupBox1.Visible = True Then
                Form7.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form7.Label10.Text = "Расчетное сечение: прокатный двутавр " & TreeView1.SelectedNode.Text
                Form7.N_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form7.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form7.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form7.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form7.N_Bf.Value = ListView1.Items(25).SubItems(2).Text
            ElseIf GroupBox2.Visible = True Then
                Form7.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                ' For the welded I-beam, CheckBox1 on this form chooses between the two captions;
                ' no value sent to Form7 depends on it.
                If CheckBox1.Checked = True Then
                    Form7.Label10.Text = "Расчетное сечение: сварной двутавр НЕсимметричный"
                Else
                    Form7.Label10.Text = "Расчетное сечение: сварной двутавр симметричный"
                End If
                Form7.N_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form7.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form7.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form7.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form7.N_Bf.Value = ListView1.Items(25).SubItems(2).Text
            ElseIf GroupBox3.Visible = True Then
                Form7.PictureBox2.Image = My.Resources.Resource1._000_Schvell
                Form7.Label10.Text = "Расчетное сечение: прокатный швеллер " & TreeView2.SelectedNode.Text
                Form7.N_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form7.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form7.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form7.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form7.N_Bf.Value = ListView1.Items(25).SubItems(2).Text
            ElseIf GroupBox4.Visible = True Then
                Form7.PictureBox2.Image = My.Resources.Resource1._000_Korob_schvell
                Form7.Label10.Text = "Расчетное сечение: короб из швеллеров " & TreeView3.SelectedNode.Text
                Form7.N_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form7.N_h.Value = ListView1.Items(24).SubItems(2).Text
                ' The box of channels doubles both row 29 and row 25, so a row 25 of 80 gives N_Bf
                ' 160; the welded box below doubles only row 29.
                Form7.N_Tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)
                Form7.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form7.N_Bf.Value = 2 * CDec(ListView1.Items(25).SubItems(2).Text)
            Else
                Form7.PictureBox2.Image = My.Resources.Resource1._000_Korob_Svarnoy
                Form7.Label10.Text = "Расчетное сечение: короб сварной"
                Form7.N_Wx.Value = ListView1.Items(6).SubItems(2).Text
                Form7.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form7.N_Tw.Value = 2 * CDec(ListView1.Items(29).SubItems(2).Text)
                Form7.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form7.N_Bf.Value = ListView1.Items(25).SubItems(2).Text
            End If

            ' Enabling Timer1 before CheckBox1 is set changes nothing the tick sees, since the
            ' tick cannot run until this handler returns.
            Form7.Timer1.Enabled = True
            ' Only the welded I-beam leaves Form7.CheckBox1 enabled, and in that case its checked
            ' state is kept; all other sections clear and disable it.
            If GroupBox2.Visible = False Then
                Form7.CheckBox1.Checked = False
                Form7.CheckBox1.Enabled = False
            Else : Form7.CheckBox1.Enabled = True
            End If
            Me.Close()
        End If
        '-----------------------------------------------------------------------------------
        If NomerRascheta = 8 Then
            ' Form8 splits into the rolled I-beam and an Else branch that treats every other
            ' visible section as a welded I-beam, picture included.
            If GroupBox1.Visible = True Then
                Form8.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form8.Label10.Text = "Прокатный двутавр " & TreeView1.SelectedNode.Text
                Form8.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form8.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form8.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form8.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form8.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form8.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                ' N_C is half of N_h, read back from the control set above, so this line must stay
                ' after the N_h assignment: h = 300 gives 150.
                Form8.N_C.Value = Form8.N_h.Value / 2

                Form8.N_R.Value = ListView1.Items(31).SubItems(2).Text
                ' For the rolled I-beam, CHK_Frikcion, CMB_Schvy_poyasa and N_S are all disabled;
                ' the checked state of CHK_Frikcion is left unchanged.
                Form8.CHK_Frikcion.Enabled = False
                Form8.CMB_Schvy_poyasa.Enabled = False
                Form8.N_S.Enabled = False

            Else
                Form8.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm

                ' NumericUpDown2 and NumericUpDown3 on this form are compared to pick one of three
                ' captions: equal, the first greater, or the second greater. Only the caption
                ' depends on this comparison.
                If NumericUpDown2.Value = NumericUpDown3.Value Then
                    Form8.Label10.Text = "Сварной двутавр симметричный"
                ElseIf NumericUpDown2.Value > NumericUpDown3.Value Then
                    Form8.Label10.Text = "Сварной двутавр НЕсимметричный с более развитым сжатым поясом"
                Else : Form8.Label10.Text = "Сварной двутавр НЕсимметричный с более развитым растянутым поясом"
                End If

                Form8.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form8.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form8.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form8.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form8.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form8.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                ' Outside the rolled I-beam branch, N_C comes from row 1 rather than from half of
                ' row 24.
                Form8.N_C.Value = ListView1.Items(1).SubItems(2).Text

                Form8.N_R.Value = ListView1.Items(31).SubItems(2).Text
                ' Both controls are enabled first. If CHK_Frikcion is already checked on Form8,
                ' the combo is then disabled and N_S enabled. When it is unchecked, N_S keeps
                ' whatever Enabled state it already had.
                Form8.CHK_Frikcion.Enabled = True
                Form8.CMB_Schvy_poyasa.Enabled = True

                If Form8.CHK_Frikcion.Checked = True Then
                    Form8.CMB_Schvy_poyasa.Enabled = False
                    Form8.N_S.Enabled = True
                End If
            End If
            Form8.Timer1.Enabled = True
            Me.Close()
        End If

        ' Form9 handles the rolled I-beam, welded I-beam and box of channels explicitly and sends
        ' anything else as the welded box; there is no GroupBox3 test here.
        If NomerRascheta = 9 Then
            If GroupBox1.Visible = True Then
                Form9.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form9.Label10.Text = "Прокатный двутавр " & TreeView1.SelectedNode.Text
                Form9.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form9.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form9.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form9.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form9.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form9.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                ' Unlike Form8, half of row 24 is computed from the ListView text with CDec rather
                ' than read back from N_h; both give the same number.
                Form9.N_C.Value = CDec(ListView1.Items(24).SubItems(2).Text) / 2
                Form9.N_R.Value = ListView1.Items(31).SubItems(2).Text
            ElseIf GroupBox2.Visible = True Then
                Form9.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm

                ' This is the same comparison of NumericUpDown2 and NumericUpDown3 as for Form8,
                ' but here the third outcome is rejected.
                If NumericUpDown2.Value = NumericUpDown3.Value Then
                    Form9.Label10.Text = "Сварной двутавр симметричный"
                ElseIf NumericUpDown2.Value > NumericUpDown3.Value Then
                    Form9.Label10.Text = "Сварной двутавр НЕсимметричный с более развитым сжатым поясом"
                Else
                    ' The message box is shown and the Sub exits before Timer1 is enabled or this
                    ' form is closed, so the user can change the section. Form9.PictureBox2 has
                    ' already been switched by the line above, while its values and caption stay
                    ' as they were.
                    MsgBox("Данным типом расчета не допускается задание сечения с наиболее развитым растянутым поясом! Измените соответствующие характеристики.", MsgBoxStyle.Critical, "Ошибка!")
                    Exit Sub
                End If
                Form9.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form9.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form9.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form9.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form9.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form9.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                Form9.N_C.Value = ListView1.Items(1).SubItems(2).Text
                Form9.N_R.Value = ListView1.Items(31).SubItems(2).Text
            ElseIf GroupBox4.Visible = True Then
                Form9.PictureBox2.Image = My.Resources.Resource1._000_Korob_schvell
                Form9.Label10.Text = "Короб из прокатных швеллеров " & TreeView3.SelectedNode.Text
                Form9.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form9.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form9.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                ' The box sections double row 29 for N_Tw; N_C is half of row 24, as for the
                ' rolled I-beam.
                Form9.N_Tw.Value = CDec(ListView1.Items(29).SubItems(2).Text) * 2
                Form9.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form9.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                Form9.N_C.Value = CDec(ListView1.Items(24).SubItems(2).Text) / 2
                Form9.N_R.Value = ListView1.Items(31).SubItems(2).Text
            Else
                Form9.PictureBox2.Image = My.Resources.Resource1._000_Korob_Svarnoy
                Form9.Label10.Text = "Короб сварной"
                Form9.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form9.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form9.N_Tf.Value = ListView1.Items(27).SubItems(2).Text
                Form9.N_Tw.Value = CDec(ListView1.Items(29).SubItems(2).Text) * 2
                Form9.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form9.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                Form9.N_C.Value = CDec(ListView1.Items(24).SubItems(2).Text) / 2
                Form9.N_R.Value = ListView1.Items(31).SubItems(2).Text
            End If
            Form9.Timer1.Enabled = True
            Me.Close()
        End If

        '-----------------------------------------------------------------------------------
        If NomerRascheta = 10 Then
            ' Form10 nests an If inside the Else instead of using ElseIf, which gives the same
            ' three-way choice: rolled I-beam, welded I-beam, or the rolled channel for every
            ' other case.
            If GroupBox1.Visible = True Then
                Form10.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form10.Label10.Text = "Прокатный двутавр " & TreeView1.SelectedNode.Text
                Form10.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form10.N_h.Value = ListView1.Items(24).SubItems(2).Text
                ' Form10 and Form11 take two separate flange values, rows 27 and 28, where most
                ' earlier targets take only row 27.
                Form10.N_Tf1.Value = ListView1.Items(27).SubItems(2).Text
                Form10.N_Tf2.Value = ListView1.Items(28).SubItems(2).Text
                Form10.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form10.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form10.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                Form10.N_C.Value = CDec(ListView1.Items(24).SubItems(2).Text) / 2
                Form10.N_R.Value = ListView1.Items(31).SubItems(2).Text
                ' CHK_Frikcion is enabled only for the welded I-beam; its checked state is never
                ' changed here.
                Form10.CHK_Frikcion.Enabled = False
            Else
                If GroupBox2.Visible = True Then
                    Form10.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                    Form10.Label10.Text = "Сварной двутавр"
                    Form10.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                    Form10.N_h.Value = ListView1.Items(24).SubItems(2).Text
                    Form10.N_Tf1.Value = ListView1.Items(27).SubItems(2).Text
                    Form10.N_Tf2.Value = ListView1.Items(28).SubItems(2).Text
                    Form10.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                    Form10.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                    Form10.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                    ' As for Form8 and Form9, the welded I-beam takes N_C from row 1, while the
                    ' rolled shapes take half of row 24.
                    Form10.N_C.Value = ListView1.Items(1).SubItems(2).Text
                    Form10.N_R.Value = ListView1.Items(31).SubItems(2).Text
                    Form10.CHK_Frikcion.Enabled = True
                Else
                    ' Reached whenever GroupBox1 and GroupBox2 are both hidden, so TreeView2 must
                    ' have a selected node even when a box GroupBox is the one showing.
                    Form10.PictureBox2.Image = My.Resources.Resource1._000_Schvell
                    Form10.Label10.Text = "Швеллер " & TreeView2.SelectedNode.Text
                    Form10.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                    Form10.N_h.Value = ListView1.Items(24).SubItems(2).Text
                    Form10.N_Tf1.Value = ListView1.Items(27).SubItems(2).Text
                    Form10.N_Tf2.Value = ListView1.Items(28).SubItems(2).Text
                    Form10.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                    Form10.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                    Form10.N_Bf2.Value = ListView1.Items(26).SubItems(2).Text
                    Form10.N_C.Value = CDec(ListView1.Items(24).SubItems(2).Text) / 2
                    Form10.N_R.Value = ListView1.Items(31).SubItems(2).Text
                    Form10.CHK_Frikcion.Enabled = False
                End If
            End If
            Form10.Timer1.Enabled = True
            Me.Close()
        End If

        '-----------------------------------------------------------------------------------
        If NomerRascheta = 11 Then
            ' Form11 follows Form10's three cases but receives no N_Bf2 value and has no
            ' CHK_Frikcion handling.
            If GroupBox1.Visible = True Then
                Form11.PictureBox2.Image = My.Resources.Resource1._000_Dvutavr
                Form11.Label10.Text = "Прокатный двутавр " & TreeView1.SelectedNode.Text
                Form11.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form11.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form11.N_Tf1.Value = ListView1.Items(27).SubItems(2).Text
                Form11.N_Tf2.Value = ListView1.Items(28).SubItems(2).Text
                Form11.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form11.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form11.N_C.Value = CDec(ListView1.Items(24).SubItems(2).Text) / 2
                Form11.N_R.Value = ListView1.Items(31).SubItems(2).Text
            ElseIf GroupBox2.Visible = True Then
                Form11.PictureBox2.Image = My.Resources.Resource1._000_Dvut_nesimm
                Form11.Label10.Text = "Сварной двутавр"
                Form11.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form11.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form11.N_Tf1.Value = ListView1.Items(27).SubItems(2).Text
                Form11.N_Tf2.Value = ListView1.Items(28).SubItems(2).Text
                Form11.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form11.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form11.N_C.Value = ListView1.Items(1).SubItems(2).Text
                Form11.N_R.Value = ListView1.Items(31).SubItems(2).Text
            Else
                Form11.PictureBox2.Image = My.Resources.Resource1._000_Schvell
                Form11.Label10.Text = "Швеллер " & TreeView2.SelectedNode.Text
                Form11.N_Ix.Value = ListView1.Items(4).SubItems(2).Text
                Form11.N_h.Value = ListView1.Items(24).SubItems(2).Text
                Form11.N_Tf1.Value = ListView1.Items(27).SubItems(2).Text
                Form11.N_Tf2.Value = ListView1.Items(28).SubItems(2).Text
                Form11.N_Tw.Value = ListView1.Items(29).SubItems(2).Text
                Form11.N_Bf1.Value = ListView1.Items(25).SubItems(2).Text
                Form11.N_C.Value = CDec(ListView1.Items(24).SubItems(2).Text) / 2
                Form11.N_R.Value = ListView1.Items(31).SubItems(2).Text
            End If
            Form11.Timer1.Enabled = True
            Me.Close()
        End If
    End Sub
#End Region
End Class
