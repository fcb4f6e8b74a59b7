Public Class DatosTests

    <Fact>
    Public Sub ABMEventosAgregaConElSiguienteIdYGuarda()
        Programa.BorrarRegistro()
        Using p As New Programa()
            p.Ventana.ABMEventosItem.PerformClick()
            Dim f = Global.EventosNet.My.Forms.ABMEventos
            p.Clic(f.BindingNavigatorAddNewItem)
            Assert.Equal("1", f.IdTextBox.Text)
            f.Id_ClienteTextBox.Text = "7"
            f.Tipo_EventoTextBox.Text = "Casamiento"
            f.EventosBindingNavigatorSaveItem.PerformClick()
            Assert.Contains("Evento Guardado", p.Mensajes)
            p.Clic(f.BindingNavigatorAddNewItem)
            Assert.Equal("2", f.IdTextBox.Text)
            f.Close()
            p.Ventana.ABMEventosItem.PerformClick()
            f = Global.EventosNet.My.Forms.ABMEventos
            Assert.Equal(1, f.EventosDataSet.Eventos.Rows.Count)
            Assert.Equal("Casamiento", f.EventosDataSet.Eventos.Rows(0)("Tipo Evento"))
            Assert.Equal(7, f.EventosDataSet.Eventos.Rows(0)("Id Cliente"))
        End Using
    End Sub
End Class
