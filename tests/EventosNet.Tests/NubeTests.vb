Public Class NubeTests

    Private Shared Function PuertoLibre() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim puerto = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return puerto
    End Function

    <Fact>
    Public Sub LaCopiaSubeAlServidorFtpYAvisaAlRepetirla()
        Programa.BorrarRegistro()
        Dim carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "ftp" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(carpeta)
        Dim puerto = PuertoLibre()
        Dim servidor = Process.Start(New ProcessStartInfo("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {puerto} -w -d {carpeta} -u salon -P clave") With {.UseShellExecute = False, .RedirectStandardError = True})
        Try
            Threading.Thread.Sleep(1500)
            Using p As New Programa()
                p.Usar(Of Global.EventosNet.ConfiguracionServidor)(p.Ventana.ConfiguracionServidorItem,
                    Sub(c)
                        c.servidorftp.Text = $"127.0.0.1:{puerto}"
                        c.usuarioftp.Text = "salon"
                        c.contraseñaftp.Text = "clave"
                        c.servidorhttp.Text = $"127.0.0.1:{puerto}"
                        c.Button3.PerformClick()
                    End Sub)
                Dim nombre As String = Nothing
                Dim subir = Sub() p.Usar(Of Global.EventosNet.BackUpenlaNube2)(p.Ventana.BackUpenlaNube2Item,
                                Sub(n)
                                    nombre = n.nombrearchup.Text
                                    n.Button1.PerformClick()
                                End Sub, 30)
                subir()
                Dim enServidor = IO.Path.Combine(carpeta, nombre & ".accdb")
                Assert.True(IO.File.Exists(enServidor), String.Join("|", p.Mensajes))
                Assert.Equal(New IO.FileInfo(IO.Path.Combine(Programa.Carpeta, "Eventos.accdb")).Length, New IO.FileInfo(enServidor).Length)
                Assert.Contains(p.Mensajes, Function(m) m.StartsWith("Subida completa"))
                p.Respuesta = DialogResult.Yes
                subir()
                Assert.Contains(p.Mensajes, Function(m) m.StartsWith("El archivo ya existe. Fecha del Archivo en Servidor: "))
            End Using
        Finally
            If Not servidor.HasExited Then servidor.Kill()
        End Try
    End Sub
End Class
