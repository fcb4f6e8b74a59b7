''' <summary>
''' Form that offers three actions: open a website, close itself, or compose a support message from
''' its name, locality, country and comment boxes and hand it to the default mail program as a
''' mailto link.
''' </summary>
Public Class Consulta


    Private Sub Command4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Click
        System.Diagnostics.Process.Start("https://www.softwarehouse.example")
    End Sub


    Public Sub EnviarMail()

        ' Any exception while building or starting the link, such as no registered mail handler,
        ' is shown in a message box instead of propagating to the button handler.
        Try
            Dim LinkEmail As String
            Dim Destinatario As String = "mailto:soporte@softwarehouse.example"
            Dim AsuntoEmail As String = "Consulta o Comentario"
            Dim CuerpoEmail As String = "Nuevo Usuario EventosNet, Versión: " & My.Application.Info.Version.ToString & vbCrLf &
                                    " NOMBRE: " & nombres.Text & vbCrLf & " localidad: " & localidad.Text & vbCrLf &
                                    " Provincia/Pais: " & pais.Text & vbCrLf &
                                    "  Comentario: " & comentario.Text

            Dim AdjuntoEmail As String = ""

            ' Uri.EscapeDataString percent-encodes the subject and body so spaces, accented
            ' letters and the vbCrLf line breaks survive inside the query string.
            LinkEmail = Destinatario & "?subject=" & Uri.EscapeDataString(AsuntoEmail) & "&body=" & Uri.EscapeDataString(CuerpoEmail) &
                        "&Attachment=" & AdjuntoEmail
            Process.Start(LinkEmail)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        EnviarMail()
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

End Class
