Public Class HerramientasTests

    Private Shared Function Clientes() As Integer
        Dim ds As New Global.EventosNet.EventosDataSet
        Return New Global.EventosNet.EventosDataSetTableAdapters.ClientesTableAdapter().Fill(ds.Clientes)
    End Function

    ''' <summary>Opens the tool from the administrator's menu and clicks its Command25.</summary>
    Private Shared Sub Usar(p As Programa, item As ToolStripMenuItem, preparar As Action(Of Form))
        Dim hecho = False
        p.Responder = Function(f)
                          If Not TypeOf f Is Global.EventosNet.Back AndAlso Not TypeOf f Is Global.EventosNet.Rest AndAlso Not TypeOf f Is Global.EventosNet.Compact Then Return False
                          preparar(f)
                          CallByName(CallByName(f, "Command25", CallType.Get), "PerformClick", CallType.Method)
                          If f.Visible Then f.Close()
                          hecho = True
                          Return True
                      End Function
        item.PerformClick()
        p.Esperar(Function() hecho)
    End Sub

    <Fact>
    Public Sub CopiaRestauraYCompactaLaBase()
        Programa.BorrarRegistro()
        Dim carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "copias" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(carpeta)
        Using p As New Programa()
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Garcia"})
            Usar(p, p.Ventana.BackItem, Sub(f) CType(f, Global.EventosNet.Back).Text13.Text = carpeta)
            Dim copia = IO.Path.Combine(carpeta, "E-" & Format(Now, "ddMMyy") & ".accdb")
            Assert.True(IO.File.Exists(copia))
            Assert.Contains("Archivo Copiado", p.Mensajes)

            p.Respuesta = DialogResult.No
            IO.File.WriteAllText(copia, "")
            Usar(p, p.Ventana.BackItem, Sub(f) CType(f, Global.EventosNet.Back).Text13.Text = carpeta)
            Assert.Contains(p.Mensajes, Function(m) m.StartsWith("El Archivo ya existe"))
            Assert.Equal(0, New IO.FileInfo(copia).Length)
            p.Respuesta = DialogResult.Yes
            Usar(p, p.Ventana.BackItem, Sub(f) CType(f, Global.EventosNet.Back).Text13.Text = carpeta)
            Assert.True(New IO.FileInfo(copia).Length > 0)

            Programa.Sembrar({"Clientes", "Id Cliente", 2, "Apellido", "Perez"})
            Assert.Equal(2, Clientes())
            Usar(p, p.Ventana.RestItem, Sub(f) CType(f, Global.EventosNet.Rest).Text13.Text = copia)
            Assert.Contains("Archivo Restaurado", p.Mensajes)
            Assert.Equal(1, Clientes())

            Dim base = IO.Path.Combine(Programa.Carpeta, "Eventos.accdb")
            Dim antes = New IO.FileInfo(base).Length
            Usar(p, p.Ventana.CompactItem, Sub(f)
                                               End Sub)
            Assert.Contains("Se ha compactado satisfactoriamente la base de datos.", p.Mensajes)
            Assert.True(New IO.FileInfo(base).Length <= antes)
            Assert.Equal(1, Clientes())
        End Using
    End Sub
End Class
