''' <summary>
''' Расчеты 002 (Form3, Module_002), 003 (frm003, Module003), 004 (Form4, Module004),
''' 005 (Form5, Module005) и 006 (Form6, Module006) от запуска программы: форма открывается из
''' дерева MDIParent1 (Form4, Form5, Form6) или переходом из Form6/Form11 (Form3, frm003),
''' сечение задается через frmSechenie, затем "Обновить результат" (Button5) и
''' "Пояснительная записка" (Button2).
''' Сварной двутавр во всех тестах, кроме 004: h = 100, b1 = b2 = 30, tf1 = tf2 = 2, tw = 1 см:
'''   Wx = 7237,8 см3, Wy = 600,53 см3, Ix = 361888 см4, Iy = 9008 см4, Sx = 4092 см3,
'''   Af = 2·30 = 60 см2, Aw = (100 - 2·2)·1 = 96 см2 (значения frmSechenie).
''' Сварной короб (004): h = 40, b = 30, tf = 2, tw = 1 см:
'''   Ix = (30·2³/12 + 30·2·19²)·2 + 36³·1/6 = 51136 см4, Wx = 51136/20 = 2556,8 см3;
'''   Iy = 30³·2/6 + 36·1³/6 + 2·36·1·14,5² = 24144 см4, Wy = 24144/15 = 1609,6 см3;
'''   Af = 2·30 = 60 см2, ΣAw = 2·(40 - 2·2)·1 = 72 см2, Σtw = 2 см.
''' </summary>
Public Class Raschet002_006Test

    ''' <summary>Щелчок по картинке сечения формы: frmSechenie, сварной короб, "Применить".</summary>
    Private Sub SvarnoyKorob(ByVal Kartinka As PictureBox)
        ' Every modal window SDialogami sees gets Cancel as its result, but the handler acts only
        ' on frmSechenie. Any message box that appears is simply closed.
        SDialogami(Sub() Sobytie(Kartinka, "Click"), DialogResult.Cancel,
                   Sub(Okno)
                       Dim S As frmSechenie = TryCast(Okno, frmSechenie)
                       If S Is Nothing Then Return
                       ' Button5 switches frmSechenie to the box section. The assertion fails
                       ' early if that type is unavailable for the calling calculation.
                       Assert.True(S.Button5.Enabled)
                       Sobytie(S.Button5, "Click")
                       ' In order these are h = 40, b = 30, tf = 2 and tw = 1 cm, the box from the
                       ' class summary, which gives Wx = 2556.8, Wy = 1609.6 and ΣAw = 72.
                       S.NumericUpDown12.Value = 40
                       S.NumericUpDown11.Value = 30
                       S.NumericUpDown8.Value = 2
                       S.NumericUpDown7.Value = 1
                       ' Button_param1 fills in the section properties. The assertion after it
                       ' confirms that Button55 is usable once those properties exist.
                       Sobytie(S.Button_param1, "Click")
                       Assert.True(S.Button55.Enabled)
                       Sobytie(S.Button55, "Click")
                   End Sub)
    End Sub

    ''' <summary>
    ''' Calculation 002 is not opened from the tree. It is reached from Form6 by the switch button,
    ''' then given the welded I-beam from the class summary.
    ''' </summary>
    <Fact>
    Sub Raschet002_IzForm6_SvarnoyDvutavr()
        OtkrytIzDereva("Узел7")
        Dim F6 As Form6 = Formy.Form6
        ' The picture click comes before Button1. After it, Button1 asks to switch calculations
        ' and, on Yes, leads to Form3.
        Sobytie(F6.PictureBox23, "Click")
        ' Answering Yes accepts the switch. The returned list must hold exactly the one
        ' confirmation text, and ToArray lets it be compared with an array literal.
        Assert.Equal({"Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее."},
                     SDialogami(Sub() Sobytie(F6.Button1, "Click"), DialogResult.Yes).ToArray())
        Dim F As Form3 = Formy.Form3
        Assert.True(F.Visible)
        ' Form6 is hidden, not closed, matching the message that the current calculation can be
        ' returned to later.
        Assert.False(F6.Visible)
        Assert.Equal(2, CInt(NomerRascheta))

        SvarnoyDvutavr(F.PictureBox2, 100, 30, 30, 2, 2, 1)
        Assert.Equal("Расчетное сечение: сварной двутавр", F.Label10.Text)
        Assert.Equal(7237.8D, F.NDN_Wx.Value)
        Assert.Equal(4D, F.NDN_tf.Value)
        ' The three check boxes are cleared so the result depends only on the numeric inputs set
        ' below, which are the ones used in the hand calculation.
        F.CheckBox1.Checked = False
        F.CheckBox2.Checked = False
        F.CheckBox3.Checked = False
        F.NDN_Mx.Value = 10
        F.NDN_My.Value = 1
        F.NDN_Qx.Value = 8
        F.NDN_Qy.Value = 0
        F.NDN_Bw.Value = 0
        F.NDN_Ry.Value = 235
        F.NDN_Gc.Value = 0.9D
        ' An empty list means Button5 raised no message box, so the inputs were accepted.
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' Ry = 235/98,1 = 2,39551 т/см2; σx = 10·100/7237,8 = 0,13816; σy = 1·100/600,53 = 0,16652;
        ' Δσ = (0,13816 + 0,16652)·100/2,39551/0,9 = 14,13 %.
        ' Rs = 0,58·2,39551 = 1,38940; τ = 8·4092/361888/1 = 0,090459; Δτ = 0,090459·100/1,38940/0,9 = 7,23 %.
        Assert.Equal(CStr(14.1) & " %", F.Label57.Text)
        ' Expected strings go through CStr, so the decimal separator follows the current culture
        ' as in the labels. The shear usage of 7.23 % is shown rounded to one decimal as 7.2 %.
        Assert.Equal(CStr(7.2) & " %", F.Label58.Text)
        Assert.Equal("Сечение удовлетворяет условию прочности", F.Label56.Text)

        Dim Tekst As String = Nothing
        Assert.Equal({"002. Проверка прочности балки 1-го класса"}, Otchet(F.Button2, Tekst))
        ' Input values are matched in the report with a literal dot and surrounding spaces, while
        ' the percentage below is built with CStr like the labels.
        Assert.Contains(" = 7237.8 ", Tekst)
        Assert.Contains(" = 361888 ", Tekst)
        Assert.Contains(" = 235 ", Tekst)
        Assert.Contains(CStr(14.1) & " %", Tekst)
    End Sub

    <Fact>
    Sub Raschet003_IzForm11_SvarnoyDvutavr()
        OtkrytIzDereva("Узел11")
        Dim F11 As Form11 = Formy.Form11
        ' Form11's Button1 switches straight to frm003 after the same confirmation, with no
        ' picture clicked first.
        Assert.Equal({"Перейти к указанному расчету? Текущий расчет будет свернут, к нему можно будет вернуться позднее."},
                     SDialogami(Sub() Sobytie(F11.Button1, "Click"), DialogResult.Yes).ToArray())
        Dim F As frm003 = Formy.frm003
        Assert.True(F.Visible)
        Assert.Equal(3, CInt(NomerRascheta))

        SvarnoyDvutavr(F.PictureBox2, 100, 30, 30, 2, 2, 1)
        Assert.Equal("Расчетное сечение: сварной двутавр симметричный", F.Label10.Text)
        Assert.Equal(60D, F.NDN_Af.Value)
        Assert.Equal(96D, F.NDN_Aw.Value)
        F.CheckBox1.Checked = False
        F.CheckBox2.Checked = False
        F.CheckBox3.Checked = False
        F.NDN_Mx.Value = 10
        F.NDN_My.Value = 1
        F.NDN_Qx.Value = 8
        F.NDN_Qy.Value = 8
        F.NDN_Bw.Value = 0
        F.NDN_Ry.Value = 240
        F.NumericUpDown1.Value = 1.05D
        F.NDN_Gf.Value = 1.1D
        F.NDN_Gc.Value = 0.9D
        F.NDN_δ1.Value = 1
        F.NDN_δ2.Value = 1
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' Ry = 240/1,05/98,1 = 2,32998 т/см2; Af/Aw = 60/96 = 0,625 -> cx = 1,12 + 0,25·(1,07 - 1,12) = 1,1075;
        ' cy = 1,47 -> не более 1,15·γf = 1,265. τx = 8/96 = 0,0833 < 0,5·Rs = 0,6757 -> β = 1.
        ' σx = 10·100/(1,1075·1·7237,8) = 0,12475; σy = 1·100/(1,265·600,53) = 0,13164; σω = 0;
        ' Δσ = (0,12475 + 0,13164)·100/2,32998/0,9 = 12,23 %.
        Assert.Equal(CStr(12.2) & " %", F.Label57.Text)
        Assert.Equal("Сечение удовлетворяет условию прочности", F.Label56.Text)

        Dim Tekst As String = Nothing
        Assert.Equal({"003. Проверка прочности балки 2-го и 3-го классов"}, Otchet(F.Button2, Tekst))
        Assert.Contains(" = 7237.8 ", Tekst)
        Assert.Contains(" = 96 ", Tekst)
        Assert.Contains(" = 240 ", Tekst)
        Assert.Contains(CStr(12.2) & " %", Tekst)
    End Sub

    <Fact>
    Sub Raschet004_SvarnoyKorob()
        ' Calculation 004 opens directly from node Узел8, and its section is the welded box rather
        ' than the I-beam used in the other tests.
        OtkrytIzDereva("Узел8")
        Dim F As Form4 = Formy.Form4
        Assert.True(F.Visible)
        SvarnoyKorob(F.PictureBox2)
        Assert.Equal("Расчетное сечение: короб сварной", F.Label10.Text)
        Assert.Equal(2556.8D, F.NDN_Wx.Value)
        Assert.Equal(1609.6D, F.NDN_Wy.Value)
        Assert.Equal(72D, F.NDN_Aw.Value)
        F.CheckBox1.Checked = False
        F.CheckBox2.Checked = False
        F.CheckBox3.Checked = False
        F.NDN_Mx.Value = 10
        F.NDN_My.Value = 1
        F.NDN_Qx.Value = 8
        F.NDN_Qy.Value = 8
        ' Separate web (Ryw) and flange (Ryf) strengths make this the bi-steel case. The flange
        ' value 290 is checked again in the report.
        F.NDN_Ryw.Value = 240
        F.NDN_Ryf.Value = 290
        F.NDN_Gm.Value = 1.05D
        F.NDN_Gf.Value = 1.1D
        F.NDN_Gc.Value = 0.9D
        F.NDN_δ1.Value = 1
        F.NDN_δ2.Value = 1
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' Ryw = 240/1,05/98,1 = 2,32998; Ryf = 290/1,05/98,1 = 2,81540 т/см2; r = 290/240 = 1,20833.
        ' a = Af/ΣAw = 60/72 = 0,83333; cx = (0,83333·1,20833 + 0,25 - 0,0833/1,20833²)/(0,83333 + 0,167) = 1,19949
        ' (< 1,15·1,1 = 1,265); короб: cy = 1,05/r = 0,86897. τx = 8/72 = 0,111 < 0,5·Rsw -> β = 1.
        ' σx = 10·100/(1,19949·2556,8·2,32998) = 0,13994; σy = 1·100/(0,86897·1609,6·2,81540) = 0,02539;
        ' Δσ = (0,13994 + 0,02539)·100/0,9 = 18,37 %.
        Assert.Equal(CStr(18.4) & " %", F.Label57.Text)
        Assert.Equal("Сечение удовлетворяет условию прочности", F.Label56.Text)

        Dim Tekst As String = Nothing
        Assert.Equal({"004. Проверка прочности бистальной балки 2-го класса"}, Otchet(F.Button2, Tekst))
        Assert.Contains(" = 2556.8 ", Tekst)
        Assert.Contains(" = 72 ", Tekst)
        Assert.Contains(" = 290 ", Tekst)
        Assert.Contains(CStr(18.4) & " %", Tekst)
    End Sub

    <Fact>
    Sub Raschet005_SvarnoyDvutavr()
        ' Calculation 005 opens from Узел6. The welded I-beam gives hw = 100 - 2·2 = 96 cm, which
        ' is checked next.
        OtkrytIzDereva("Узел6")
        Dim F As Form5 = Formy.Form5
        Assert.True(F.Visible)
        SvarnoyDvutavr(F.PictureBox2, 100, 30, 30, 2, 2, 1)
        Assert.Equal("Расчетное сечение: сварной двутавр", F.Label10.Text)
        Assert.Equal(96D, F.NDN_hw.Value)
        F.CheckBox2.Checked = False
        F.CHK_Frikcion.Checked = False
        F.CHK_Privarka.Checked = False
        F.CHK_Razrezn.Checked = False
        F.CMB_Rejim.SelectedItem = "7К"
        F.NDN_Ixp.Value = 2000
        F.NDN_Itp.Value = 300
        F.NDN_br.Value = 12
        F.NDN_hr.Value = 13
        F.NDN_ycr.Value = 6.5D
        F.NDN_Ap.Value = 80
        F.NDN_Mx.Value = 20
        F.NDN_Fn.Value = 20
        F.NDN_Qx.Value = 10
        F.NDN_Ry.Value = 255
        F.NDN_γd.Value = 1.1D
        F.NDN_γf.Value = 1.1D
        F.NDN_δ2.Value = 1
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' Ry = 255/98,1 = 2,59939 т/см2; 7К -> γf1 = 1,6; без фрикционных соединений ψ = 3,25; рельс не приварен:
        ' I1f = 2000 + 30·2³/12 = 2020 см4; lef = 3,25·(2020/1)^(1/3) = 41,083 см.
        ' σloc,y = 1,1·1,1·1,6·20/1/41,083 = 0,94247; σloc,x = 0,25·0,94247 = 0,23562;
        ' σx = 20·100/7237,8·1·1,1 = 0,30396; σx0 = 0,30396 + 0,23562 = 0,53958;
        ' τxy = 1,1·10/1/96 = 0,11458; τloc = 0,3·0,94247 = 0,28274;
        ' σ0 = √(0,53958² - 0,53958·0,94247 + 0,94247² + 3·(0,11458 + 0,28274)²) = 1,06979;
        ' разрезная: β = 0,87; Δσ0 = 1,06979/2,59939·0,87·100 = 35,81 %; Δσx = 0,53958/2,59939·100 = 20,76 %.
        Assert.Equal(CStr(35.8) & " %", F.Label57.Text)
        Assert.Equal(CStr(20.8) & " %", F.Label58.Text)
        Assert.Equal("Сечение удовлетворяет условию прочности", F.Label56.Text)

        Dim Tekst As String = Nothing
        Assert.Equal({"005. Проверка прочности стенки подкрановой балки (7К и 8К)"}, Otchet(F.Button2, Tekst))
        Assert.Contains(" = 7237.8 ", Tekst)
        Assert.Contains(" = 2000 ", Tekst)
        Assert.Contains(" = 255 ", Tekst)
        Assert.Contains(CStr(35.8) & " %", Tekst)
    End Sub

    <Fact>
    Sub Raschet006_SvarnoyDvutavr()
        OtkrytIzDereva("Узел7")
        Dim F As Form6 = Formy.Form6
        Assert.True(F.Visible)
        SvarnoyDvutavr(F.PictureBox2, 100, 30, 30, 2, 2, 1)
        Assert.Equal("Расчетное сечение: сварной двутавр", F.Label10.Text)
        ' It = (30·2³ + 30·2³ + 96·1³)/3 = (240 + 240 + 96)/3 = 192 cm⁴, from the two flanges and
        ' the 96 cm web.
        Assert.Equal(192D, F.N_It.Value)
        ' CheckBox1 is only asserted, not set, so the test expects it to be unchecked once the
        ' section is applied.
        Assert.False(F.CheckBox1.Checked)
        F.CheckBox2.Checked = False
        F.CMB_Mesto_Nagruzki.SelectedItem = "К сжатому поясу"
        F.CMB_Tip_Balki.SelectedItem = "НЕ консольная"
        F.CMB_Tip_Zakrep.SelectedItem = "Без закреплений"
        F.CMB_Vid_Nagr.SelectedItem = "Сосредоточенная"
        F.N_Mx.Value = 10
        F.N_My.Value = 0
        F.N_Bw.Value = 0
        F.N_Ry.Value = 240
        F.N_E.Value = 206000
        F.N_Yc.Value = 0.9D
        F.N_δ1.Value = 1
        F.N_δ2.Value = 1
        F.N_Lef.Value = 10
        Assert.Empty(SDialogami(Sub() Sobytie(F.Button5, "Click")))

        ' Ry = 240/98,1 = 2,44648; E = 206000/98,1; h' = 100 - 2 = 98; bf/tf = 15.
        ' σ = 10·100/7237,8/0,9 = 0,15352; λub = (0,35 + 0,0032·15 + 30/98·(0,76 - 0,02·15))·√(2,44648/0,15352) = 2,15098;
        ' λb = 1000/30·√(240/206000) = 1,13776; Δλ = 1,13776/2,15098·100 = 52,89 %.
        ' α = 8·(1000·2/98/30)²·(1 + 0,5·98·1³/30/2³) = 4,4580; ψ (двухопорная, без закреплений,
        ' сосредоточенная, к сжатому поясу) = 1,75 + 0,09·4,4580 = 2,15122;
        ' φ1 = 2,15122·(9008/361888)·(98/1000)²·206000/240 = 0,44142 ≤ 0,85 -> φb = 0,44142;
        ' σ0 = 10·100/0,44142/7237,8 = 0,31300; Δσ0 = 0,31300/2,44648/0,9·100 = 14,22 %.
        Assert.Equal(CStr(14.2) & " %", F.Label57.Text)
        Assert.Equal(CStr(52.9) & " %", F.Label58.Text)
        Assert.Equal("Сечение удовлетворяет условию устойчивости", F.Label56.Text)

        Dim Tekst As String = Nothing
        Assert.Equal({"006. Проверка общей устойчивости балки 1-го класса (симметричное сечение)"}, Otchet(F.Button2, Tekst))
        Assert.Contains(" = 7237.8 ", Tekst)
        Assert.Contains(" = 192 ", Tekst)
        Assert.Contains(" = 206000 ", Tekst)
        Assert.Contains(CStr(14.2) & " %", Tekst)
        ' N = (30·2 + 0,25·96·1)·2,44648 = 205,5046 т; 3·Qfic·φ = 3·7,15e-6·(2330 - 858,333)·205,5046 = 6,4872 т;
        ' qfic = 6,4872/Lef = 0,6487 т/м.
        Assert.Contains(" = " & CStr(0.6487) & " ", Tekst)

        ' Lef = 12: λ = 1200/8,66025·0,034133 = 4,72958 > 4,4; φ = 0,3497 больше 7,6/λ² = 0,3398, принят 0,3398;
        ' qfic = 6,4872/12 = 0,5406 т/м.
        F.N_Lef.Value = 12
        ' Button5 is not clicked again here. The report itself is expected to use the new Lef =
        ' 12, and Tekst is overwritten with the new report text.
        Assert.Equal({"006. Проверка общей устойчивости балки 1-го класса (симметричное сечение)"}, Otchet(F.Button2, Tekst))
        ' The report shows the computed φ next to the 7.6/λ² limit that it exceeds.
        Assert.Contains(CStr(0.3497) & " > " & CStr(0.3398), Tekst)
        Assert.Contains(" = " & CStr(0.5406) & " ", Tekst)
    End Sub

    <Fact>
    Sub Form6_BezZakrepleniyaISvidaNagruzki_OtkazBezRascheta()
        ' Form6 is the same default instance that earlier tests filled in, so this test sets only
        ' what it needs to make the input invalid.
        OtkrytIzDereva("Узел7")
        Dim F As Form6 = Formy.Form6
        F.CMB_Mesto_Nagruzki.SelectedItem = "К сжатому поясу"
        ' Новый тип балки очищает список закреплений и запирает вид нагрузки.
        F.CMB_Tip_Balki.SelectedItem = "Консольная"
        ' After the beam type changes, the support list has no text and the load kind is locked.
        ' That is the state Button5 is expected to reject.
        Assert.Equal("", F.CMB_Tip_Zakrep.Text)
        Assert.False(F.CMB_Vid_Nagr.Enabled)
        ' The result labels are blanked first, so the two checks below prove Button5 wrote nothing
        ' rather than seeing values left over from earlier tests.
        F.Label56.Text = ""
        F.Label57.Text = ""
        Dim Otkaz As String = "Какие-либо данные не введены, либо введены некорректно!"
        ' Button5 must raise exactly one message, the rejection text, and no other window.
        Assert.Equal({Otkaz}, SDialogami(Sub() Sobytie(F.Button5, "Click")).ToArray())
        Assert.Equal("", F.Label56.Text)
        Assert.Equal("", F.Label57.Text)
        ' Пояснительная записка тоже не открывается.
        Assert.Equal({Otkaz}, SDialogami(Sub() Sobytie(F.Button2, "Click")).ToArray())
    End Sub

End Class
