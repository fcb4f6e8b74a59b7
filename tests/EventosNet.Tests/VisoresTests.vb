''' <summary>
''' Drives the app's viewer, report, chart and mailing forms end to end against a fixed data set
''' placed one month ahead, checking row counts, totals and printed pages. Each test calls
''' Programa.BorrarRegistro, opens a Programa, seeds through Sembrar, then opens forms by clicking
''' their menu items on p.Ventana and reads them through My.Forms. Periodo narrows a form's date and
''' hour pickers to the seeded month, so only the first two events qualify. Most tests finish by
''' asserting that p.Mensajes is empty, while the last expects a given message.
''' </summary>
Public Class VisoresTests

    ''' <summary>
    ''' Midnight on the first day of next month. In December, AddMonths rolls into January of the
    ''' next year, which the annual check below allows for.
    ''' </summary>
    Private Shared ReadOnly Mes As Date = New Date(Now.Year, Now.Month, 1).AddMonths(1)

    Private Shared Sub Sembrar()
        ' Each array is a table name followed by column and value pairs. Events 1 and 2 (1000 and
        ' 2000) fall on days 10 and 20 of Mes, and event 3 (500) on day 5 of the month after. Both
        ' payments, 300 and 700, land inside Mes.
        Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Garcia", "Nombre", "Juan", "Email", "juan@correo.example"},
                         {"Clientes", "Id Cliente", 2, "Apellido", "Perez", "Nombre", "Ana", "Email", "ana@correo.example"},
                         {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Fecha Evento", Mes.AddDays(9), "Hora Evento", Mes.AddHours(21), "Total", 1000D},
                         {"Eventos", "Id Evento", 2, "Id Cliente", 2, "Fecha Evento", Mes.AddDays(19), "Hora Evento", Mes.AddHours(21), "Total", 2000D},
                         {"Eventos", "Id Evento", 3, "Id Cliente", 1, "Fecha Evento", Mes.AddMonths(1).AddDays(4), "Hora Evento", Mes.AddHours(21), "Total", 500D},
                         {"Pagos", "Id Pago", 1, "Id Evento", 1, "Fecha Pago", Mes.AddDays(9).AddHours(10), "Pago", 300D},
                         {"Pagos", "Id Pago", 2, "Id Evento", 2, "Fecha Pago", Mes.AddDays(19).AddHours(10), "Pago", 700D})
    End Sub

    Private Shared Sub Periodo(fechas As CheckBox, desde As DateTimePicker, hasta As DateTimePicker, h1 As DateTimePicker, h2 As DateTimePicker)
        fechas.Checked = True
        desde.Value = Mes
        ' The last day of Mes, for example the 30th for a 30-day month, so the whole month is
        ' covered and event 3 is left out.
        hasta.Value = Mes.AddMonths(1).AddDays(-1)
        h1.Value = Mes
        ' 86399 seconds is 23:59:59, so the hour range spans the full day.
        h2.Value = Mes.AddSeconds(86399)
    End Sub

    <Fact>
    Public Sub LosVisoresFiltranYSuman()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Sembrar()
            p.Ventana.VisorEventosItem.PerformClick()
            Dim ve = Global.EventosNet.My.Forms.VisorEventos
            Periodo(ve.Fechas, ve.Fecha1, ve.Fecha2, ve.Hora1, ve.Hora2)
            ve.Button1.PerformClick()
            ' Events 1 and 2 give two rows and 1000 + 2000 = 3000. The new-row placeholder is not
            ' counted.
            Assert.Equal(2, ve.grdDataGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Assert.Equal("Total: " & Format(3000D, "C2"), ve.JrBtnNet4.Texto)
            ' Client 1's other event lies outside the period, so only event 1's 1000 remains.
            ve.Clientes.Text = "1"
            ve.Button1.PerformClick()
            Assert.Equal("Total: " & Format(1000D, "C2"), ve.JrBtnNet4.Texto)
            ve.grdDataGrid.CurrentCell = ve.grdDataGrid.Rows(0).Cells(0)
            ' verdetalle on the first row carries its client into VisorPagos.
            ve.verdetalle()
            Assert.Equal("1", Global.EventosNet.My.Forms.VisorPagos.Clientes.Text)

            p.Ventana.VisorPagosItem.PerformClick()
            Dim vp = Global.EventosNet.My.Forms.VisorPagos
            ' Clears the client carried in by verdetalle, so both payments count: 300 + 700 =
            ' 1000.
            vp.Eventos.Text = ""
            vp.Clientes.Text = ""
            Periodo(vp.Fechas, vp.Fecha1, vp.Fecha2, vp.Hora1, vp.Hora2)
            vp.Button1.PerformClick()
            Assert.Equal("Total: " & Format(1000D, "C2"), vp.JRBtnNet6.Texto)
            Assert.Equal("Pagos: 2", vp.JrBtnNet1.Texto)

            p.Ventana.VisorClientesItem.PerformClick()
            Dim vc = Global.EventosNet.My.Forms.VisorClientes
            Periodo(vc.Fechas, vc.Fecha1, vc.Fecha2, vc.Hora1, vc.Hora2)
            vc.Button1.PerformClick()
            Assert.Equal("Clientes: 2", vc.JrBtnNet2.Texto)
            vc.grdDataGrid.CurrentCell = vc.grdDataGrid.Rows(0).Cells(0)
            ' Button8 sends the selected client row's event and client ids back into
            ' VisorEventos's filter boxes, checked on the next two lines.
            vc.Button8.PerformClick()
            Assert.Equal(CStr(vc.grdDataGrid.Rows(0).Cells("Id Evento").Value), ve.Eventos.Text)
            Assert.Equal(CStr(vc.grdDataGrid.Rows(0).Cells("Clientes.Id Cliente").Value), ve.Clientes.Text)
            Assert.Empty(p.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub ElInformeSumaElMesElDiaYElAnio()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Sembrar()
            p.Ventana.InformeItem.PerformClick()
            Dim inf = Global.EventosNet.My.Forms.Informe
            inf.mensual.Checked = True
            ' Next month, as a user takes it: the month in the picker, then the Up key.
            p.Clic(inf.Mes, New Point(35, inf.Mes.Height \ 2))
            p.Teclas("key Up")
            inf.CargarInforme()
            ' The month holds two events, 1000 + 2000 = 3000, with 1000 paid against them. Event
            ' 3's 500 falls in the following month.
            Assert.Equal(Format(3000D, "C2"), inf.JrBtnNet5.Texto)
            Assert.Equal("2", inf.JrBtnNet2.Texto)
            Assert.Equal(Format(1000D, "C2"), inf.JrBtnNet8.Texto)
            Assert.Equal(Format(2000D, "C2"), inf.JrBtnNet36.Texto)
            inf.diario.Checked = True
            ' Day 20 of Mes holds only event 2 and its 700 payment.
            inf.Dia.Value = Mes.AddDays(19)
            inf.CargarInforme()
            Assert.Equal(Format(2000D, "C2"), inf.JrBtnNet5.Texto)
            Assert.Equal(Format(700D, "C2"), inf.JrBtnNet8.Texto)
            ' The year holds the third event too, unless it falls in the next year.
            inf.anual.Checked = True
            inf.Año.Value = Mes
            inf.CargarInforme()
            Assert.Equal(Format(If(Mes.Month < 12, 3500D, 3000D), "C2"), inf.JrBtnNet5.Texto)
            ' Payments stay at 1000 either way, since both fall in Mes.
            Assert.Equal(Format(1000D, "C2"), inf.JrBtnNet8.Texto)
            Assert.Empty(p.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub ElGraficoMuestraLosTotalesDelAnio()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Sembrar()
            p.Ventana.GraficoItem.PerformClick()
            Dim g = Global.EventosNet.My.Forms.Grafico
            g.anual.Checked = True
            g.montos.Checked = True
            g.Año.Value = Mes
            g.CargarGrafico()
            Dim puntos = g.Chart1.Series(0).Points
            ' Points are indexed from 0 by month. With montos, the point for Mes shows 1000, the
            ' sum of the two payments, rather than the 3000 of its events.
            Assert.Equal(1000D, CDec(puntos(Mes.Month - 1).YValues(0)))
            Assert.Equal(Format(1000D, "C2"), puntos(Mes.Month - 1).Label)
            Assert.Empty(p.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub ElGraficoImpresoEsElDeLaPantallaNoElDelDialogo()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Sembrar()
            p.Ventana.GraficoItem.PerformClick()
            Dim g = Global.EventosNet.My.Forms.Grafico
            ' The day view's 24 hours take two pages; the third holds the chart's picture, 800 by 400
            ' hundredths of an inch: at 50 dots per inch, 400 by 200 dots, most of them the chart's
            ' own colour.
            Using hoja = p.Impreso(Sub() g.Button6.PerformClick(), 3)
                Dim fondo = 0
                For x = 0 To hoja.Width - 1
                    For y = 0 To hoja.Height - 1
                        Dim c = hoja.GetPixel(x, y)
                        ' Counts pixels near R = G = 192 with strong blue, allowing up to 15
                        ' either way on red and green.
                        If Math.Abs(c.R - 192) < 16 AndAlso Math.Abs(c.G - 192) < 16 AndAlso c.B > 235 Then fondo += 1
                    Next
                Next
                ' 70% of 400 by 200 is 56000 matching pixels. The failure message shows the actual
                ' count.
                Assert.True(fondo > 0.7 * 400 * 200, $"{fondo}")
            End Using
            ' The month view's days take two pages, the second ending with the total in red.
            g.mensual.Checked = True
            g.Mes.Value = Mes
            g.CargarGrafico()
            Using hoja = p.Impreso(Sub() g.Button6.PerformClick(), 2)
                Dim rojos = 0
                ' Scans only columns 0 to Width \ 4, the leftmost quarter of the page.
                For x = 0 To hoja.Width \ 4
                    For y = 0 To hoja.Height - 1
                        Dim c = hoja.GetPixel(x, y)
                        If c.R > 200 AndAlso c.G < 100 AndAlso c.B < 100 Then rojos += 1
                    Next
                Next
                Assert.True(rojos > 0)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub EnviarInformesListaLosClientesDelPeriodoYLesEscribe()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Sembrar()
            p.Ventana.EnviarInformesItem.PerformClick()
            Dim f = Global.EventosNet.My.Forms.EnviarInformes
            Periodo(f.Fechas, f.Fecha1, f.Fecha2, f.Hora1, f.Hora2)
            f.Button1.PerformClick()
            ' Both clients have an event in the period. The grid lists Perez before Garcia.
            Assert.Equal({"Perez", "Garcia"}, f.grdDataGrid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Apellido").Value)).ToArray())
            ' The mail goes to the mail program with the listed clients in bcc.
            Dim enlaces = Programa.Enlaces()
            f.EmailTextBox.Text = "salon@correo.example"
            f.Command3.PerformClick()
            ' Polls until the file appears before reading it.
            p.Esperar(Function() IO.File.Exists(enlaces))
            ' The bcc addresses are separated by semicolons, Ana's before Juan's, and the subject
            ' follows.
            Assert.StartsWith("mailto:salon@correo.example ?bcc=ana@correo.example; juan@correo.example;  &subject=", IO.File.ReadAllText(enlaces))
            f.Clientes.Text = "2"
            f.Button1.PerformClick()
            ' With client 2 alone, one row remains.
            Assert.Equal(1, f.grdDataGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            ' A price left empty saves none of them, and says so.
            Dim mayores = Global.EventosNet.My.Settings.Mayores
            ' Makes the first price differ from the saved setting, so any save would change
            ' Mayores.
            f.Precio_MayoresTextBox.Text = mayores + 1
            f.Precio_MenoresTextBox.Text = ""
            f.Button3.PerformClick()
            Assert.Contains("Ingrese precios válidos", p.Mensajes)
            ' The setting keeps its old value, so neither price was saved.
            Assert.Equal(mayores, Global.EventosNet.My.Settings.Mayores)
        End Using
    End Sub
End Class
