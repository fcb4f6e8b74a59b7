''' <summary>
''' Drives the event manager the way a user reaches it from the calendars. DesdeElCalendario opens
''' the annual calendar and clicks a day. The monthly calendar's cell then opens FormManager, each
''' test's work runs on that form, and the helper returns the cell's text once the manager has
''' closed. The tests create clients, events and payments through the form. They then reread what
''' was saved, either through the program's table adapters or by opening FormManager again on a
''' chosen IDEvento. Every test first clears the registry settings and works on the blank database
''' Programa copies in, so the expected ids start at 1.
''' </summary>
Public Class FormManagerTests

    ''' <summary>Opens FormManager as the monthly calendar does, on that day of next month, and
    ''' hands it to trabajo; then gives back the text of that day's cell.</summary>
    Private Shared Function DesdeElCalendario(p As Programa, trabajo As Action(Of Global.EventosNet.FormManager), Optional dia As Integer = 15) As String
        Dim mes = New Date(Now.Year, Now.Month, 1).AddMonths(1)
        ' Message boxes met from here on are answered Yes, and this setting stays in force after
        ' the helper returns.
        p.Respuesta = DialogResult.Yes
        p.Ventana.CalendarioAnualItem.PerformClick()
        ' The annual calendar is read through My.Forms, the project's default instance of that
        ' form.
        Dim anual = Global.EventosNet.My.Forms.CalendarioAnual
        Dim celda As String = Nothing
        ' Responder is offered each modal form the timer finds. True keeps the form marked as
        ' answered so it is not handed over again, and False lets a later tick offer it once more.
        p.Responder = Function(f)
                          Dim gestor = TryCast(f, Global.EventosNet.FormManager)
                          If gestor IsNot Nothing Then
                              ' trabajo must leave FormManager closed, for example through
                              ' cmdUpdate, since the monthly branch below waits up to ten seconds
                              ' for no FormManager to remain open.
                              trabajo(gestor)
                              Return True
                          End If
                          Dim mensual = TryCast(f, Global.EventosNet.FrmCalendar)
                          If mensual Is Nothing Then Return False
                          Dim cal = mensual.WinCalendar1
                          ' The cell is found by its day-number label. A missing day gives -1 and
                          ' the indexing throws; Atender records that in Errores, and Dispose then
                          ' fails the test.
                          Dim i = Array.FindIndex(cal.LabelArray, Function(l) l.Text = CStr(dia))
                          ' A real mouse click inside the day's box opens FormManager. The Esperar
                          ' that follows pumps messages, so the timer hands the new form to this
                          ' same Responder while this call is still running.
                          p.Clic(cal.TextBoxArray(i), New Point(10, 10))
                          p.Esperar(Function() Not Application.OpenForms.OfType(Of Global.EventosNet.FormManager).Any())
                          ' Read only after the manager has closed, so the cell shows what was
                          ' saved, such as the event type asserted by the first test.
                          celda = cal.TextBoxArray(i).Text
                          mensual.Close()
                          Return True
                      End Function
        ' The first label whose text is the day, clicked at its centre.
        Dim etiqueta = anual.JrCalendar2.LabelArray.First(Function(l) l.Text = CStr(dia))
        p.Clic(etiqueta, New Point(etiqueta.Width \ 2, etiqueta.Height \ 2))
        ' celda stays Nothing until the monthly branch has run, so this wait covers the whole trip
        ' through both calendars and FormManager.
        p.Esperar(Function() celda IsNot Nothing)
        Return celda
    End Function

    <Fact>
    Public Sub UnEventoNuevoDelCalendarioGuardaClienteTotalesYPagos()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Dim ids, totales, saldos As New List(Of String)
            Dim celda = DesdeElCalendario(p,
                Sub(f)
                    ' Pulsar gives Click and then MouseUp without moving the pointer. The new
                    ' client's id read next is expected to be 1 on the blank database.
                    Programa.Pulsar(f.BindingNavigatorAddNewItem)
                    ids.Add(f.Id_ClienteTextBox.Text)
                    f.ApellidoTextBox.Text = "Lopez"
                    f.NombreTextBox.Text = "Ana"
                    f.ClientesBindingNavigatorSaveItem.PerformClick()
                    ' After this button the event fields hold the new event's id, its client's id
                    ' and the day clicked, all collected for the assertion.
                    Programa.Pulsar(f.ToolStripButton1)
                    ids.Add(f.IdTextBox.Text)
                    ids.Add(f.Id_ClienteTextBox1.Text)
                    ids.Add(f.FechaEventoDateTimePicker.Value.ToShortDateString())
                    f.HoraEventoDateTimePicker.Value = New Date(2000, 1, 1, 21, 0, 0)
                    f.Tipo_EventoComboBox.Text = "Boda"
                    f.EstadoComboBox.Text = "Reservado"
                    ' 100 adults at 50 and 20 children at 25 give 5000 + 500 = 5500 for people,
                    ' and the 1000 hall price brings the total to 6500.
                    f.MayoresTextBox.Text = "100"
                    f.Precio_MayoresTextBox.Text = "50"
                    f.MenoresTextBox.Text = "20"
                    f.Precio_MenoresTextBox.Text = "25"
                    f.Precio_SalonTextBox.Text = "1000"
                    totales.Add(f.Precio_Total_PersonasTextBox.Text)
                    totales.Add(f.TotalTextBox.Text)
                    f.ToolStripButton7.PerformClick()
                    ' Pressed once with the payment box still empty, which raises the
                    ' invalid-amount message checked below.
                    f.cmdPago.PerformClick()
                    ' Each amount is typed as real keystrokes after a mouse click in the box: 6500
                    ' − 2000 leaves 4500, then − 500 leaves 4000.
                    For Each monto In {"2000", "500"}
                        p.Clic(f.Pago, New Point(5, 5))
                        p.Teclas("type " & monto)
                        f.cmdPago.PerformClick()
                        saldos.Add(f.SaldoTextBox.Text)
                    Next
                    f.cmdUpdate.PerformClick()
                End Sub)
            ' The 15th of next month, the day DesdeElCalendario clicks when no day is given.
            Dim dia = New Date(Now.Year, Now.Month, 15).AddMonths(1)
            Assert.Equal({"1", "1", "1", dia.ToShortDateString()}, ids.ToArray())
            Assert.Equal({"5500", "6500"}, totales.ToArray())
            Assert.Contains("Ingrese un importe válido para el pago", p.Mensajes)
            Assert.Equal({"4500", "4000"}, saldos.ToArray())
            Assert.Contains("Boda", celda)

            ' A fresh FormManager on event 1 must show the stored values: paid 2000 + 500 = 2500,
            ' balance 4000, total 6500.
            Global.EventosNet.inicio.IDEvento = 1
            Using g As New Global.EventosNet.FormManager
                g.Show()
                Assert.Equal({"Lopez", "Boda", "2500", "4000", "6500"}, {g.ApellidoTextBox.Text, g.Tipo_EventoComboBox.Text, g.Pagado.Text, g.SaldoTextBox.Text, g.TotalTextBox.Text})
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DosClientesConUnEventoCadaUnoEnDosDias()
        Programa.BorrarRegistro()
        Using p As New Programa()
            ' Each pass opens the calendar on a different day and creates one client with one
            ' event there.
            For Each dato In {(16, "Lopez", "Boda"), (17, "Perez", "Cumple")}
                DesdeElCalendario(p,
                    Sub(f)
                        Programa.Pulsar(f.BindingNavigatorAddNewItem)
                        f.ApellidoTextBox.Text = dato.Item2
                        f.ClientesBindingNavigatorSaveItem.PerformClick()
                        Programa.Pulsar(f.ToolStripButton1)
                        f.Tipo_EventoComboBox.Text = dato.Item3
                        f.ToolStripButton7.PerformClick()
                        f.cmdUpdate.PerformClick()
                    End Sub, dato.Item1)
            Next
            ' Day 1 of next month, so AddDays(15) and AddDays(16) are the 16th and 17th clicked
            ' above.
            Dim mes = New Date(Now.Year, Now.Month, 1).AddMonths(1)
            Dim ds As New Global.EventosNet.EventosDataSet
            Call New Global.EventosNet.EventosDataSetTableAdapters.EventosTableAdapter().Fill(ds.Eventos)
            ' Rows are compared in the order Fill returns them. Each event's id equals its
            ' client's id, and its date is the day it was created on, in short form through :d.
            Assert.Equal({$"1 1 {mes.AddDays(15):d}", $"2 2 {mes.AddDays(16):d}"}, ds.Eventos.Rows.Cast(Of DataRow).Select(Function(r) $"{r("Id Evento")} {r("Id Cliente")} {r("Fecha Evento"):d}").ToArray())
            For Each evento In {(1, "Lopez", "Boda"), (2, "Perez", "Cumple")}
                Global.EventosNet.inicio.IDEvento = evento.Item1
                Using g As New Global.EventosNet.FormManager
                    g.Show()
                    ' The navigator's position text is compared with the event id; both run 1 then
                    ' 2 here.
                    Assert.Equal({evento.Item2, evento.Item3, CStr(evento.Item1)}, {g.ApellidoTextBox.Text, g.Tipo_EventoComboBox.Text, g.BindingNavigatorPositionItem.Text})
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ElNavegadorDeClientesMuestraYGuardaElTotalDeCadaEvento()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Dim mes = New Date(Now.Year, Now.Month, 1).AddMonths(1)
            ' Event 1 falls on the 20th and event 2 on the 28th of next month. Event 2's total is
            ' 80×60 + 10×30 = 5100, plus 2000 = 7100. After payments the balances are 6500 − 2500
            ' = 4000 and 7100 − 1000 = 6100.
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Gomez", "Nombre", "Ana"}, {"Clientes", "Id Cliente", 2, "Apellido", "Perez", "Nombre", "Luis"},
                {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Fecha Evento", mes.AddDays(19), "Mayores", 100, "Precio Mayores", 50, "Menores", 20, "Precio Menores", 25, "Precio Salon", 1000, "Precio Total Personas", 5500, "Total", 6500},
                {"Eventos", "Id Evento", 2, "Id Cliente", 2, "Fecha Evento", mes.AddDays(27), "Mayores", 80, "Precio Mayores", 60, "Menores", 10, "Precio Menores", 30, "Precio Salon", 2000, "Precio Total Personas", 5100, "Total", 7100},
                {"Pagos", "Id Pago", 1, "Id Evento", 1, "Pago", 2000}, {"Pagos", "Id Pago", 2, "Id Evento", 1, "Pago", 500}, {"Pagos", "Id Pago", 3, "Id Evento", 2, "Pago", 1000})
            Dim vistos As New List(Of String)
            ' Opened on the 20th, the manager starts on the first client. Next and then previous
            ' visit both clients, and the fields are read after each click.
            DesdeElCalendario(p,
                Sub(f)
                    For Each boton In {f.BindingNavigatorMoveNextItem, f.BindingNavigatorMovePreviousItem}
                        p.Clic(boton)
                        vistos.Add($"{f.ApellidoTextBox.Text} {f.TotalTextBox.Text} {f.SaldoTextBox.Text}")
                    Next
                    ' Moving forward again before cmdUpdate checks that browsing and saving leave
                    ' both stored totals as they were seeded.
                    p.Clic(f.BindingNavigatorMoveNextItem)
                    f.cmdUpdate.PerformClick()
                End Sub, 20)
            Assert.Equal({"Perez 7100 6100", "Gomez 6500 4000"}, vistos.ToArray())
            Dim ds As New Global.EventosNet.EventosDataSet
            Call New Global.EventosNet.EventosDataSetTableAdapters.EventosTableAdapter().Fill(ds.Eventos)
            Assert.Equal({"6500", "7100"}, ds.Eventos.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("Total")).ToString("0")).ToArray())

            ' A quantity typed into the saved event stays in its box and reaches the row with its total.
            DesdeElCalendario(p,
                Sub(f)
                    ' ctrl+a selects the old quantity so that typing replaces it. Then 90×60 + 300
                    ' + 2000 = 7700, and less the 1000 already paid, 6700.
                    p.Clic(f.MayoresTextBox, New Point(5, 5))
                    p.Teclas("key ctrl+a")
                    p.Teclas("type 90")
                    vistos.Add($"{f.MayoresTextBox.Text} {f.TotalTextBox.Text} {f.SaldoTextBox.Text}")
                    f.cmdUpdate.PerformClick()
                End Sub, 28)
            ' The stored rows are read again, and Find looks event 2 up by its primary key.
            Call New Global.EventosNet.EventosDataSetTableAdapters.EventosTableAdapter().Fill(ds.Eventos)
            Assert.Equal("90 7700 6700", vistos.Last())
            Dim evento2 = ds.Eventos.Rows.Find(2)
            Assert.Equal("90 7700", $"{evento2("Mayores")} {CDec(evento2("Total")):0}")
        End Using
    End Sub
End Class
