''' <summary>
''' Drives the shared default MDIParent1 through Formy and checks its caption, tree, panel toggle,
''' menu items and About box as a user would. Every test reaches the window through the same default
''' instance, so state such as the tree panel width or open MDI children carries over from test to
''' test, and some steps first bring it to a known state. SDialogami catches the modal windows that
''' menu clicks raise, closes them, and returns their texts for the assertions.
''' </summary>
Public Class GlavnoeOknoTest

    <Fact>
    Sub Start_PokazyvaetDerevo_IDvoynoyShelchokOtkryvaetForm6()
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        Application.DoEvents()
        Assert.Equal("ProjectSteel 1.0.0", Glavnoe.Text)
        Assert.True(Glavnoe.TreeView1.Nodes.Count > 0)
        Assert.True(Glavnoe.MenuStrip.Items.Count > 0)
        OtkrytIzDereva("Узел7")
        Assert.True(Formy.Form6.Visible)
        Assert.Same(Glavnoe, Formy.Form6.MdiParent)
    End Sub

    <Fact>
    Sub Button1_SvorachivaetIRazvorachivaetPanelDereva()
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        ' The panel width carries over from earlier tests. If the panel is already collapsed to
        ' 20, one extra click expands it, so the next click must collapse it.
        If Glavnoe.Panel1.Width = 20 Then Sobytie(Glavnoe.Button1, "Click")
        Sobytie(Glavnoe.Button1, "Click")
        Assert.Equal(20, Glavnoe.Panel1.Width)
        Assert.False(Glavnoe.TreeView1.Visible)
        Sobytie(Glavnoe.Button1, "Click")
        Assert.Equal(550, Glavnoe.Panel1.Width)
        Assert.True(Glavnoe.TreeView1.Visible)
    End Sub

    <Fact>
    Sub NeGotovyyUzel_V_Razrabotke_IZakrytVseRaschety()
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        ' SDialogami closes the message box this node raises with OK and returns its text, which
        ' must be the only entry.
        Assert.Equal({"В разработке ..."}, SDialogami(Sub() OtkrytIzDereva("Узел12")))
        OtkrytIzDereva("Узел17")
        Assert.NotEmpty(Glavnoe.MdiChildren)
        Glavnoe.ЗакрытьВсеРасчетыToolStripMenuItem.PerformClick()
        Assert.Empty(Glavnoe.MdiChildren)
    End Sub

    <Fact>
    Sub Informaciya_PokazyvaetSoobshchenie_GlavnoeOknoOstaetsya()
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        Dim Zagolovki As New List(Of String)
        Dim Teksty As List(Of String) = SDialogami(Sub() Sobytie(Glavnoe.РрооToolStripMenuItem, "Click"), Zagolovki:=Zagolovki)
        Assert.Equal({"Информация"}, Zagolovki)
        Assert.StartsWith("Уважаемые пользователи!", Teksty.Single())
        Assert.True(Glavnoe.Visible)
    End Sub

    <Fact>
    Sub OProgramme_PokazyvaetSvedeniyaSborki_OKZakryvaet()
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        Dim Sborka As Reflection.AssemblyName = GetType(MDIParent1).Assembly.GetName()
        Dim Zagolovok As String = Nothing, Produkt As String = Nothing, Versiya As String = Nothing
        Dim ZakrytoOK As Boolean
        ' DialogResult.None is the answer SDialogami would set afterwards. The handler closes the
        ' About box itself through OKButton, and ZakrytoOK records whether that click alone hid
        ' it.
        SDialogami(Sub() Sobytie(Glavnoe.AboutToolStripMenuItem, "Click"), DialogResult.None,
                   Sub(F)
                       Dim O As AboutBox1 = DirectCast(F, AboutBox1)
                       Zagolovok = O.Text : Produkt = O.LabelProductName.Text : Versiya = O.LabelVersion.Text
                       Sobytie(O.OKButton, "Click")
                       ZakrytoOK = Not O.Visible
                   End Sub)
        Assert.Equal("О программе ProjectSteel", Zagolovok)
        Assert.Equal("ProjectSteel", Produkt)
        ' The expected version comes from the assembly metadata, so the check follows whatever
        ' version the build carries.
        Assert.Equal("Версия " & Sborka.Version.ToString(), Versiya)
        Assert.True(ZakrytoOK)
    End Sub

End Class
