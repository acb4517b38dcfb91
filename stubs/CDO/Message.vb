' Заглушка (stand-in) COM-объекта CDO.Message: настоящий CDO - компонент Windows, и почтового сервера
' отсюда не достать. CreateObject("CDO.Message") под Mono создает этот класс по его ProgId, если CDO.dll
' лежит рядом с программой. Есть только члены, которые вызывает программа. Send не обращается к
' серверу smtp: он кладет составленное письмо (заголовки и текст в кодировке BodyPart.Charset)
' файлом .eml в папку, которую называет переменная окружения CDO_PAPKA.
<System.Runtime.InteropServices.ProgId("CDO.Message")>
Public Class Message
    Public ReadOnly Property BodyPart As New BodyPart
    Public ReadOnly Property Configuration As New Configuration
    Public Property [To] As String
    Public Property From As String
    Public Property Subject As String
    Public Property TextBody As String

    Public Sub Send()
        Dim Papka As String = Environment.GetEnvironmentVariable("CDO_PAPKA")
        Dim Pismo As String = "From: " & From & vbCrLf &
                              "To: " & [To] & vbCrLf &
                              "Subject: " & Subject & vbCrLf &
                              "Date: " & DateTime.UtcNow.ToString("R") & vbCrLf &
                              "MIME-Version: 1.0" & vbCrLf &
                              "Content-Type: text/plain; charset=""" & BodyPart.Charset & """" & vbCrLf &
                              "Content-Transfer-Encoding: 8bit" & vbCrLf &
                              vbCrLf & TextBody & vbCrLf
        System.IO.Directory.CreateDirectory(Papka)
        System.IO.File.WriteAllText(System.IO.Path.Combine(Papka, DateTime.Now.ToString("yyyyMMdd-HHmmss-") & Guid.NewGuid().ToString("N") & ".eml"),
                                    Pismo, System.Text.Encoding.GetEncoding(BodyPart.Charset))
    End Sub
End Class

Public Class BodyPart
    Public Property Charset As String = "us-ascii"
End Class

Public Class Configuration
    Public ReadOnly Property Fields As New Fields
End Class

Public Class Fields
    Private ReadOnly Znacheniya As New Dictionary(Of String, Object)

    Default Public Property Item(ByVal Imya As String) As Object
        Get
            Return Znacheniya(Imya)
        End Get
        Set(ByVal value As Object)
            Znacheniya(Imya) = value
        End Set
    End Property

    Public Sub Update()
    End Sub
End Class
