''' <summary>
''' Starts the program on a cleared registry and checks the first run: an MDI window with four
''' menus, no message boxes, a stored configuration setting, administrator mode, and the program
''' folder as the data path.
''' </summary>
Public Class InicioTests

    <Fact>
    Public Sub ElPrimerInicioRegistraLaPruebaYMuestraElMenu()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Assert.True(p.Ventana.IsMdiContainer)
            Assert.Equal({"Eventos", "Consultas", "Herramientas", "Ayuda"}, p.Ventana.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
            Assert.Equal("", String.Join("|", p.Mensajes))
            Assert.NotEqual("", GetSetting("ENCfg", "ENCfg", "Config", ""))
            Assert.True(Global.EventosNet.inicio.ModoAdministrador)
            Assert.True(p.Ventana.PassFrmItem.Enabled)
            Assert.Equal(Programa.Carpeta, Global.EventosNet.inicio.PathArchivo)
        End Using
    End Sub
End Class
