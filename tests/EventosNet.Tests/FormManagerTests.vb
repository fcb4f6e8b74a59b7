Public Class FormManagerTests

    ''' <summary>Opens FormManager as the monthly calendar does, on day 15 of next month, and
    ''' hands it to trabajo; then gives back the text of that day's cell.</summary>
    Private Shared Function DesdeElCalendario(p As Programa, trabajo As Action(Of Global.EventosNet.FormManager)) As String
        Dim mes = New Date(Now.Year, Now.Month, 1).AddMonths(1)
        p.Respuesta = DialogResult.Yes
        p.Ventana.CalendarioAnualItem.PerformClick()
        Dim anual = Global.EventosNet.My.Forms.CalendarioAnual
        Dim celda As String = Nothing
        p.Responder = Function(f)
                          Dim gestor = TryCast(f, Global.EventosNet.FormManager)
                          If gestor IsNot Nothing Then
                              trabajo(gestor)
                              Return True
                          End If
                          Dim mensual = TryCast(f, Global.EventosNet.FrmCalendar)
                          If mensual Is Nothing Then Return False
                          Dim cal = mensual.WinCalendar1
                          Dim i = Array.FindIndex(cal.LabelArray, Function(l) l.Text = "15")
                          p.Clic(cal.TextBoxArray(i), New Point(10, 10))
                          p.Esperar(Function() Not Application.OpenForms.OfType(Of Global.EventosNet.FormManager).Any())
                          celda = cal.TextBoxArray(i).Text
                          mensual.Close()
                          Return True
                      End Function
        Dim etiqueta = anual.JrCalendar2.LabelArray.First(Function(l) l.Text = "15")
        p.Clic(etiqueta, New Point(etiqueta.Width \ 2, etiqueta.Height \ 2))
        p.Esperar(Function() celda IsNot Nothing)
        Return celda
    End Function

    Private Shared Sub SembrarEvento()
        Dim dia = New Date(Now.Year, Now.Month, 15).AddMonths(1)
        Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Lopez", "Nombre", "Ana"},
                         {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Tipo Evento", "Boda", "Estado", "Reservado", "Fecha Evento", dia, "Hora Evento", dia.AddHours(21)})
    End Sub

    <Fact>
    Public Sub ElEventoElegidoEnElCalendarioRecalculaSuTotal()
        Programa.BorrarRegistro()
        Using p As New Programa()
            SembrarEvento()
            Dim total As New List(Of String), apellido As String = Nothing
            Dim celda = DesdeElCalendario(p,
                Sub(f)
                    apellido = f.ApellidoTextBox.Text
                    f.MayoresTextBox.Text = "100"
                    f.Precio_MayoresTextBox.Text = "50"
                    f.MenoresTextBox.Text = "20"
                    f.Precio_MenoresTextBox.Text = "25"
                    f.Precio_SalonTextBox.Text = "1000"
                    total.Add(f.Precio_Total_PersonasTextBox.Text)
                    total.Add(f.TotalTextBox.Text)
                    f.DialogResult = DialogResult.Cancel
                End Sub)
            Assert.Equal("Lopez", apellido)
            Assert.Equal({"5500", "6500"}, total.ToArray())
            Assert.Contains("Boda", celda)
        End Using
    End Sub

    <Fact>
    Public Sub LosPagosBajanElSaldoYSeRechazaUnImporteVacio()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Lopez"},
                             {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Fecha Evento", Now.Date, "Precio Salon", 6500D, "Total", 6500D})
            Dim saldos As New List(Of String)
            p.Responder = Function(d)
                              Dim f = TryCast(d, Global.EventosNet.FormManager)
                              If f Is Nothing Then Return False
                              saldos.Add(f.SaldoTextBox.Text)
                              f.Pago.Text = ""
                              f.cmdPago.PerformClick()
                              For Each monto In {"2000", "500"}
                                  f.Pago.Text = monto
                                  f.cmdPago.PerformClick()
                                  saldos.Add(f.SaldoTextBox.Text)
                              Next
                              f.NotaTextBox.Text = "Mesa dulce"
                              f.cmdUpdate.PerformClick()
                              Return True
                          End Function
            ' As the monthly calendar opens it for a day with an event.
            Global.EventosNet.inicio.IDEvento = 1
            Dim resultado As DialogResult
            Using f As New Global.EventosNet.FormManager
                resultado = f.ShowDialog()
            End Using
            Assert.Equal(DialogResult.OK, resultado)
            Assert.Contains("Ingrese un importe válido para el pago", p.Mensajes)
            Assert.Equal({"6500", "4500", "4000"}, saldos.ToArray())
            Using g As New Global.EventosNet.FormManager
                g.Show()
                Assert.Equal("2500", g.Pagado.Text)
                Assert.Equal("4000", g.SaldoTextBox.Text)
                Assert.Equal("Mesa dulce", g.NotaTextBox.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub UnClienteYUnEventoNuevosSeGuardanConSusIds()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Dim ids As New List(Of String)
            p.Responder = Function(d)
                              Dim f = TryCast(d, Global.EventosNet.FormManager)
                              If f Is Nothing Then Return False
                              Programa.Pulsar(f.BindingNavigatorAddNewItem)
                              ids.Add(f.Id_ClienteTextBox.Text)
                              f.ApellidoTextBox.Text = "Lopez"
                              f.ClientesBindingNavigatorSaveItem.PerformClick()
                              Programa.Pulsar(f.ToolStripButton1)
                              ids.Add(f.IdTextBox.Text)
                              ids.Add(f.Id_ClienteTextBox1.Text)
                              f.Tipo_EventoComboBox.Text = "Boda"
                              f.ToolStripButton7.PerformClick()
                              f.DialogResult = DialogResult.Cancel
                              Return True
                          End Function
            Global.EventosNet.inicio.IDEvento = 0
            Global.EventosNet.inicio.FechaSeleccionada = New Date(2027, 3, 10)
            Using f As New Global.EventosNet.FormManager
                f.ShowDialog()
            End Using
            Assert.Equal({"1", "1", "1"}, ids.ToArray())
            Dim ds As New Global.EventosNet.EventosDataSet
            Call New Global.EventosNet.EventosDataSetTableAdapters.EventosTableAdapter().Fill(ds.Eventos)
            Assert.Equal(1, ds.Eventos.Rows.Count)
            Assert.Equal({1, 1, "Boda", New Date(2027, 3, 10)}, {ds.Eventos.Rows(0)("Id Evento"), ds.Eventos.Rows(0)("Id Cliente"), ds.Eventos.Rows(0)("Tipo Evento"), CDate(ds.Eventos.Rows(0)("Fecha Evento")).Date})
        End Using
    End Sub
End Class
