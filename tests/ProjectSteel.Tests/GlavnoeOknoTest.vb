Public Class GlavnoeOknoTest

    <Fact>
    Sub Start_PokazyvaetDerevo_IDvoynoyShelchokOtkryvaetForm6()
        Dim Glavnoe As MDIParent1 = Formy.MDIParent1
        Glavnoe.Show()
        Application.DoEvents()
        Assert.Equal("ProjectSteel 1.0.0", Glavnoe.Text)
        Assert.True(Glavnoe.TreeView1.Nodes.Count > 0)
        Assert.True(Glavnoe.MenuStrip.Items.Count > 0)
        Glavnoe.TreeView1.SelectedNode = Glavnoe.TreeView1.Nodes.Find("Узел7", True)(0)
        Sobytie(Glavnoe.TreeView1, "DoubleClick")
        Assert.True(Formy.Form6.Visible)
        Assert.Same(Glavnoe, Formy.Form6.MdiParent)
    End Sub

End Class
