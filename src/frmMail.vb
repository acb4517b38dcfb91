''' <summary>
''' Sends the user's subject and text to a fixed recipient through a late-bound CDO message over
''' authenticated SMTP with SSL, taking the SMTP login from application settings. The form closes
''' after a successful send or when Button2 is pressed; a failed send leaves it open.
''' </summary>
Public Class frmMail

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'МЕТОД ОТПРАВКИ СООБЩЕНИЙ (как при обновлении в MDIParent1; адрес отправителя - в тексте письма)
        Const schema As String = "http://schemas.microsoft.com/cdo/configuration/"
        Try
            Dim mail = CreateObject("CDO.Message")
            mail.BodyPart.Charset = "windows-1251"
            With mail
                .To = "author@mail.example"
                .From = "updates@mail.example"
                .Subject = TextBox2.Text
                ' The From address is fixed, so the address typed into TextBox1 is placed in the
                ' body ahead of the message text.
                .TextBody = "Адрес отправителя: " & TextBox1.Text & vbNewLine & vbNewLine & TextBox3.Text
                With .Configuration.Fields
                    ' Value 2 sends over the network to the configured SMTP server. Update commits
                    ' these fields and must run before Send.
                    .Item(schema & "sendusing") = 2
                    .Item(schema & "smtpserver") = "smtp.mail.ru"
                    .Item(schema & "smtpauthenticate") = 1
                    .Item(schema & "smtpserverport") = 465
                    .Item(schema & "sendusername") = My.Settings.Pochta_Polzovatel
                    .Item(schema & "sendpassword") = My.Settings.Pochta_Parol
                    .Item(schema & "smtpusessl") = True
                    .Item(schema & "smtpconnectiontimeout") = 60
                    .Update()
                End With
                .Send()  'отправка почты
            End With
            MsgBox("Письмо отправлено автору.", MsgBoxStyle.Information, "Письмо автору")
            Me.Close()
        Catch
            MsgBox("Письмо не отправлено. Проверьте подключение к интернету и повторите попытку.", MsgBoxStyle.Critical, "Письмо автору")
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
