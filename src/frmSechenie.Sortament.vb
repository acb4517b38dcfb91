Partial Public Class frmSechenie
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ImageList2 holds the hover images for Button_dv1 and Button55. The four handlers at the end
    ''' of this class read indices 11 to 14 from it directly.
    ''' </summary>
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' NumericUpDown6 is read as the web thickness tw in Button_dv1_Click. Entering it clears the
    ''' results, as for every dimension box.
    ''' </summary>
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' NumericUpDown1 is read as the overall height H in Button_dv1_Click. H sets the web height
    ''' Htw and the upper bound of the centroid check.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Label16 reports the test H ≤ B1 + B2 in Button_dv1_Click. It turns red only when that test
    ''' fails, and green otherwise.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label19 reports the test B1 ≥ H − B2. Button_dv1_Click shows B1 as tf1 in this label.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label20 reports the test B2 ≥ H − B1. Button_dv1_Click shows B2 as tf2 in this label.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label21 reports the web test against both flange values at once. It is red when tw is not
    ''' below Tf1 or not below Tf2.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label18 reports the test Tf2 ≤ tw. Button_dv1_Click shows Tf2 as b2 in this label.
    ''' </summary>
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label17 reports the test Tf1 ≤ tw. Button_dv1_Click shows Tf1 as b1 in this label.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button_dv1 starts the check and the welded-beam calculation. Its image changes with the
    ''' mouse through ImageList2.
    ''' </summary>
    Friend WithEvents Button_dv1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Fills the protocol for a rolled I-beam picked in TreeView1. Group nodes blank column 2.
    ''' Every other name first copies nine catalogue values into rows 24 to 32, then names the
    ''' section in row 33, then calls DVUT_Vybor_Rascheta. A name missing from both lists copies
    ''' nothing, so rows 24 to 32 keep their previous values, yet row 33 is still rewritten and the
    ''' calculation still runs. Button55 is set last, on every path.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' SelectedNode is read here rather than e.Node. AfterSelect is raised once the selection
        ' has been set, so both refer to the same node.
        Select Case TreeView1.SelectedNode.Name
            'Если выбран сортамент или серия - очищаем таблицу
            Case "Узел0", "Узел32_1", "Узел44", "Узел300", "Узел59", "Узел97", "Узел101", "Узел103", "Узел111", "Узел115", "Узел133", "Узел134", "Узел142"
                ' The thirteen group names above take only this branch. Row 33 is not written and
                ' DVUT_Vybor_Rascheta is not called, so the protocol simply stays empty until a
                ' profile node is chosen.
                For jch As Byte = 0 To 35
                    ' Blanking row 29 here is what turns Button55 off at the end of this handler.
                    ListView1.Items.Item(jch).SubItems(2).Text = Nothing
                Next jch
            ' This branch takes every name outside the group list, including names the inner
            ' Select does not list.
            Case Else
                'Присваиваем значения таблице
                Select Case TreeView1.SelectedNode.Name
                    ' The node name picks the table row. In the ГОСТ 26020-83 groups the table rows
                    ' are not in the tree's order: e.g. Узел33 (23Б1) is row 0 and Узел0_01 (10Б1)
                    ' row 11.
                    Case "Узел1" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(0)
                    Case "Узел2" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(1)
                    Case "Узел3" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(2)
                    Case "Узел4" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(3)
                    Case "Узел5" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(4)
                    Case "Узел6" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(5)
                    Case "Узел7" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(6)
                    Case "Узел8" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(7)
                    Case "Узел9" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(8)
                    Case "Узел10" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(9)
                    Case "Узел11" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(10)
                    Case "Узел12" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(11)
                    Case "Узел13" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(12)
                    Case "Узел14" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(13)
                    Case "Узел15" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(14)
                    Case "Узел16" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(15)
                    Case "Узел17" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(16)
                    ' Node names jump from Узел17 to Узел21 while rows run on from 16 to 17. The
                    ' name number therefore cannot be used to work out the table row.
                    Case "Узел21" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(17)
                    Case "Узел22" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(18)
                    Case "Узел23" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(19)
                    Case "Узел24" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(20)
                    Case "Узел25" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(21)
                    ' Узел25_1 takes row 22, between Узел25 at row 21 and Узел26 at row 23. The
                    ' offset between name number and row drops from 4 to 3 from here on, ending
                    ' with Узел32 at row 29.
                    Case "Узел25_1" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(22)
                    Case "Узел26" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(23)
                    Case "Узел27" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(24)
                    Case "Узел28" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(25)
                    Case "Узел29" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(26)
                    Case "Узел30" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(27)
                    Case "Узел31" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(28)
                    Case "Узел32" : Prisvoenie_Tabli4nyx_Dannyx_B_STO(29)
                    ' The thirty-seven ГОСТ 26020-83 cases below use each of rows 0 to 36 of
                    ' tmpArrayB_26020 exactly once.
                    Case "Узел0_01" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(11)
                    Case "Узел0_02" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(12)
                    Case "Узел0_03" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(13)
                    Case "Узел0_04" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(14)
                    Case "Узел0_05" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(15)
                    Case "Узел0_06" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(16)
                    Case "Узел0_07" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(17)
                    Case "Узел0_08" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(18)
                    Case "Узел0_09" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(19)
                    Case "Узел0_10" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(20)
                    ' Узел33 to Узел35 take rows 0 to 2, and Узел36 to Узел43 take rows 3 to 10.
                    ' Together they hold the first eleven rows, while the Узел0_xx names hold rows
                    ' 11 to 36.
                    Case "Узел33" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(0)
                    Case "Узел34" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(1)
                    Case "Узел35" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(2)
                    Case "Узел0_11" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(21)
                    Case "Узел0_12" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(22)
                    Case "Узел0_13" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(23)
                    Case "Узел0_14" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(24)
                    Case "Узел0_15" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(25)
                    Case "Узел0_16" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(26)
                    Case "Узел0_17" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(27)
                    Case "Узел0_18" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(28)
                    Case "Узел0_19" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(29)
                    Case "Узел0_20" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(30)
                    Case "Узел0_21" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(31)
                    Case "Узел0_22" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(32)
                    Case "Узел0_23" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(33)
                    Case "Узел0_24" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(34)
                    Case "Узел0_25" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(35)
                    Case "Узел0_26" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(36)
                    Case "Узел36" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(3)
                    Case "Узел37" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(4)
                    Case "Узел38" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(5)
                    Case "Узел39" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(6)
                    Case "Узел40" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(7)
                    Case "Узел41" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(8)
                    Case "Узел42" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(9)
                    Case "Узел43" : Prisvoenie_Tabli4nyx_Dannyx_B_26020(10)
                    ' The K_STO group has sixteen cases on rows 0 to 15. Узел222 sits at row 4
                    ' between Узел48 and Узел49, and Узел50_1 sits at row 7 between Узел50 and
                    ' Узел51.
                    Case "Узел45" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(0)
                    Case "Узел46" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(1)
                    Case "Узел47" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(2)
                    Case "Узел48" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(3)
                    Case "Узел222" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(4)
                    Case "Узел49" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(5)
                    Case "Узел50" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(6)
                    Case "Узел50_1" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(7)
                    Case "Узел51" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(8)
                    Case "Узел52" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(9)
                    Case "Узел53" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(10)
                    Case "Узел54" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(11)
                    Case "Узел55" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(12)
                    Case "Узел56" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(13)
                    Case "Узел57" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(14)
                    Case "Узел58" : Prisvoenie_Tabli4nyx_Dannyx_K_STO(15)
                    ' In the K_26020 group, Узел301 to Узел305 fill rows 0 to 4 and Узел1_01 to
                    ' Узел1_13 fill rows 5 to 17. For example, Узел1_01 is row 5 and Узел1_13 is
                    ' row 17.
                    Case "Узел1_01" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(5)
                    Case "Узел1_02" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(6)
                    Case "Узел301" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(0)
                    Case "Узел302" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(1)
                    Case "Узел303" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(2)
                    Case "Узел304" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(3)
                    Case "Узел305" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(4)
                    Case "Узел1_03" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(7)
                    Case "Узел1_04" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(8)
                    Case "Узел1_05" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(9)
                    Case "Узел1_06" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(10)
                    Case "Узел1_07" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(11)
                    Case "Узел1_08" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(12)
                    Case "Узел1_09" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(13)
                    Case "Узел1_10" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(14)
                    Case "Узел1_11" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(15)
                    Case "Узел1_12" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(16)
                    Case "Узел1_13" : Prisvoenie_Tabli4nyx_Dannyx_K_26020(17)
                    ' SH_STO names skip 62, 63, 66, 69 and 79 to 81, but the rows stay
                    ' consecutive. Узел60 to Узел96 cover rows 0 to 29, so Узел82 is row 15.
                    Case "Узел60" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(0)
                    Case "Узел61" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(1)
                    Case "Узел64" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(2)
                    Case "Узел65" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(3)
                    Case "Узел67" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(4)
                    Case "Узел68" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(5)
                    Case "Узел70" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(6)
                    Case "Узел71" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(7)
                    Case "Узел72" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(8)
                    Case "Узел73" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(9)
                    Case "Узел74" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(10)
                    Case "Узел75" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(11)
                    Case "Узел76" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(12)
                    Case "Узел77" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(13)
                    Case "Узел78" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(14)
                    Case "Узел82" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(15)
                    Case "Узел83" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(16)
                    Case "Узел84" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(17)
                    Case "Узел85" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(18)
                    Case "Узел86" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(19)
                    Case "Узел87" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(20)
                    Case "Узел88" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(21)
                    Case "Узел89" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(22)
                    Case "Узел90" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(23)
                    Case "Узел91" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(24)
                    Case "Узел92" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(25)
                    Case "Узел93" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(26)
                    Case "Узел94" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(27)
                    Case "Узел95" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(28)
                    Case "Узел96" : Prisvoenie_Tabli4nyx_Dannyx_SH_STO(29)
                    ' Узел2_01 is row 3, after Узел98 to Узел100 at rows 0 to 2. Узел2_02 to
                    ' Узел2_23 then continue from row 4 to row 25.
                    Case "Узел2_01" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(3)
                    Case "Узел98" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(0)
                    Case "Узел99" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(1)
                    Case "Узел100" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(2)
                    Case "Узел2_02" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(4)
                    Case "Узел2_03" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(5)
                    Case "Узел2_04" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(6)
                    Case "Узел2_05" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(7)
                    Case "Узел2_06" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(8)
                    Case "Узел2_07" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(9)
                    Case "Узел2_08" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(10)
                    Case "Узел2_09" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(11)
                    Case "Узел2_10" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(12)
                    Case "Узел2_11" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(13)
                    Case "Узел2_12" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(14)
                    Case "Узел2_13" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(15)
                    Case "Узел2_14" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(16)
                    Case "Узел2_15" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(17)
                    Case "Узел2_16" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(18)
                    Case "Узел2_17" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(19)
                    Case "Узел2_18" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(20)
                    Case "Узел2_19" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(21)
                    Case "Узел2_20" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(22)
                    Case "Узел2_21" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(23)
                    Case "Узел2_22" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(24)
                    Case "Узел2_23" : Prisvoenie_Tabli4nyx_Dannyx_SH_26020(25)
                    ' DB_DSH names run in order over rows 0 to 9. Group node Узел111 sits between
                    ' Узел110 at row 6 and Узел112 at row 7.
                    Case "Узел104" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(0)
                    Case "Узел105" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(1)
                    Case "Узел106" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(2)
                    Case "Узел107" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(3)
                    Case "Узел108" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(4)
                    Case "Узел109" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(5)
                    Case "Узел110" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(6)
                    Case "Узел112" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(7)
                    Case "Узел113" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(8)
                    Case "Узел114" : Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(9)
                    ' Узел116 to Узел132 map to rows 0 to 16 of the Uklon_8239 table in order. The
                    ' row is the name number minus 116.
                    Case "Узел116" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(0)
                    Case "Узел117" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(1)
                    Case "Узел118" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(2)
                    Case "Узел119" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(3)
                    Case "Узел120" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(4)
                    Case "Узел121" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(5)
                    Case "Узел122" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(6)
                    Case "Узел123" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(7)
                    Case "Узел124" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(8)
                    Case "Узел125" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(9)
                    Case "Узел126" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(10)
                    Case "Узел127" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(11)
                    Case "Узел128" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(12)
                    Case "Узел129" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(13)
                    Case "Узел130" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(14)
                    Case "Узел131" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(15)
                    Case "Узел132" : Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(16)
                    ' Spec_19425 covers rows 0 to 11. Group node Узел142 sits between Узел141 at
                    ' row 6 and Узел143 at row 7, so the offset from the name number changes
                    ' there.
                    Case "Узел135" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(0)
                    Case "Узел136" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(1)
                    Case "Узел137" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(2)
                    Case "Узел138" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(3)
                    Case "Узел139" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(4)
                    Case "Узел140" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(5)
                    Case "Узел141" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(6)
                    Case "Узел143" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(7)
                    Case "Узел144" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(8)
                    Case "Узел145" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(9)
                    Case "Узел146" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(10)
                    Case "Узел147" : Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(11)
                End Select
                ' Row 33 names the section; DVUT_Vybor_Rascheta picks the formula by it.
                If Strings.Left(TreeView1.SelectedNode.FullPath, 11) = "Двутавр с у" Or Strings.Left(TreeView1.SelectedNode.FullPath, 11) = "Двутавр спе" Then
                    ListView1.Items(33).SubItems(2).Text = "Двутавр с уклоном внутренних граней полок"
                Else
                    ListView1.Items(33).SubItems(2).Text = "Двутавр с параллельными гранями полок"
                End If
                ' This runs only after rows 24 to 33 are written. If it were called before the
                ' copy, it would compute from the values left by the previous selection.
                Call DVUT_Vybor_Rascheta()
        End Select

        ' Row 29 is blank after the group branch, so Button55 is turned off there. After a table
        ' copy, the button is on whenever the copied entry 5 holds text.
        If ListView1.Items(29).SubItems(2).Text = Nothing Then
            Button55.Enabled = False
            Button55.BackColor = Color.LightGoldenrodYellow
        Else
            Button55.Enabled = True
            Button55.BackColor = Color.LightGreen
        End If
    End Sub

    ''' <summary>
    ''' Handles TreeView3, the channel tree, in three steps. The first Select copies catalogue
    ''' values, the second names the box section and calls KOROB_Schvell, and Button55 is set last
    ''' from row 29. The group-node lists of the two Selects differ, so some names take a different
    ''' branch in each.
    ''' </summary>
    Private Sub TreeView3_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView3.AfterSelect
        ' The node name alone picks the catalogue table and row. The three group nodes listed
        ' here blank the results; every other name fills rows 24 to 32 from the table row it
        ' maps to.
        Select Case TreeView3.SelectedNode.Name
            ' For these three names the second Select blanks the same rows again, so column 2 is
            ' cleared twice.
            Case "Узел0", "Узел47", "Узел68"
                'Очищаем протокол, объявляем фунты и форматы шриптов
                For jch As Byte = 0 To 35
                    ' Blanks column 2 of rows 0 to 35. ListView1 must hold at least 36 items,
                    ' or Item(jch) throws.
                    ListView1.Items.Item(jch).SubItems(2).Text = Nothing
                Next jch
            Case "Узел1"
                ' Узел1 to Узел18 map to rows 0 to 17 of tmpArraySCHV_P. The row is the name
                ' number minus one.
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(0)
            Case "Узел2"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(1)
            Case "Узел3"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(2)
            Case "Узел4"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(3)
            Case "Узел5"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(4)
            Case "Узел6"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(5)
            Case "Узел7"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(6)
            Case "Узел8"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(7)
            Case "Узел9"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(8)
            Case "Узел10"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(9)
            Case "Узел11"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(10)
            Case "Узел12"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(11)
            Case "Узел13"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(12)
            Case "Узел14"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(13)
            Case "Узел15"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(14)
            Case "Узел16"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(15)
            Case "Узел17"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(16)
            Case "Узел18"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(17)
            Case "Узел48"
                ' Узел48 to Узел63 map to rows 0 to 15 of tmpArraySCHV_E. The row is the name
                ' number minus 48.
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(0)
            Case "Узел49"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(1)
            Case "Узел50"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(2)
            Case "Узел51"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(3)
            Case "Узел52"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(4)
            Case "Узел53"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(5)
            Case "Узел54"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(6)
            Case "Узел55"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(7)
            Case "Узел56"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(8)
            Case "Узел57"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(9)
            Case "Узел58"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(10)
            Case "Узел59"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(11)
            Case "Узел60"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(12)
            Case "Узел61"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(13)
            Case "Узел62"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(14)
            Case "Узел63"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(15)
            Case "Узел69"
                ' Узел69 to Узел77 map to rows 0 to 8 of tmpArraySCHV_L. The row is the name
                ' number minus 69.
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(0)
            Case "Узел70"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(1)
            Case "Узел71"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(2)
            Case "Узел72"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(3)
            Case "Узел73"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(4)
            Case "Узел74"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(5)
            Case "Узел75"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(6)
            Case "Узел76"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(7)
            Case "Узел77"
                Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(8)
        End Select

        ' This runs after the first Select, so the box section is built only once rows 24 to
        ' 32 hold the chosen channel. Any node not in this list goes to Case Else, including
        ' names the first Select does not map.
        Select Case TreeView3.SelectedNode.Name
            ' Узел22 and Узел78 appear only in this list. For them the first Select copies
            ' nothing, and this branch blanks the results.
            Case "Узел0", "Узел22", "Узел47", "Узел68", "Узел78"
                'Очищаем протокол, объявляем фунты и форматы шриптов
                For jch As Byte = 0 To 35
                    ListView1.Items.Item(jch).SubItems(2).Text = Nothing
                Next jch
            Case Else
                ' Row 33 is written before KOROB_Schvell is called, so the section name is in
                ' place during that call. TreeView1_AfterSelect uses the same order before
                ' DVUT_Vybor_Rascheta.
                ListView1.Items(33).SubItems(2).Text = "Короб из прокатных швеллеров"
                KOROB_Schvell()
        End Select

        ' Row 29 is one of the rows a table copy fills. In a VB string comparison an empty
        ' text equals Nothing, so a blank row 29 disables Button55 whether it holds "" or
        ' Nothing.
        If ListView1.Items(29).SubItems(2).Text = Nothing Then
            Button55.Enabled = False
            Button55.BackColor = Color.LightGoldenrodYellow
        Else
            Button55.Enabled = True
            Button55.BackColor = Color.LightGreen
        End If

    End Sub

    ''' <summary>
    ''' Copies entries 0 to 8 of table row j into column 2 of list rows 24 to 32 (jch - 24 runs
    ''' 0 to 8). Every table row must have at least 9 entries, and j must be a valid row index.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_B_STO(ByVal j As Byte)
        ' TreeView1_AfterSelect passes 0 to 29 here, so tmpArrayB_STO must hold at least 30 rows.
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArrayB_STO(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' This is the same nine-entry copy, from tmpArrayB_26020. Example: j = 11 (Узел0_01) writes
    ''' tmpArrayB_26020(11)(0) to row 24 and tmpArrayB_26020(11)(8) to row 32. Callers pass 0 to 36,
    ''' so the table must hold at least 37 rows.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_B_26020(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArrayB_26020(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' Callers pass 0 to 15, so tmpArrayK_STO must hold at least 16 rows of nine entries each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_K_STO(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArrayK_STO(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' Callers pass 0 to 17, so tmpArrayK_26020 must hold at least 18 rows. Example: j = 5
    ''' (Узел1_01) writes entry 0 of row 5 to row 24 and entry 8 to row 32.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_K_26020(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArrayK_26020(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' Callers pass 0 to 29, so tmpArraySH_STO must hold at least 30 rows of nine entries each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_SH_STO(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySH_STO(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' Callers pass 0 to 25, so tmpArraySH_26020 must hold at least 26 rows of nine entries each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_SH_26020(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySH_26020(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' Callers pass 0 to 9, so tmpArrayDB_DSH_26020 must hold at least 10 rows of nine entries
    ''' each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_DB_DSH_26020(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArrayDB_DSH_26020(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' Callers pass 0 to 16, so tmpArrayUklon_8239 must hold at least 17 rows of nine entries each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_Uklon_8239(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArrayUklon_8239(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' Callers pass 0 to 11, so tmpArraySpec_19425 must hold at least 12 rows of nine entries each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_Spec_19425(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySpec_19425(j)(jch - 24)
        Next jch
    End Sub
    ''' <summary>
    ''' The channel tables share the same 9-value layout and the same target rows 24 to 32. The
    ''' last value copied always lands in row 32.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_SCHV_P(ByVal j As Byte)
        ' TreeView3_AfterSelect passes 0 to 17, so tmpArraySCHV_P must hold at least 18 rows.
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySCHV_P(j)(jch - 24)
        Next jch
    End Sub

    Private Sub Prisvoenie_Tabli4nyx_Dannyx_SCHV_U(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySCHV_U(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' TreeView3_AfterSelect passes 0 to 15, so tmpArraySCHV_E must hold at least 16 rows of nine
    ''' entries each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_SCHV_E(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySCHV_E(j)(jch - 24)
        Next jch
    End Sub

    ''' <summary>
    ''' TreeView3_AfterSelect passes 0 to 8, so tmpArraySCHV_L must hold at least 9 rows of nine
    ''' entries each.
    ''' </summary>
    Private Sub Prisvoenie_Tabli4nyx_Dannyx_SCHV_L(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySCHV_L(j)(jch - 24)
        Next jch
    End Sub

    Private Sub Prisvoenie_Tabli4nyx_Dannyx_SCHV_S(ByVal j As Byte)
        For jch As Byte = 24 To 32
            ListView1.Items.Item(jch).SubItems(2).Text = tmpArraySCHV_S(j)(jch - 24)
        Next jch
    End Sub

#Region "Двутавр_пров"

#Region "Двутавр_»змен_win"

    ''' <summary>
    ''' Entering any dimension box clears the results and disables Button55. Results from the
    ''' previous geometry cannot be used until Button_dv1 recomputes them.
    ''' </summary>
    Private Sub NumericUpDown1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.GotFocus
        ' The colour marks the box that has focus. The LostFocus handler returns it to Cornsilk.
        NumericUpDown1.BackColor = Color.LightGreen
        ' This clearing runs on every entry into the box, even when the value is then left
        ' unchanged.
        Call Clear_ListView() 'Очищаем лист и предела изменения величин а также очищаем значение массива зуммирования
        ' Button55 is switched off directly here. Only the row-29 tests in the two tree handlers
        ' and in Button_dv1_Click turn it back on.
        Button55.Enabled = False
        Button55.BackColor = Color.LightGoldenrodYellow
    End Sub
    ''' <summary>
    ''' Leaving a box only restores its colour and does not revalidate. A value is checked only
    ''' when Button_dv1 is clicked.
    ''' </summary>
    Private Sub NumericUpDown1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.LostFocus
        NumericUpDown1.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Box 2 is read as Tf1 and reported as b1. Entering it clears the results just as box 1 does.
    ''' </summary>
    Private Sub NumericUpDown2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.GotFocus
        NumericUpDown2.BackColor = Color.LightGreen
        Call Clear_ListView() 'Очищаем лист и предела изменения величин а также очищаем значение массива зуммирования
        Button55.Enabled = False
        Button55.BackColor = Color.LightGoldenrodYellow
    End Sub
    Private Sub NumericUpDown2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.LostFocus
        NumericUpDown2.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Box 3 is read as Tf2 and reported as b2. It gets the same clearing on focus.
    ''' </summary>
    Private Sub NumericUpDown3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown3.GotFocus
        NumericUpDown3.BackColor = Color.LightGreen
        Call Clear_ListView() 'Очищаем лист и предела изменения величин а также очищаем значение массива зуммирования
        Button55.Enabled = False
        Button55.BackColor = Color.LightGoldenrodYellow
    End Sub
    Private Sub NumericUpDown3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown3.LostFocus
        NumericUpDown3.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Box 4 is read as B1 and reported as tf1. It gets the same clearing on focus.
    ''' </summary>
    Private Sub NumericUpDown4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown4.GotFocus
        NumericUpDown4.BackColor = Color.LightGreen
        Call Clear_ListView() 'Очищаем лист и предела изменения величин а также очищаем значение массива зуммирования
        Button55.Enabled = False
        Button55.BackColor = Color.LightGoldenrodYellow
    End Sub
    Private Sub NumericUpDown4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown4.LostFocus
        NumericUpDown4.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Box 5 is read as B2 and reported as tf2. It gets the same clearing on focus.
    ''' </summary>
    Private Sub NumericUpDown5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown5.GotFocus
        NumericUpDown5.BackColor = Color.LightGreen
        Call Clear_ListView() 'Очищаем лист и предела изменения величин а также очищаем значение массива зуммирования
        Button55.Enabled = False
        Button55.BackColor = Color.LightGoldenrodYellow
    End Sub
    Private Sub NumericUpDown5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown5.LostFocus
        NumericUpDown5.BackColor = Color.Cornsilk
    End Sub

    ''' <summary>
    ''' Box 6 is read as tw. It gets the same clearing on focus.
    ''' </summary>
    Private Sub NumericUpDown6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown6.GotFocus
        NumericUpDown6.BackColor = Color.LightGreen
        Call Clear_ListView() 'Очищаем лист и предела изменения величин а также очищаем значение массива зуммирования
        Button55.Enabled = False
        Button55.BackColor = Color.LightGoldenrodYellow
    End Sub
    Private Sub NumericUpDown6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown6.LostFocus
        NumericUpDown6.BackColor = Color.Cornsilk
    End Sub

#End Region

    ''' <summary>
    ''' Validates an asymmetric welded I-beam and computes it only when every check passes.
    ''' Label16 to Label21 report h, the two values shown as b1 and b2, the two shown as tf1 and
    ''' tf2, and tw.
    ''' </summary>
    Private Sub Button_dv1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_dv1.Click

        ' The dimensions are Single, but the centroid expression is evaluated in Double, because
        ' VB's ^ operator returns Double.
        Dim Tf1 As Single 'полка верхняя
        Dim Tf2 As Single 'полка нижняя
        Dim B1 As Single
        Dim B2 As Single
        Dim tw As Single

        ' Htw is H minus half of B1 + B2. For H = 400 and B1 = B2 = 10, Htw = 390.
        Dim Htw As Single 'высота стенки двутавра
        Dim H As Single 'высота двутавра

        ' This is computed before the checks. Single/Double division does not throw, so a zero
        ' denominator gives an infinite value rather than an exception. For a symmetric case
        ' (Tf1 = Tf2 = 200, B1 = B2 = 10, tw = 8, H = 400), the numerator is 10,982,400 and
        ' the denominator is 14,080, so Centr_tow = 10,982,400 / 4 / 14,080 = 195, which is
        ' Htw / 2.
        Dim Centr_tow As Double
        ' True means at least one check failed. In that case the results are cleared and
        ' DVUTAVR_Nesimm is not called.
        Dim inOk As Boolean

        ' In the messages below, Tf1/Tf2 (boxes 2 and 3) are reported as b1/b2, and B1/B2
        ' (boxes 4 and 5) are reported as tf1/tf2.
        Tf1 = Convert.ToSingle(NumericUpDown2.Value)
        Tf2 = Convert.ToSingle(NumericUpDown3.Value)

        B1 = Convert.ToSingle(NumericUpDown4.Value)
        B2 = Convert.ToSingle(NumericUpDown5.Value)

        tw = Convert.ToSingle(NumericUpDown6.Value)
        ' NumericUpDown.Value is Decimal. Convert.ToSingle rounds it to Single precision before
        ' any check compares it.
        H = Convert.ToSingle(NumericUpDown1.Value)


        'высота стенки
        Htw = H - (B1 + B2) / 2

        'центр тяжести
        Centr_tow = (4 * Htw ^ 2 * tw + B1 ^ 2 * tw - B2 ^ 2 * tw + 8 * Tf1 * Htw * B1 - 4 * Htw * B1 * tw) / 4 / (2 * Tf1 * B1 + 2 * Tf2 * B2 + 2 * Htw * tw - B1 * tw - B2 * tw)

        'Не корректно заданные геометрические размеры сечения:
        If H <= B1 + B2 Or Tf1 <= tw Or Tf2 <= tw Or B1 >= H - B2 Or B2 >= H - B1 Or tw >= Tf1 Or tw >= Tf2 Or Centr_tow <= B2 Or Centr_tow >= H - B1 Then
            ' Any one of the nine conditions clears the results here, before any label is set. The
            ' labels then report which checks failed.
            Clear_ListView()
            inOk = True 'Error
        Else : inOk = False ' good
        End If


        ' Each label shows red only for its own failing check, so several fields can be
        ' flagged at once.
        If inOk = True Then

            ' B1 ≥ H − B2 and B2 ≥ H − B1 are this same test rearranged, so up to rounding
            ' Label16, Label19 and Label20 turn red together. Example: H = 20 with B1 = B2 = 10
            ' gives 20 ≤ 20 and 10 ≥ 10 twice, so all three labels are red.
            If H <= B1 + B2 Then
                Label16.Text = "h ≤ tf1 + tf2!" : Label16.ForeColor = Color.Red
            Else
                Label16.Text = "h - корректно" : Label16.ForeColor = Color.Green
            End If

            ' tw ≥ Tf1 in the Label21 test is exactly this comparison reversed. A red Label17
            ' therefore always comes with a red Label21.
            If Tf1 <= tw Then
                Label17.Text = "b1 ≤ tw!" : Label17.ForeColor = Color.Red
            Else
                Label17.Text = "b1 - корректно" : Label17.ForeColor = Color.Green
            End If

            ' tw ≥ Tf2 in the Label21 test is exactly this comparison reversed. A red Label18
            ' therefore always comes with a red Label21.
            If Tf2 <= tw Then
                Label18.Text = "b2 ≤ tw!" : Label18.ForeColor = Color.Red
            Else
                Label18.Text = "b2 - корректно" : Label18.ForeColor = Color.Green
            End If

            ' This is the height test moved across the inequality. For example, H = 100 with B2 =
            ' 10 fails once B1 reaches 90, the same point at which Label16 fails.
            If B1 >= H - B2 Then
                Label19.Text = "Уменьшите tf1!" : Label19.ForeColor = Color.Red
            Else
                Label19.Text = "tf1 - корректно" : Label19.ForeColor = Color.Green
            End If

            If B2 >= H - B1 Then
                Label20.Text = "Уменьшите tf2!" : Label20.ForeColor = Color.Red
            Else
                Label20.Text = "tf2 - корректно" : Label20.ForeColor = Color.Green
            End If

            ' One label covers both comparisons, so it cannot show which flange value tw
            ' exceeds.
            If tw >= Tf1 Or tw >= Tf2 Then
                Label21.Text = "tw ≥ b1 или tw ≥ b2!" : Label21.ForeColor = Color.Red
            Else
                Label21.Text = "tw - корректно" : Label21.ForeColor = Color.Green
            End If

            ' The centroid check has no label of its own, so its failure is reported by a
            ' message box, even when every label is green. Any other failure leaves through
            ' Exit Sub and skips the Button55 update below.
            If Centr_tow <= B2 Or Centr_tow >= H - B1 Then
                ' Example: H = 100, B1 = 80, B2 = 10, Tf1 = Tf2 = 50, tw = 8 passes every label
                ' test with Htw = 55. It gives Centr_tow = 1,766,400 / 4 / 9,160 ≈ 48.2, which is
                ' ≥ H − B1 = 20. Only this message appears, and all six labels are green.
                MsgBox("Одна из полок слишком толстая или широкая относительно габаритов сечения!", MsgBoxStyle.Information, "Ошибка!")
            Else
                Exit Sub
            End If

        Else

            ' All labels are reset to green before the calculation, so red flags from an
            ' earlier failed click do not remain.
            Label16.Text = "h - корректно" : Label16.ForeColor = Color.Green
            Label17.Text = "b1 - корректно" : Label17.ForeColor = Color.Green
            Label18.Text = "b2 - корректно" : Label18.ForeColor = Color.Green
            Label19.Text = "tf1 - корректно" : Label19.ForeColor = Color.Green
            Label20.Text = "tf2 - корректно" : Label20.ForeColor = Color.Green
            Label21.Text = "tw - корректно" : Label21.ForeColor = Color.Green

            ' This runs only when all nine conditions pass. It takes no arguments, so it cannot
            ' see H, Htw or Centr_tow from this handler.
            DVUTAVR_Nesimm()
            ' The section name is written into row 33 after DVUTAVR_Nesimm has run.
            ListView1.Items(33).SubItems(2).Text = "Двутавр сварной"

        End If

        ' Button55 follows row 29 after a successful calculation or a centroid failure, the
        ' same rule used after a tree selection.
        If ListView1.Items(29).SubItems(2).Text = Nothing Then
            Button55.Enabled = False
            Button55.BackColor = Color.LightGoldenrodYellow
        Else
            Button55.Enabled = True
            Button55.BackColor = Color.LightGreen
        End If

    End Sub
    ''' <summary>
    ''' Hovering swaps Button_dv1 to image 12, and leaving restores image 11. Button55 uses images
    ''' 14 and 13 the same way.
    ''' </summary>
    Private Sub Button_dv1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_dv1.MouseEnter
        ' ImageList2 must hold at least 15 images (indices 11 to 14 are used), or Item throws
        ' on hover.
        Button_dv1.Image = ImageList2.Images.Item(12)
    End Sub
    Private Sub Button_dv1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_dv1.MouseLeave
        Button_dv1.Image = ImageList2.Images.Item(11)
    End Sub

    Private Sub Button55_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button55.MouseEnter
        Button55.Image = ImageList2.Images.Item(14)
    End Sub
    Private Sub Button55_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button55.MouseLeave
        Button55.Image = ImageList2.Images.Item(13)
    End Sub

#End Region  'Двутавр_пров

End Class
