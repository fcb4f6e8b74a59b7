''' <summary>
''' Drive the data-entry forms and the ItemSel picker as a user would, and check what reaches the
''' stored tables. The cases are rows added one after another, a form opened on two saved rows, an
''' emptied price stored empty, payments tied to the event picked in ItemSel, and clients filtered
''' by words or by code. Elegir builds the callback that answers ItemSel with a click on a given
''' row, shared by DatosTests and PagosTests. Recorrer checks a form's navigator, grid and id box
''' together. Each test calls BorrarRegistro, seeds what it needs and reopens forms to read what was
''' saved.
''' </summary>
Public Class DatosTests

    ''' <summary>ItemSel's list answered with a click on its row fila.</summary>
    Friend Shared Function Elegir(p As Programa, fila As Integer) As Func(Of Form, Boolean)
        Return Function(d)
                   Dim sel = TryCast(d, Global.EventosNet.ItemSel)
                   ' Returns False until ItemSel shows more than fila rows, so a list still
                   ' filling is not clicked.
                   If sel Is Nothing OrElse sel.DataGrid1.RowCount <= fila Then Return False
                   ' Clicks 5 pixels inside the top-left corner of the row's first cell.
                   p.Clic(sel.DataGrid1, sel.DataGrid1.GetCellDisplayRectangle(0, fila, False).Location + New Size(5, 5))
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub ABMEventosAgregaDosEventosUnoTrasOtroYLosEncuentra()
        Programa.BorrarRegistro()
        Using p As New Programa()
            p.Ventana.ABMEventosItem.PerformClick()
            Dim f = Global.EventosNet.My.Forms.ABMEventos
            For Each evento In {"Casamiento", "Bautismo"}
                p.Clic(f.BindingNavigatorAddNewItem)
                f.Tipo_EventoTextBox.Text = evento
                f.Id_ClienteTextBox.Text = "7"
                f.EventosBindingNavigatorSaveItem.PerformClick()
            Next
            ' After two saves, the current row is the second one, with Id 2.
            Assert.Equal({"2", "2"}, {f.IdTextBox.Text, f.BindingNavigatorPositionItem.Text})
            ' The grid: the two events and its line for a new one.
            Assert.Equal(3, f.EventosDataGridView.RowCount)
            p.Clic(f.BindingNavigatorMoveFirstItem)
            p.Clic(f.BindingNavigatorMoveLastItem)
            ' Moving to the first and last rows adds no messages beyond the two saves.
            Assert.Equal({"Evento Guardado", "Evento Guardado"}, p.Mensajes.ToArray())
            p.Responder = Elegir(p, 0)
            f.BtnBuscar.PerformClick()
            Assert.Equal({"1", "Casamiento"}, {f.IdTextBox.Text, f.Tipo_EventoTextBox.Text})
            f.Close()
            p.Ventana.ABMEventosItem.PerformClick()
            f = Global.EventosNet.My.Forms.ABMEventos
            ' The reopened form's dataset holds both rows with the Id Cliente that was typed.
            Assert.Equal({"1 Casamiento 7", "2 Bautismo 7"}, f.EventosDataSet.Eventos.Rows.Cast(Of DataRow).Select(Function(r) $"{r("Id Evento")} {r("Tipo Evento")} {r("Id Cliente")}").ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ABMEventosYABMPagosAbrenSobreDosFilasGuardadas()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Programa.Sembrar({"Eventos", "Id Evento", 1, "Tipo Evento", "Boda", "Precio Mayores", 100D}, {"Eventos", "Id Evento", 2, "Tipo Evento", "Cumple"},
                             {"Pagos", "Id Pago", 1, "Id Evento", 1, "Pago", 500D}, {"Pagos", "Id Pago", 2, "Id Evento", 2, "Pago", 700D})
            p.Ventana.ABMEventosItem.PerformClick()
            Dim f = Global.EventosNet.My.Forms.ABMEventos
            Recorrer(p, f.EventosBindingNavigator, f.EventosDataGridView, f.IdTextBox)
            ' A price box emptied by its keys saves its column empty, as on Windows.
            p.Clic(f.Precio_MayoresTextBox, New Point(40, 5))
            p.Teclas("key End BackSpace BackSpace BackSpace")
            f.EventosBindingNavigatorSaveItem.PerformClick()
            ' A new dataset, filled through its own adapter, reads what was saved, not what the
            ' form holds.
            Dim ds As New Global.EventosNet.EventosDataSet
            Call New Global.EventosNet.EventosDataSetTableAdapters.EventosTableAdapter().Fill(ds.Eventos)
            Assert.True(IsDBNull(ds.Eventos.Rows(0)("Precio Mayores")))
            p.Ventana.ABMPagosItem.PerformClick()
            Dim g = Global.EventosNet.My.Forms.ABMPagos
            Recorrer(p, g.PagosBindingNavigator, g.PagosDataGridView, g.IdTextBox)
        End Using
    End Sub

    ''' <summary>A form opened on two saved rows shows the first in its navigator, its grid and its
    ''' boxes; the navigator's buttons go to the last row and back to the first, adding none.</summary>
    Private Shared Sub Recorrer(p As Programa, navegador As BindingNavigator, rejilla As DataGridView, id As TextBox)
        ' Position, the last word of the count text, grid rows and id. For example, "1 2 3 1" is
        ' row 1 of 2, with the grid's line for a new row as its third.
        Dim estado = Function() $"{navegador.PositionItem.Text} {navegador.CountItem.Text.Split(" "c).Last()} {rejilla.RowCount} {id.Text}"
        Assert.Equal("1 2 3 1", estado())
        p.Clic(navegador.MoveLastItem)
        Assert.Equal("2 2 3 2", estado())
        p.Clic(navegador.MoveFirstItem)
        Assert.Equal("1 2 3 1", estado())
    End Sub
End Class

Public Class PagosTests

    <Fact>
    Public Sub ABMPagosAgregaDosPagosConElEventoDeItemSel()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Programa.Sembrar({"Eventos", "Id Evento", 4, "Tipo Evento", "Cumpleaños", "Fecha Evento", #3/10/2027#},
                             {"Eventos", "Id Evento", 5, "Tipo Evento", "Boda", "Fecha Evento", #4/10/2027#})
            p.Ventana.ABMPagosItem.PerformClick()
            Dim f = Global.EventosNet.My.Forms.ABMPagos
            ' Each pair is the amount typed and the ItemSel row clicked for its event.
            For Each pago In {("1500", 0), ("700", 1)}
                p.Clic(f.BindingNavigatorAddNewItem)
                ' The responder is set before Button6 so that it answers the ItemSel the button
                ' opens.
                p.Responder = DatosTests.Elegir(p, pago.Item2)
                f.Button6.PerformClick()
                f.PagoTextBox.Text = pago.Item1
                f.PagosBindingNavigatorSaveItem.PerformClick()
            Next
            Assert.Equal({"Pago Guardado", "Pago Guardado"}, p.Mensajes.ToArray())
            f.Close()
            p.Ventana.ABMPagosItem.PerformClick()
            f = Global.EventosNet.My.Forms.ABMPagos
            ' Row 0 of ItemSel gave event 5 and row 1 gave event 4, and each saved payment has a
            ' date even though none was typed.
            Assert.Equal({"1 5 1500 True", "2 4 700 True"}, f.EventosDataSet.Pagos.Rows.Cast(Of DataRow).Select(Function(r) $"{r("Id Pago")} {r("Id Evento")} {r("Pago")} {TypeOf r("Fecha Pago") Is Date}").ToArray())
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
            ' Sel = 1 is set before ItemSel is created, so it lists clients, as the assertions on
            ' their columns expect.
            Global.EventosNet.inicio.Sel = 1
            Dim f As New Global.EventosNet.ItemSel
            f.Show()
            Assert.Equal(3, f.DataGrid1.RowCount)
            ' Both words must match, so "gar ju" keeps only Garcia Juan.
            f.Text1.Text = "gar ju"
            Assert.Equal(1, f.DataGrid1.RowCount)
            Assert.Equal("Garcia Juan", f.DataGrid1.Rows(0).Cells("Apellido y Nombre").Value)
            f.CheckBox1.Checked = True
            ' With CheckBox1 checked, "juan" keeps two rows, Juan and Juana.
            f.Text1.Text = "juan"
            Assert.Equal(2, f.DataGrid1.RowCount)
            f.PorCodigo.Checked = True
            ' By code, "1" matches ids 1 and 12 but not 2.
            f.Text1.Text = "1"
            Assert.Equal({1, 12}, f.DataGrid1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("Id Cliente").Value)).ToArray())
            f.Close()
        End Using
    End Sub
End Class
