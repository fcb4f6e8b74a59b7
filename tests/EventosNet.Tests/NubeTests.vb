''' <summary>
''' Round-trips the database through two local servers on the same folder. The upload goes over FTP
''' and the download comes back over HTTPS; both are Python processes on free loopback ports, killed
''' at the end. The program is pointed at them through its server configuration dialog. It uploads
''' once, is asked before an overwrite, then restores the uploaded copy over a changed database.
''' </summary>
Public Class NubeTests

    Private Shared Function PuertoLibre() As Integer
        ' Port 0 lets the system pick a free port, which is read back and released so a server can
        ' take it.
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim puerto = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return puerto
    End Function

    <Fact>
    Public Sub LaCopiaSubeAlServidorFtpYVuelveDesdeElServidorHttps()
        Programa.BorrarRegistro()
        Dim carpeta = Programa.CarpetaNueva("ftp")
        Dim puerto = PuertoLibre()
        Dim servidor = Programa.Ejecutar("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {puerto} -w -d {carpeta} -u salon -P clave")
        ' The same folder over HTTPS, with a certificate of its own that Mono is told to trust.
        ' Made once for this user and kept, so that Mono's store holds one certificate for 127.0.0.1.
        Dim certificados = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "eventosnet-pruebas")
        IO.Directory.CreateDirectory(certificados)
        Dim cert = IO.Path.Combine(certificados, "cert.pem"), clave = IO.Path.Combine(certificados, "key.pem")
        If Not IO.File.Exists(cert) Then
            Programa.Ejecutar("openssl", $"req -x509 -newkey rsa:2048 -nodes -keyout {clave} -out {cert} -days 3650 -subj /CN=127.0.0.1 -addext subjectAltName=IP:127.0.0.1").WaitForExit()
            Programa.Ejecutar("cert-sync", $"--user {cert}").WaitForExit()
        End If
        ' The script takes port, folder, certificate and key as its four arguments, in the order
        ' the command below passes them.
        IO.File.WriteAllText(IO.Path.Combine(certificados, "servir.py"),
            "import http.server, ssl, sys, os" & vbLf &
            "os.chdir(sys.argv[2])" & vbLf &
            "s = http.server.HTTPServer(('127.0.0.1', int(sys.argv[1])), http.server.SimpleHTTPRequestHandler)" & vbLf &
            "c = ssl.SSLContext(ssl.PROTOCOL_TLS_SERVER); c.load_cert_chain(sys.argv[3], sys.argv[4])" & vbLf &
            "s.socket = c.wrap_socket(s.socket, server_side=True)" & vbLf &
            "s.serve_forever()" & vbLf)
        Dim puertoHttps = PuertoLibre()
        Dim https = Programa.Ejecutar("/usr/bin/python3", $"{IO.Path.Combine(certificados, "servir.py")} {puertoHttps} {carpeta} {cert} {clave}")
        Try
            ' Gives both servers time to start listening before the program connects.
            Threading.Thread.Sleep(1500)
            Using p As New Programa()
                p.Usar(Of Global.EventosNet.ConfiguracionServidor)(p.Ventana.ConfiguracionServidorItem,
                    Sub(c)
                        c.servidorftp.Text = $"127.0.0.1:{puerto}"
                        c.usuarioftp.Text = "salon"
                        c.contraseñaftp.Text = "clave"
                        c.servidorhttp.Text = $"127.0.0.1:{puertoHttps}"
                        c.Button3.PerformClick()
                    End Sub)
                Dim nombre As String = Nothing
                ' Each upload waits up to 30 seconds, and the name the dialog proposes decides the
                ' file the FTP server receives.
                Dim subir = Sub() p.Usar(Of Global.EventosNet.BackUpenlaNube2)(p.Ventana.BackUpenlaNube2Item,
                                Sub(n)
                                    nombre = n.nombrearchup.Text
                                    n.Button1.PerformClick()
                                End Sub, 30)
                subir()
                Dim enServidor = IO.Path.Combine(carpeta, nombre & ".accdb")
                Assert.True(IO.File.Exists(enServidor), String.Join("|", p.Mensajes))
                ' The uploaded file must match the local database's byte count.
                Assert.Equal(New IO.FileInfo(IO.Path.Combine(Programa.Carpeta, "Eventos.accdb")).Length, New IO.FileInfo(enServidor).Length)
                Assert.Contains(p.Mensajes, Function(m) m.StartsWith("Subida completa"))
                ' The second upload finds the file already present, and Yes answers the overwrite
                ' question.
                p.Respuesta = DialogResult.Yes
                subir()
                Assert.Contains(p.Mensajes, Function(m) m.StartsWith("El archivo ya existe. Fecha del Archivo en Servidor: "))

                ' The copy was taken with no clients, so one client seeded now shows whether the
                ' download replaced the database.
                Programa.Sembrar({"Clientes", "Id Cliente", 9, "Apellido", "Nuevo"})
                Assert.Equal(1, Programa.Clientes())
                p.Usar(Of Global.EventosNet.BackUpenlaNube2)(p.Ventana.BackUpenlaNube2Item, Sub(n) n.Button2.PerformClick(), 30)
                Assert.Contains(p.Mensajes, Function(m) m.StartsWith("Descarga completa"))
                ' The download comes over HTTPS from the served folder and is restored; zero
                ' clients confirms the uploaded contents came back.
                Assert.True(p.Mensajes.Contains("¡Archivo Restaurado con Éxito!"), String.Join("|", p.Mensajes.Skip(4)))
                Assert.Equal(0, Programa.Clientes())
            End Using
        Finally
            If Not https.HasExited Then https.Kill()
            If Not servidor.HasExited Then servidor.Kill()
        End Try
    End Sub
End Class
