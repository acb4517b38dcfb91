Public Class OkraskaTest

    ' Uzel - имя узла профиля в дереве (те же имена, что в деревьях frmSechenie).
    Private Sub Dobavit(ByVal F As Form2, ByVal Vkladka As TabPage, ByVal Derevo As TreeView, ByVal Uzel As String, ByVal L As String, ByVal N As String)
        F.TabControl1.SelectedTab = Vkladka
        Derevo.SelectedNode = Derevo.Nodes.Find(Uzel, True)(0)
        F.ToolStripTextBox1.Text = L
        F.ToolStripTextBox2.Text = N
        F.ToolStripMenuItem1.PerformClick()
    End Sub

    ''' <summary>
    ''' Периметр двутавра и швеллера 2h + 4b - 2tw (см), на 1 м - в м²:
    ''' 10Б1 (h 10, b 5.5, tw 0.41): 41.18 см -> 0.4118 м²/м, 6 м x 2 шт = 4.9416 м²;
    ''' 10П (h 10, b 4.6, tw 0.45): 37.5 см -> 0.375 м²/м, 2.5 м x 4 шт = 3.75 м².
    ''' </summary>
    <Fact>
    Sub DvaProfilya_DayutObshuyuPloshad_UdalenieEeUmenshaet()
        OtkrytIzDereva("Узел16")
        Dim F As Form2 = Formy.Form2
        Sobytie(F.Button5, "Click")
        Dobavit(F, F.TabPage2, F.TreeView1, "Узел1", "6", "2")     ' 10Б1
        Dobavit(F, F.TabPage3, F.TreeView3, "Узел4", "2,5", "4")   ' 10П
        Assert.Equal(2, F.DataGridView1.Rows.Count)
        Assert.Equal(0.4118, CDbl(F.DataGridView1.Rows(0).Cells(F.Column6.Index).Value), 4)
        Assert.Equal(Math.Round(4.9416 + 3.75, 3).ToString(), F.Label2.Text)
        Sobytie(F.DataGridView1, "CellContentClick", New DataGridViewCellEventArgs(F.Column3.Index, 0))
        Assert.Equal("3.75", F.Label2.Text.Replace(",", "."))
    End Sub

    ''' <summary>
    ''' 24ДБ1 лежит в подгруппе ДБ (ГОСТ 26020-83), уровнем глубже: h 23.9, b 11.5, tw 0.55 -
    ''' 2·23.9 + 4·11.5 - 2·0.55 = 92.7 см -> 0.927 м²/м, 6 м x 1 шт = 5.562 м². Сама подгруппа
    ''' профилем не является и в список не добавляется.
    ''' </summary>
    <Fact>
    Sub ProfilIzPodgruppy_SvoyaPloshad_PodgruppaNeDobavlyaetsya()
        OtkrytIzDereva("Узел16")
        Dim F As Form2 = Formy.Form2
        Sobytie(F.Button5, "Click")
        Dobavit(F, F.TabPage2, F.TreeView1, "Узел104", "6", "1")   ' 24ДБ1
        Assert.Equal(0.927, CDbl(F.DataGridView1.Rows(0).Cells(F.Column6.Index).Value), 4)
        Dobavit(F, F.TabPage2, F.TreeView1, "Узел103", "6", "1")   ' ДБ
        Assert.Equal(1, F.DataGridView1.Rows.Count)
        Assert.Equal("5.562", F.Label2.Text.Replace(",", "."))
    End Sub

End Class
