Public Class Form2

#Region "Перемещение формы в начальное положение"
    Private Sub Form2_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Left = 0
        Me.Top = 0
    End Sub

    Private Sub Form2_LocationChanged(sender As Object, e As System.EventArgs) Handles MyBase.LocationChanged
        If Me.Left < 20 Then Me.Left = 0
        If Me.Top < 20 Then Me.Top = 0
    End Sub
#End Region

    ''' <summary>
    ''' Каталоги - те же узлы (имена и надписи), что в деревьях прокатных двутавров и швеллеров
    ''' frmSechenie, поэтому размеры профиля берутся из сортамента так же, как там.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each Uzel As TreeNode In frmSechenie.TreeView1.Nodes
            TreeView1.Nodes.Add(Uzel.Clone())
        Next
        For Each Uzel As TreeNode In frmSechenie.TreeView2.Nodes
            TreeView3.Nodes.Add(Uzel.Clone())
        Next
    End Sub

    Private Sub TreeView_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick, TreeView3.NodeMouseClick
        ' Правый щелчок по профилю тоже выбирает его, чтобы контекстное меню добавило именно его.
        sender.SelectedNode = e.Node
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Dim Derevo As TreeView = IIf(TabControl1.SelectedTab Is TabPage2, TreeView1, TreeView3)
        Dim Uzel As TreeNode = Derevo.SelectedNode
        If Uzel Is Nothing OrElse Uzel.Parent Is Nothing OrElse Uzel.Nodes.Count > 0 Then Exit Sub
        Dim L As Double = Val(Replace(ToolStripTextBox1.Text, ",", "."))
        Dim N As Double = Val(ToolStripTextBox2.Text)
        If L <= 0 Or N <= 0 Then
            MsgBox("Какие-либо данные не введены, либо введены некорректно!", MsgBoxStyle.Critical, "Ошибка!")
            Exit Sub
        End If
        ' Выбор того же узла в frmSechenie заполняет строки 24-32 таблицы: h, b1, b2, tf1, tf2, tw.
        Dim Istochnik As TreeView = IIf(Derevo Is TreeView1, frmSechenie.TreeView1, frmSechenie.TreeView2)
        ' Дерево frmSechenie выбирает узел (и заполняет таблицу) только когда создано его окно.
        Dim Okno As IntPtr = Istochnik.Handle
        Istochnik.SelectedNode = Nothing
        Istochnik.SelectedNode = Istochnik.Nodes.Find(Uzel.Name, True)(0)
        With frmSechenie.ListView1
            Dim H As Double = .Items(24).SubItems(2).Text
            Dim B As Double = .Items(25).SubItems(2).Text
            Dim Tf As Double = .Items(27).SubItems(2).Text
            Dim Tw As Double = .Items(29).SubItems(2).Text
            ' Периметр двутавра и швеллера (см) одинаков: наружные грани полок 2b, внутренние
            ' 2(b - tw), торцы полок 4tf, стенка 2(h - 2tf); на 1 м длины - в м².
            Dim S1 As Double = (2 * B + 2 * (B - Tw) + 4 * Tf + 2 * (H - 2 * Tf)) / 100
            DataGridView1.Rows.Add(ImageList2.Images(Math.Max(Uzel.ImageIndex, 0)), Uzel.Text & " (" & Uzel.Parent.Text & ")", L, Nothing, N, Math.Round(S1, 4), Math.Round(S1 * L * N, 3))
        End With
        Itog()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = Column3.Index Then
            DataGridView1.Rows.RemoveAt(e.RowIndex)
            Itog()
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        DataGridView1.Rows.Clear()
        Itog()
    End Sub

    Private Sub Itog()
        Dim S As Double = 0
        For Each Stroka As DataGridViewRow In DataGridView1.Rows
            S += Stroka.Cells(Column7.Index).Value
        Next
        Label2.Text = Math.Round(S, 3)
    End Sub
End Class
