''' <summary>
''' Checks the three database tools opened from the menu. The backup writes a dated copy into a
''' chosen folder and asks before overwriting one. The restore copies a backup over the working
''' database and refuses an archive it cannot extract. The compaction keeps the data and never grows
''' the file. Each tool form is opened through Programa.Usar, and Command25 is pressed after the
''' path goes into Text13.
''' </summary>
Public Class HerramientasTests

    Private Shared Sub Copiar(f As Global.EventosNet.Back, carpeta As String)
        f.Text13.Text = carpeta
        f.Command25.PerformClick()
    End Sub

    <Fact>
    Public Sub CopiaRestauraYCompactaLaBase()
        Programa.BorrarRegistro()
        Dim carpeta = Programa.CarpetaNueva("copias")
        Using p As New Programa()
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Garcia"})
            p.Usar(Of Global.EventosNet.Back)(p.Ventana.BackItem, Sub(f) Copiar(f, carpeta))
            ' Backups are named E- plus the day as ddMMyy, with the .accdb extension.
            Dim copia = IO.Path.Combine(carpeta, "E-" & Format(Now, "ddMMyy") & ".accdb")
            Assert.True(IO.File.Exists(copia))
            Assert.Contains("Archivo Copiado", p.Mensajes)

            ' An emptied copy shows whether the next backup overwrote it: answered No, the file
            ' keeps length 0; answered Yes, it is written again.
            p.Respuesta = DialogResult.No
            IO.File.WriteAllText(copia, "")
            p.Usar(Of Global.EventosNet.Back)(p.Ventana.BackItem, Sub(f) Copiar(f, carpeta))
            Assert.Contains(p.Mensajes, Function(m) m.StartsWith("El Archivo ya existe"))
            Assert.Equal(0, New IO.FileInfo(copia).Length)
            p.Respuesta = DialogResult.Yes
            p.Usar(Of Global.EventosNet.Back)(p.Ventana.BackItem, Sub(f) Copiar(f, carpeta))
            Assert.True(New IO.FileInfo(copia).Length > 0)

            ' A second client seeded after the backup proves the restore replaced the data: two
            ' clients before it, one after.
            Programa.Sembrar({"Clientes", "Id Cliente", 2, "Apellido", "Perez"})
            Assert.Equal(2, Programa.Clientes())
            p.Usar(Of Global.EventosNet.Rest)(p.Ventana.RestItem, Sub(f)
                                                                    f.Text13.Text = copia
                                                                    f.Command25.PerformClick()
                                                                End Sub)
            Assert.Contains("Archivo Restaurado", p.Mensajes)
            Assert.Equal(1, Programa.Clientes())
            ' An archive, its extension in capitals, goes to the extractor (absent here), not over the database.
            Dim archivo = IO.Path.Combine(carpeta, "E-" & Format(Now, "ddMMyy") & ".RAR")
            IO.File.WriteAllText(archivo, "Rar!")
            p.Usar(Of Global.EventosNet.Rest)(p.Ventana.RestItem, Sub(f)
                                                                    f.Text13.Text = archivo
                                                                    f.Command25.PerformClick()
                                                                End Sub)
            Assert.Contains("No se pudo restaurar el Archivo", p.Mensajes)
            Assert.Equal(1, Programa.Clientes())

            Dim base = IO.Path.Combine(Programa.Carpeta, "Eventos.accdb")
            Dim antes = New IO.FileInfo(base).Length
            p.Usar(Of Global.EventosNet.Compact)(p.Ventana.CompactItem, Sub(f) f.Command25.PerformClick())
            Assert.Contains("Se ha compactado satisfactoriamente la base de datos.", p.Mensajes)
            ' Compaction is judged by the file not growing and the client still being present.
            Assert.True(New IO.FileInfo(base).Length <= antes)
            Assert.Equal(1, Programa.Clientes())
        End Using
    End Sub
End Class
