' Fills a property table for the channel section picked in TreeView2. The node name decides the
' first step. For the five group nodes, column 2 of all 34 ListView1 rows is blanked. For any
' other listed node, one of five Prisvoenie_Tabli4nyx_Dannyx_SCHV_* procedures runs with a
' zero-based index within its group. The root text of a level-1 node then sets the caption in row
' 33, SCHVELL_Vybor_Rascheta runs for each non-group node, and Button55 is enabled only if row 29
' holds a value by the end.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class frmSechenie
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads and writes column 2 of ListView1 rows 0 to 33, so the list must have at least 34 items
    ''' or the indexing throws.
    ''' </summary>
    Private Sub TreeView2_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView2.AfterSelect
        ' A Byte is enough because the loops only count to 33.
        Dim i As Byte
        Select Case TreeView2.SelectedNode.Name
            Case "Узел0", "Узел22", "Узел47", "Узел68", "Узел78"
                'Если выбрана сварная или прокатная балка очищаем таблицу
                For i = 0 To 33
                    ' Setting Nothing shows an empty cell, so no values from an earlier section
                    ' stay visible while a group node is selected.
                    ListView1.Items(i).SubItems(2).Text = Nothing
                Next
            Case Else
                'Присваиваем значения таблице
                Select Case TreeView2.SelectedNode.Name
                    ' For this group the index is the node number minus 1, so Узел10 gives 9.
                    ' Names absent from every Case, such as Узел19, run no fill step and leave the
                    ' previous values in place.
                    Case "Узел1" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(0)
                    Case "Узел2" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(1)
                    Case "Узел3" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(2)
                    Case "Узел4" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(3)
                    Case "Узел5" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(4)
                    Case "Узел6" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(5)
                    Case "Узел7" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(6)
                    Case "Узел8" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(7)
                    Case "Узел9" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(8)
                    Case "Узел10" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(9)
                    Case "Узел11" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(10)
                    Case "Узел12" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(11)
                    Case "Узел13" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(12)
                    Case "Узел14" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(13)
                    Case "Узел15" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(14)
                    Case "Узел16" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(15)
                    Case "Узел17" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(16)
                    Case "Узел18" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(17)
                    ' For this group the index is the node number minus 23, so Узел23 to Узел40
                    ' give 0 to 17.
                    Case "Узел23" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(0)
                    Case "Узел24" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(1)
                    Case "Узел25" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(2)
                    Case "Узел26" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(3)
                    Case "Узел27" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(4)
                    Case "Узел28" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(5)
                    Case "Узел29" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(6)
                    Case "Узел30" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(7)
                    Case "Узел31" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(8)
                    Case "Узел32" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(9)
                    Case "Узел33" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(10)
                    Case "Узел34" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(11)
                    Case "Узел35" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(12)
                    Case "Узел36" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(13)
                    Case "Узел37" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(14)
                    Case "Узел38" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(15)
                    Case "Узел39" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(16)
                    Case "Узел40" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(17)
                    ' For this group the index is the node number minus 48, giving 0 to 15.
                    Case "Узел48" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(0)
                    Case "Узел49" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(1)
                    Case "Узел50" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(2)
                    Case "Узел51" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(3)
                    Case "Узел52" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(4)
                    Case "Узел53" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(5)
                    Case "Узел54" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(6)
                    Case "Узел55" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(7)
                    Case "Узел56" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(8)
                    Case "Узел57" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(9)
                    Case "Узел58" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(10)
                    Case "Узел59" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(11)
                    Case "Узел60" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(12)
                    Case "Узел61" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(13)
                    Case "Узел62" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(14)
                    Case "Узел63" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(15)
                    ' For this group the index is the node number minus 69, giving 0 to 8.
                    Case "Узел69" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(0)
                    Case "Узел70" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(1)
                    Case "Узел71" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(2)
                    Case "Узел72" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(3)
                    Case "Узел73" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(4)
                    Case "Узел74" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(5)
                    Case "Узел75" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(6)
                    Case "Узел76" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(7)
                    Case "Узел77" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(8)
                    ' For this group the index is the node number minus 79, giving 0 to 16.
                    Case "Узел79" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(0)
                    Case "Узел80" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(1)
                    Case "Узел81" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(2)
                    Case "Узел82" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(3)
                    Case "Узел83" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(4)
                    Case "Узел84" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(5)
                    Case "Узел85" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(6)
                    Case "Узел86" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(7)
                    Case "Узел87" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(8)
                    Case "Узел88" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(9)
                    Case "Узел89" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(10)
                    Case "Узел90" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(11)
                    Case "Узел91" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(12)
                    Case "Узел92" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(13)
                    Case "Узел93" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(14)
                    Case "Узел94" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(15)
                    Case "Узел95" : Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(16)
                End Select
        End Select
        '!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!! Название сечения под таблицей

        If Strings.Left(TreeView2.SelectedNode.FullPath, 11) = "Швеллер с у" And TreeView2.SelectedNode.Level = 1 Then
            ' Only level-1 nodes, the direct children of a root, get a caption. It is chosen from
            ' the first 11 characters of FullPath, which begin with the root node's text.
            ' Strings.Left returns the whole path when it is shorter than 11. Two prefixes lead to
            ' the sloped-flange caption and three to the parallel-flange caption.
            ListView1.Items(33).SubItems(2).Text = "Швеллер с уклоном внутренних граней полок"
        ElseIf Strings.Left(TreeView2.SelectedNode.FullPath, 11) = "Швеллер спе" And TreeView2.SelectedNode.Level = 1 Then
            ListView1.Items(33).SubItems(2).Text = "Швеллер с уклоном внутренних граней полок"
        ElseIf Strings.Left(TreeView2.SelectedNode.FullPath, 11) = "Швеллер с п" And TreeView2.SelectedNode.Level = 1 Then
            ListView1.Items(33).SubItems(2).Text = "Швеллер с параллельными гранями полок"
        ElseIf Strings.Left(TreeView2.SelectedNode.FullPath, 11) = "Швеллер эко" And TreeView2.SelectedNode.Level = 1 Then
            ListView1.Items(33).SubItems(2).Text = "Швеллер с параллельными гранями полок"
        ElseIf Strings.Left(TreeView2.SelectedNode.FullPath, 11) = "Швеллер лег" And TreeView2.SelectedNode.Level = 1 Then
            ListView1.Items(33).SubItems(2).Text = "Швеллер с параллельными гранями полок"
        Else
            ' Roots, deeper nodes and level-1 nodes under any other root all get an empty caption
            ' row.
            ListView1.Items(33).SubItems(2).Text = Nothing
        End If

        ' This second match on the same names runs after the caption step. For group nodes it
        ' blanks all 34 rows again, including any caption just written to row 33.
        Select Case TreeView2.SelectedNode.Name
            'Если выбрана сварная или прокатная балка
            Case "Узел0", "Узел22", "Узел47", "Узел68", "Узел78"
                For i = 0 To 33
                    ListView1.Items(i).SubItems(2).Text = Nothing
                Next
            Case Else
                ' The calculation choice runs only after the table and the caption have both been
                ' filled. This also happens for names that matched no fill procedure.
                Call SCHVELL_Vybor_Rascheta()
        End Select

        '!!!!!!!!!!!!!!!!!!!!! Доступна ли кнопка - так как в уголок добавился тип сечения
        If ListView1.Items(29).SubItems(2).Text = Nothing Then
            ' In VB a string compared with Nothing is also equal to an empty string, so a blank
            ' cell in row 29 disables the button as well.
            Button55.Enabled = False
            Button55.BackColor = Color.LightGoldenrodYellow
        Else
            ' The green back colour marks the enabled state, and the yellow one above marks the
            ' disabled state.
            Button55.Enabled = True
            Button55.BackColor = Color.LightGreen
        End If
    End Sub

End Class
