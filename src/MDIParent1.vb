Imports System.Windows.Forms
Imports System.IO
Imports System.Net
Imports System.ComponentModel
Imports System.Xml.Linq

''' <summary>
''' Main MDI window that hosts the calculation forms, opened either from a tree view on a
''' collapsible side panel or from menu items. Each calculation handler hides the other calculation
''' forms, stores the matching number 1 to 11 in the shared NomerRascheta, makes the chosen form an
''' MDI child of this window and shows it. The section-properties, paint-calculator and
''' unit-conversion tools open alongside without hiding anything. The side panel is collapsed by
''' Button1 and resized by dragging a band near the tree's right edge, with the IfMouseDown flag
''' linking the three mouse handlers. An update check sends a notification mail, then downloads a
''' version file asynchronously through the WithEvents WebClient; the completion handler compares
''' that file with the assembly version and can launch an embedded updater, and DeleteUpdateFiles
''' removes the leftovers on the next load.
''' </summary>
Public Class MDIParent1
    ''' <summary>
    ''' End stops the process at once, so no FormClosing or FormClosed events run on this window or
    ''' its children.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modally, so the main window stays blocked until the about box is closed.
        AboutBox1.ShowDialog()
    End Sub

    Private Sub MDIParent1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Centres the toggle button vertically on the whole window height, which includes the
        ' title bar and borders. The "/" gives a Double that is rounded into Top: a height of 600
        ' and a button height of 40 give (600 - 40) / 2 = 280.
        Button1.Top = (Me.Height - Button1.Height) / 2
    End Sub

    ''' <summary>
    ''' Toggles the side panel between collapsed and expanded.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only a width of exactly 20 counts as collapsed, so any other width, including one the
        ' user set by dragging, collapses on the next click. Expanding always restores 550 with
        ' the button at 497, regardless of the width before collapsing.
        If Panel1.Width <> 20 Then
            Panel1.Width = 20
            Button1.Left = -15
            TreeView1.Visible = False
        Else
            Panel1.Width = 550
            Button1.Left = 497
            TreeView1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the calculation or tool bound to the double-clicked tree node, matched by the node's
    ''' Name rather than its text.
    ''' </summary>
    Private Sub TreeView1_DoubleClick(sender As Object, e As EventArgs) Handles TreeView1.DoubleClick
        'очищаем frmSechenie от старой информации
        For i As Byte = 0 To 35
            ' Clears the third column (SubItems index 2) of the first 36 rows of the section list
            ' on frmSechenie. That list must already hold at least 36 items, each with three
            ' subitems, or the indexer throws before any form is opened.
            frmSechenie.ListView1.Items(i).SubItems(2).Text = Nothing
        Next
        ' Throws if no node is selected, because SelectedNode is Nothing in that case.
        Select Case TreeView1.SelectedNode.Name
            ' In every calculation branch the pattern is the same: hide all other calculation
            ' forms, set NomerRascheta, attach the form to this MDI parent and show it. The
            ' number-to-form pairs (1 Form1, 2 Form3, 3 frm003, 4 Form4, 5 Form5, 6 Form6 through
            ' 11 Form11) are repeated in the menu handlers below, so a change here must be
            ' mirrored there.
            Case "Узел5"
                Form3.Hide()
                frm003.Hide()
                Form4.Hide()
                Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                ' Set before Show, so NomerRascheta already holds the new number when Form1 is
                ' shown.
                NomerRascheta = 1
                Form1.MdiParent = Me
                Form1.Show()
            Case "Узел1"
                Form1.Hide()
                frm003.Hide()
                Form4.Hide()
                Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 2
                Form3.MdiParent = Me
                Form3.Show()
            Case "Узел3"
                Form1.Hide()
                Form3.Hide()
                Form4.Hide()
                Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 3
                frm003.MdiParent = Me
                frm003.Show()
                ' Hides this group box on frmSechenie for calculation 3. Nothing in this class
                ' makes it visible again, so it stays hidden for calculations opened later in the
                ' same session.
                frmSechenie.GroupBox3.Visible = False
            Case "Узел8"
                Form1.Hide()
                Form3.Hide()
                frm003.Hide()
                Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 4
                Form4.MdiParent = Me
                Form4.Show()
                ' Calculation 4 hides three of the group boxes on frmSechenie, the most of any
                ' branch. Like every other group-box change in this class, nothing here shows them
                ' again.
                frmSechenie.GroupBox1.Visible = False
                frmSechenie.GroupBox3.Visible = False
                frmSechenie.GroupBox4.Visible = False
            ' From this branch on, every form is hidden only when it is visible, and the form
            ' about to be shown is left out of the list.
            Case "Узел6"
                If Form1.Visible = True Then Form1.Hide()
                If Form3.Visible = True Then Form3.Hide()
                If frm003.Visible = True Then frm003.Hide()
                If Form4.Visible = True Then Form4.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 5
                Form5.MdiParent = Me
                Form5.Show()
                ' Calculation 5 hides the same frmSechenie group box as calculation 3.
                frmSechenie.GroupBox3.Visible = False
            ' This tool and the next two are shown without hiding the calculation forms, so they
            ' can sit beside an open calculation. NomerRascheta keeps whatever value it had.
            Case "Узел14"
                frmSechenie_2.MdiParent = Me
                frmSechenie_2.Show()
            Case "Узел16"
                Form2.MdiParent = Me
                Form2.Show()
            Case "Узел17"
                frm_Perevod.MdiParent = Me
                frm_Perevod.Show()
            Case "Узел7"
                If Form1.Visible = True Then Form1.Hide()
                If Form3.Visible = True Then Form3.Hide()
                If frm003.Visible = True Then frm003.Hide()
                If Form4.Visible = True Then Form4.Hide()
                If Form5.Visible = True Then Form5.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 6
                Form6.MdiParent = Me
                Form6.Show()
                ' Calculation 6 hides two other group boxes on frmSechenie.
                frmSechenie.GroupBox4.Visible = False
                frmSechenie.GroupBox5.Visible = False
            Case "Узел15"
                If Form1.Visible = True Then Form1.Hide()
                If Form3.Visible = True Then Form3.Hide()
                If frm003.Visible = True Then frm003.Hide()
                If Form4.Visible = True Then Form4.Hide()
                If Form5.Visible = True Then Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 7
                Form7.MdiParent = Me
                Form7.Show()
            Case "Узел9"
                If Form1.Visible = True Then Form1.Hide()
                If Form3.Visible = True Then Form3.Hide()
                If frm003.Visible = True Then frm003.Hide()
                If Form4.Visible = True Then Form4.Hide()
                If Form5.Visible = True Then Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 8
                Form8.MdiParent = Me
                Form8.Show()
            Case "Узел10"
                If Form1.Visible = True Then Form1.Hide()
                If Form3.Visible = True Then Form3.Hide()
                If frm003.Visible = True Then frm003.Hide()
                If Form4.Visible = True Then Form4.Hide()
                If Form5.Visible = True Then Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form10.Visible = True Then Form10.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 9
                Form9.MdiParent = Me
                Form9.Show()
            Case "Узел27"
                If Form1.Visible = True Then Form1.Hide()
                If Form3.Visible = True Then Form3.Hide()
                If frm003.Visible = True Then frm003.Hide()
                If Form4.Visible = True Then Form4.Hide()
                If Form5.Visible = True Then Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 10
                Form10.MdiParent = Me
                Form10.Show()
            Case "Узел11"
                If Form1.Visible = True Then Form1.Hide()
                If Form3.Visible = True Then Form3.Hide()
                If frm003.Visible = True Then frm003.Hide()
                If Form4.Visible = True Then Form4.Hide()
                If Form5.Visible = True Then Form5.Hide()
                If Form6.Visible = True Then Form6.Hide()
                If Form7.Visible = True Then Form7.Hide()
                If Form8.Visible = True Then Form8.Hide()
                If Form9.Visible = True Then Form9.Hide()
                If Form10.Visible = True Then Form10.Hide()
                ' This branch also checks and hides Form11 itself just before showing it again;
                ' the net result is Form11 shown with NomerRascheta set to 11.
                If Form11.Visible = True Then Form11.Hide()
                NomerRascheta = 11
                Form11.MdiParent = Me
                Form11.Show()
            ' These nodes (presumably group headings) match deliberately and do nothing, which
            ' keeps them out of the Case Else message below.
            Case "Узел4", "Узел0", "Узел13", "Узел30", "Узел37", "Узел41", "МК"
            Case Else
                ' Any other node name shows an "in development" notice, so a new node needs its
                ' own Case here to open anything.
                MsgBox("В разработке ...", vbInformation, "Сообщение")
        End Select
    End Sub

    ''' <summary>
    ''' Menu route to calculation 1; it does the same work as the "Узел5" tree branch, including
    ''' NomerRascheta = 1.
    ''' </summary>
    Private Sub ОпределениеБимоментаВБалкеToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ОпределениеБимоментаВБалкеToolStripMenuItem.Click
        Form3.Hide()
        frm003.Hide()
        Form4.Hide()
        Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 1
        Form1.MdiParent = Me
        Form1.Show()
    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        ' Image index 4 is shown while the pointer is over the toggle button, and index 3 when it
        ' leaves. The ImageList must therefore hold at least five images.
        Button1.Image = ImageList1.Images(4)
    End Sub

    Private Sub Button1_MouseLeave(sender As Object, e As EventArgs) Handles Button1.MouseLeave
        Button1.Image = ImageList1.Images(3)
    End Sub

    Private Sub ПерезапускToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПерезапускToolStripMenuItem.Click
        ' Application.Restart closes the application and starts a new instance of it with the same
        ' command line.
        Application.Restart()
    End Sub

    Private Sub ПроверкаПрочностиБалки1гоКлассаToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Form1.Hide()
        frm003.Hide()
        Form4.Hide()
        Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        NomerRascheta = 2
        Form3.MdiParent = Me
        Form3.Show()
    End Sub

    Private Sub MDIParent1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "ProjectSteel " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        ' Removes the updater, version file and backup that a previous update run may have left in
        ' the startup folder.
        DeleteUpdateFiles()
    End Sub

    Private Sub ВебстраницаToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ВебстраницаToolStripMenuItem.Click
        ' Opens the project web page through the shell, which normally uses the default browser.
        Process.Start("http://www.steelcalc.example/projectsteel.html")
    End Sub

    Private Sub ПроверкаПрочностиБалки2гоИ3гоКлассовToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Form1.Hide()
        Form3.Hide()
        Form4.Hide()
        Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        NomerRascheta = 3
        frm003.MdiParent = Me
        frm003.Show()
    End Sub

    Private Sub ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Form1.Hide()
        Form3.Hide()
        frm003.Hide()
        Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        NomerRascheta = 4
        Form4.MdiParent = Me
        Form4.Show()
        frmSechenie.GroupBox1.Visible = False
        frmSechenie.GroupBox3.Visible = False
        frmSechenie.GroupBox4.Visible = False
    End Sub

    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect

    End Sub

    ''' <summary>
    ''' True while the user drags the resize band on the tree. MouseDown sets it, MouseMove reads
    ''' it, and MouseUp or the minimum-width clamp clears it.
    ''' </summary>
    Dim IfMouseDown As Boolean = False

    Private Sub TreeView1_MouseMove(sender As Object, e As MouseEventArgs) Handles TreeView1.MouseMove
        ' The pointer turns into a horizontal-resize cursor only inside a 30-pixel band, strictly
        ' between Width-40 and Width-10. For a tree 300 wide, that is X from 261 to 289. IIf
        ' evaluates both cursors and returns Object, which is converted back to Cursor.
        TreeView1.Cursor = IIf(e.X > TreeView1.Width - 40 And e.X < TreeView1.Width - 10, Cursors.NoMoveHoriz, Cursors.Hand)
        If IfMouseDown = True Then
            ' The panel edge follows the pointer 30 pixels to its right, and the button stays 54
            ' pixels in from that edge. With e.X = 200 the panel becomes 230 wide and the button
            ' Left becomes 176.
            Panel1.Width = e.X + 30
            Button1.Left = Panel1.Width - 54
        End If
        ' Clamps the panel at 73 pixels (button at 19) and ends the drag, so the user has to grab
        ' the band again to keep resizing.
        If Panel1.Width < 73 And IfMouseDown = True Then
            Panel1.Width = 73
            Button1.Left = Panel1.Width - 54
            IfMouseDown = False
        End If
    End Sub

    Private Sub TreeView1_MouseDown(sender As Object, e As MouseEventArgs) Handles TreeView1.MouseDown
        ' Uses the same band test as the cursor in MouseMove, so a drag starts only where the
        ' resize cursor is shown.
        If e.X > TreeView1.Width - 40 And e.X < TreeView1.Width - 10 Then IfMouseDown = True
    End Sub

    Private Sub TreeView1_MouseUp(sender As Object, e As MouseEventArgs) Handles TreeView1.MouseUp
        ' Releasing the button anywhere over the tree ends the drag.
        IfMouseDown = False
    End Sub

    Private Sub ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Form1.Hide()
        Form3.Hide()
        frm003.Hide()
        Form4.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        NomerRascheta = 5
        Form5.MdiParent = Me
        Form5.Show()
        frmSechenie.GroupBox3.Visible = False
    End Sub

    ''' <summary>
    ''' WithEvents lets the Handles clause on wc_DownloadFileCompleted receive this client's
    ''' completion event. One client is shared by every update check.
    ''' </summary>
    Dim WithEvents wc As New WebClient

    Private Sub ПроверитьОбновлениеToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПроверитьОбновлениеToolStripMenuItem.Click
        ' The local host name goes into the notification mail body.
        Dim dName As String = Dns.GetHostName
        'МЕТОД ОТПРАВКИ СООБЩЕНИЙ
        Dim mail = CreateObject("CDO.Message")
        ' Code page 1251 is the Windows Cyrillic encoding, chosen to match the Russian subject and
        ' body text.
        mail.BodyPart.Charset = "windows-1251"
        Const schema As String = "http://schemas.microsoft.com/cdo/configuration/"
        ' The empty Catch swallows every failure while building or sending the mail, for example a
        ' missing CDO component or a rejected login. The version download below runs either way.
        Try
            With mail
                .To = "author@mail.example"
                .From = "updates@mail.example"
                .Subject = "Попытка обновления программы PROJECTSteel"
                .TextBody = "Обновление производилось с компьютера " & """" & dName & """" & " " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
                With .Configuration.Fields
                    ' In the CDO configuration schema, sendusing 2 means send through a network
                    ' SMTP server, and smtpauthenticate 1 means basic authentication. The mail is
                    ' sent over SSL on port 465 with a 60-second connection timeout.
                    .Item(schema & "sendusing") = 2
                    .Item(schema & "smtpserver") = "smtp.mail.ru"
                    .Item(schema & "smtpauthenticate") = 1
                    .Item(schema & "smtpserverport") = 465
                    ' The SMTP user name and password come from the application settings, not from
                    ' the code.
                    .Item(schema & "sendusername") = My.Settings.Pochta_Polzovatel
                    .Item(schema & "sendpassword") = My.Settings.Pochta_Parol
                    .Item(schema & "smtpusessl") = True
                    .Item(schema & "smtpconnectiontimeout") = 60
                    ' Update commits the configuration fields; it has to come before Send so the
                    ' message uses them.
                    .Update()
                End With
                .Send()  'отправка почты
            End With
        Catch
        End Try
        'КОНЕЦ
        Try
            ' Returns immediately and continues in wc_DownloadFileCompleted. This Catch only sees
            ' failures to start the download: for example, WebClient throws if it is clicked again
            ' while a download is still running. Network errors arrive at the completion handler
            ' instead.
            wc.DownloadFileAsync(New Uri("http://www.steelcalc.example/CVersion.inf"), Application.StartupPath & "\CVersion.inf")
        Catch err As Exception
            MsgBox("Ошибка при обновлении. Убедитесь, что файрвол отключен, и повторите попытку." & vbNewLine _
                   & "Убедитесь, что исполняемый файл программы не переименовывался, и имеет имя ProjectSteel.exe", vbCritical, "Ошибка")
        End Try
    End Sub

    ''' <summary>
    ''' Runs after every download attempt, including failed ones. If the file was not written,
    ''' ReadAllText throws and the Catch branch below cleans up and shows the error.
    ''' </summary>
    Public Sub wc_DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles wc.DownloadFileCompleted
        ' Receives the version file's text through implicit conversion under Option Strict Off.
        ' The file must therefore hold a plain integer, or the conversion throws into the Catch
        ' branch.
        Dim i As Integer
        Try
            ' Reads the file as code page 1251.
            i = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\CVersion.inf", System.Text.Encoding.GetEncoding(1251))
            ' The version file is deleted once it has been read, so it never outlives one check.
            If File.Exists(Application.StartupPath & "\CVersion.inf") = True Then File.Delete(Application.StartupPath & "\CVersion.inf")
            ' Builds the local version by joining Major, Minor and Build digits and appending "0".
            ' For example, 1.2.3 becomes "1230" and then the integer 1230. A remote value of 1230
            ' or less counts as current, and 1240 offers the update.
            If i <= CInt(My.Application.Info.Version.Major & My.Application.Info.Version.Minor & My.Application.Info.Version.Build & "0") Then
                ' The message shows the version with a fixed ".0" revision, matching the "0"
                ' appended in the comparison above.
                MsgBox("Вы используете последнюю версию программы" & " [" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & ".0" & "]", MsgBoxStyle.Information, "Обновление ProjectSteel")
            Else
                If MsgBox("Имеется новая версия программы. Обновить?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Обновление программы") = vbYes Then
                    Dim AppUpdate As String
                    ' CreateDirectory does nothing if Backup already exists. The Copy overwrites
                    ' an earlier backup because overwrite is True.
                    Directory.CreateDirectory(Application.StartupPath & "\Backup")
                    ' The source path is fixed as ProjectSteel.exe, so if the executable has
                    ' another name this Copy throws. The error message below mentions that file
                    ' name for this reason.
                    File.Copy(Application.StartupPath & "\ProjectSteel.exe", Application.StartupPath & "\Backup\ProjectSteel.exe", True)
                    AppUpdate = Application.StartupPath & "\Updater.exe"
                    ' Writes the updater embedded in the project resources to the startup folder,
                    ' replacing any earlier copy.
                    File.WriteAllBytes(AppUpdate, My.Resources.Resource1.Updater)
                    ' After starting the updater, End terminates this process at once, without the
                    ' usual closing events.
                    Process.Start(AppUpdate)
                    End
                Else : Exit Sub
                End If
            End If
        Catch
            ' Cleanup mirrors what the update path may have created: the version file, the updater
            ' and the whole Backup folder, removed recursively.
            If File.Exists(Application.StartupPath & "\CVersion.inf") = True Then File.Delete(Application.StartupPath & "\CVersion.inf")
            If File.Exists(Application.StartupPath & "\Updater.exe") = True Then File.Delete(Application.StartupPath & "\Updater.exe")
            If Directory.Exists(Application.StartupPath & "\Backup") = True Then Directory.Delete(Application.StartupPath & "\Backup", True)
            MsgBox("Ошибка при обновлении. Убедитесь, что файрвол отключен, и повторите попытку." & vbNewLine _
                   & "Убедитесь, что исполняемый файл программы не переименовывался, и имеет имя ProjectSteel.exe", vbCritical, "Ошибка")
        End Try
    End Sub

    ''' <summary>
    ''' Startup cleanup of the files the update path creates. On Error Resume Next skips any step
    ''' that fails, such as a locked file, and continues with the next one.
    ''' </summary>
    Private Sub DeleteUpdateFiles()
        On Error Resume Next
        If File.Exists(Application.StartupPath & "\Updater.exe") Then File.Delete(Application.StartupPath & "\Updater.exe")
        If File.Exists(Application.StartupPath & "\CVersion.inf") Then File.Delete(Application.StartupPath & "\CVersion.inf")
        If File.Exists(Application.StartupPath & "\Backup\ProjectSteel.exe") Then File.Delete(Application.StartupPath & "\Backup\ProjectSteel.exe")
        ' This non-recursive Delete succeeds only when Backup is empty. If the folder holds
        ' anything besides ProjectSteel.exe, it stays and the error is ignored.
        If Directory.Exists(Application.StartupPath & "\Backup") Then Directory.Delete(Application.StartupPath & "\Backup")
    End Sub

    Private Sub НаписатьПисьмоАвторуToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles НаписатьПисьмоАвторуToolStripMenuItem.Click
        ' Modal, like the about box.
        frmMail.ShowDialog()
    End Sub

    Private Sub ХарактеристикиПараметрическихСеченийToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ХарактеристикиПараметрическихСеченийToolStripMenuItem.Click
        frmSechenie_2.MdiParent = Me
        frmSechenie_2.Show()
    End Sub

    Private Sub ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form7.Visible = True Then Form7.Hide()
        NomerRascheta = 6
        Form6.MdiParent = Me
        Form6.Show()
        frmSechenie.GroupBox4.Visible = False
        frmSechenie.GroupBox5.Visible = False
    End Sub

    Private Sub ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 7
        Form7.MdiParent = Me
        Form7.Show()
    End Sub

    Private Sub ПроверкаПрочностиБалки1гоКлассаToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Form1.Hide()
        frm003.Hide()
        Form4.Hide()
        Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 2
        Form3.MdiParent = Me
        Form3.Show()
    End Sub

    Private Sub ПроверкаПрочностиБалки2гоИ3гоКлассовToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        Form1.Hide()
        Form3.Hide()
        Form4.Hide()
        Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 3
        frm003.MdiParent = Me
        frm003.Show()
    End Sub

    ''' <summary>
    ''' Menu route to calculation 4; it does the same work as the "Узел8" tree branch, including the
    ''' three frmSechenie group boxes.
    ''' </summary>
    Private Sub ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ПроверкаПрочностиБистальнойБалки2гоКлассаToolStripMenuItem1.Click
        Form1.Hide()
        Form3.Hide()
        frm003.Hide()
        Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 4
        Form4.MdiParent = Me
        Form4.Show()
        frmSechenie.GroupBox1.Visible = False
        frmSechenie.GroupBox3.Visible = False
        frmSechenie.GroupBox4.Visible = False
    End Sub

    ''' <summary>
    ''' Menu route to calculation 5; it matches the "Узел6" tree branch.
    ''' </summary>
    Private Sub ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ПроверкаПрочностиСтенкиПодкрановойБалки7КИ8КToolStripMenuItem1.Click
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 5
        Form5.MdiParent = Me
        Form5.Show()
        frmSechenie.GroupBox3.Visible = False
    End Sub

    ''' <summary>
    ''' Menu route to calculation 6; it matches the "Узел7" tree branch.
    ''' </summary>
    Private Sub ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ПроверкаОбщейУстойчивостиБалки1гоКлассаToolStripMenuItem1.Click
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 6
        Form6.MdiParent = Me
        Form6.Show()
        frmSechenie.GroupBox4.Visible = False
        frmSechenie.GroupBox5.Visible = False
    End Sub

    ''' <summary>
    ''' Menu route to calculation 7; it matches the "Узел15" tree branch.
    ''' </summary>
    Private Sub ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ПроверкаОбщейУстойчивостиБалки2гоИ3гоКлассовToolStripMenuItem1.Click
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 7
        Form7.MdiParent = Me
        Form7.Show()
    End Sub

    ''' <summary>
    ''' Opens Form2 as a tool beside any open calculation, the same as the "Узел16" node.
    ''' </summary>
    Private Sub КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles КалькуляторОкраскиМеталлоконструкцийToolStripMenuItem.Click
        Form2.MdiParent = Me
        Form2.Show()
    End Sub

    Private Sub ЗакрытьВсеРасчетыToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ЗакрытьВсеРасчетыToolStripMenuItem.Click
        ' Always closes index 0 because MdiChildren is read again on every pass and a closed child
        ' drops out of it. The loop ends when the array is empty.
        While Me.MdiChildren.Count > 0
            Me.MdiChildren(0).Close()
        End While
    End Sub

    ''' <summary>
    ''' Opens the unit-conversion form as a tool, the same as the "Узел17" node.
    ''' </summary>
    Private Sub ПереводЕдиницИзмеренияToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПереводЕдиницИзмеренияToolStripMenuItem.Click
        frm_Perevod.MdiParent = Me
        frm_Perevod.Show()
    End Sub

    ''' <summary>
    ''' Menu route to calculation 8; it matches the "Узел9" tree branch.
    ''' </summary>
    Private Sub ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ПроверкаУстойчивостиСтенкиБалки1гоКлассаToolStripMenuItem1.Click
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 8
        Form8.MdiParent = Me
        Form8.Show()
    End Sub

    ''' <summary>
    ''' Menu route to calculation 9; it matches the "Узел10" tree branch.
    ''' </summary>
    Private Sub ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПроверкаУстойчивостиСтенкиБалки2гоИ3гоКлассовToolStripMenuItem.Click
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 9
        Form9.MdiParent = Me
        Form9.Show()
    End Sub

    ''' <summary>
    ''' Menu route to calculation 10; it matches the "Узел27" tree branch.
    ''' </summary>
    Private Sub РасчетРеберЖесткостиБалкиToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles РасчетРеберЖесткостиБалкиToolStripMenuItem.Click
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 10
        Form10.MdiParent = Me
        Form10.Show()
    End Sub

    ''' <summary>
    ''' Menu route to calculation 11; it matches the "Узел11" tree branch.
    ''' </summary>
    Private Sub ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ПроверкаУстойчивостиСжатогоПоясаБалкиToolStripMenuItem.Click
        If Form1.Visible = True Then Form1.Hide()
        If Form3.Visible = True Then Form3.Hide()
        If frm003.Visible = True Then frm003.Hide()
        If Form4.Visible = True Then Form4.Hide()
        If Form5.Visible = True Then Form5.Hide()
        If Form6.Visible = True Then Form6.Hide()
        If Form7.Visible = True Then Form7.Hide()
        If Form8.Visible = True Then Form8.Hide()
        If Form9.Visible = True Then Form9.Hide()
        If Form10.Visible = True Then Form10.Hide()
        If Form11.Visible = True Then Form11.Hide()
        NomerRascheta = 11
        Form11.MdiParent = Me
        Form11.Show()
    End Sub

    Private Sub РрооToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles РрооToolStripMenuItem.Click
        ' An XML literal is used as a multi-line string. Value returns the element's text with its
        ' line breaks kept, which the message box then displays.
        Dim code As XElement = <Code>Уважаемые пользователи!

Приходят вопросы о том, когда же программа получит очередное обновление. Хочу сообщить вам, что в настоящее время разработчик очень занят и не может работать над программой продуктивно.
Как только у разработчика будет свободное время, программа обязательно продолжит фомироваться и обновляться, пополняясь новыми расчетами. Процесс ни в коем случае не заброшен, а просто поставлен на паузу.

Спасибо за понимание!</Code>
        MsgBox(code.Value, MsgBoxStyle.Information, "Информация")
    End Sub
End Class
