''' <summary>
''' Shows the running application's version and offers two ways to get the EventosNet zip: Button1
''' opens the download link in the default browser, while Command3 downloads it to the desktop
''' through Download and reports the elapsed time or the error in a message box.
''' </summary>
Public Class Versiones

    Private DirLocal As String = My.Computer.FileSystem.SpecialDirectories.Desktop
    ''' <summary>
    ''' Field initializers run in order, so DirLocal is already set when this path is built.
    ''' </summary>
    Private ArchivoDestino As String = DirLocal + "\EventosNet.zip"
    Private archivoHTTP As String = "http://descargas.example/EventosNet.zip"

    Private Sub Versiones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        LabelVersion.Text = String.Format("Versión Actual: {0}", My.Application.Info.Version.ToString)

        brwWebBrowser.Refresh()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Process.Start("http://descargas.example/EventosNet.zip")
    End Sub

    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        Call Download(archivoHTTP)
    End Sub

    Private Sub Download(ByRef archivoHTTP As String)
        On Error GoTo ErrorDescarga

        ' Integer truncates Timer's fractional seconds, so an elapsed 125 seconds reports 2 min. 5
        ' seg.
        Dim Start As Integer

        ' The download shows progress UI, times out after 500 ms and overwrites any existing file.
        If DirLocal <> "" Then
            ' Inicia el conteo de tiempo.
            Start = DateAndTime.Timer

            'Descarga el archivo
            My.Computer.Network.DownloadFile(New Uri(archivoHTTP), ArchivoDestino, "", "", True, 500, True)

            ' Finaliza el conteo de tiempo.
            MsgBox("Descarga completa en: " & Format((DateAndTime.Timer - Start) \ 60, "0") & " min. " & Format((DateAndTime.Timer - Start) Mod 60, "0") & " seg.")
        End If
        ' Without this exit, a successful download would fall into the error message.
        Exit Sub
ErrorDescarga:
        MsgBox("Error en la descarga: " & Err.Description)
    End Sub
End Class
