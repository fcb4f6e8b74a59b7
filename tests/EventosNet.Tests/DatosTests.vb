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

Public Class PagosTests

    <Fact>
    Public Sub ABMPagosTomaElEventoDeItemSelYGuarda()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Programa.Sembrar({"Eventos", "Id Evento", 4, "Tipo Evento", "Cumpleaños", "Fecha Evento", #3/10/2027#})
            p.Ventana.ABMPagosItem.PerformClick()
            Dim f = Global.EventosNet.My.Forms.ABMPagos
            p.Clic(f.BindingNavigatorAddNewItem)
            Assert.Equal("1", f.IdTextBox.Text)
            p.Responder = Function(d)
                              Dim sel = TryCast(d, Global.EventosNet.ItemSel)
                              If sel Is Nothing OrElse sel.DataGrid1.RowCount = 0 Then Return False
                              p.Clic(sel.DataGrid1, sel.DataGrid1.GetCellDisplayRectangle(0, 0, False).Location + New Size(5, 5))
                              Return True
                          End Function
            f.Button6.PerformClick()
            Assert.Equal("4", f.Id_EventoTextBox.Text)
            f.PagoTextBox.Text = "1500"
            f.PagosBindingNavigatorSaveItem.PerformClick()
            Assert.Contains("Pago Guardado", p.Mensajes)
            f.Close()
            p.Ventana.ABMPagosItem.PerformClick()
            f = Global.EventosNet.My.Forms.ABMPagos
            Dim fila = f.EventosDataSet.Pagos.Rows(0)
            Assert.Equal({1, 4, 1500D}, {fila("Id Pago"), fila("Id Evento"), fila("Pago")})
        End Using
    End Sub
End Class

Public Class ItemSelTests

    <Fact>
    Public Sub FiltraClientesPorPalabrasYPorCodigo()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Garcia", "Nombre", "Juan"},
                             {"Clientes", "Id Cliente", 2, "Apellido", "Gomez", "Nombre", "Ana"},
                             {"Clientes", "Id Cliente", 12, "Apellido", "Perez", "Nombre", "Juana"})
            Global.EventosNet.inicio.Sel = 1
            Dim f As New Global.EventosNet.ItemSel
            f.Show()
            Assert.Equal(3, f.DataGrid1.RowCount)
            f.Text1.Text = "gar ju"
            Assert.Equal(1, f.DataGrid1.RowCount)
            Assert.Equal("Garcia Juan", f.DataGrid1.Rows(0).Cells("Apellido y Nombre").Value)
            f.CheckBox1.Checked = True
            f.Text1.Text = "juan"
            Assert.Equal(2, f.DataGrid1.RowCount)
            f.PorCodigo.Checked = True
            f.Text1.Text = "1"
            Assert.Equal({1, 12}, f.DataGrid1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("Id Cliente").Value)).ToArray())
            f.Close()
        End Using
    End Sub
End Class
