' Draws a bar chart of payment sums, payment counts or event counts from the Pagos and Eventos
' tables, grouped by month of a year, by day of a month or by hour of a day, and prints or
' previews it as a table plus a chart image. CargarGrafico runs one SQL query per period, stores
' each result in Totales and rebuilds Chart1 from it. The print path reads the same Totales and
' Contador, so CargarGrafico must have run for the current options before printing. copiarGrafico
' grabs the chart from the screen into img, which the second printed page draws, and the print
' handler keeps its page, line, copy and period counters in form fields across calls.
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Public Class Grafico
    ''' <summary>
    ''' One adapter and one table serve every query in CargarGrafico; the table is cleared before
    ''' each Fill so row 0 holds the current period's aggregate row.
    ''' </summary>
    Private ReadOnly SumaTotalMesAdapter As New OleDbDataAdapter
    Private ReadOnly SumaTotalComprasMesAdapter As New OleDbDataAdapter

    Private ReadOnly SumaTotalMesDataTable As New DataTable
    Private ReadOnly SumaTotalComprasMesDataTable As New DataTable
    ''' <summary>
    ''' Start and end of the period being queried; verdetalle also writes Dia2, but CargarGrafico
    ''' sets both anew for every period before using them.
    ''' </summary>
    Dim Dia1 As Date
    Dim Dia2 As Date
    ''' <summary>
    ''' Axis and print labels for the year view, indexed 0 to 11 by period.
    ''' </summary>
    ReadOnly Meses As String() = {"ENE", "FEB", "MAR", "ABR", "MAY", "JUN", "JUL", "AGO", "SEP", "OCT", "NOV", "DIC"}
    ''' <summary>
    ''' Number of periods in the current view: 12, the days of the chosen month, or 24. It bounds
    ''' every loop over Totales and is the index of the extra Total point.
    ''' </summary>
    Dim Contador As Byte
    ''' <summary>
    ''' One slot per period, 31 in all, which covers the longest case of 31 days; only the first
    ''' Contador entries belong to the latest load.
    ''' </summary>
    ReadOnly Totales(30) As Double
    ReadOnly TotalesVentas(30) As Double
    Private Sub GraficoVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' From day 29 on, Mes is moved to the 28th of the current month, a day every month has;
        ' for example, on 30 March it shows 28 March. The chart is then drawn once with the
        ' default options.
        If Now.Day > 28 Then
            Mes.Value = New Date(Now.Year, Now.Month, 28)
        End If
        CargarGrafico()
    End Sub
    ''' <summary>
    ''' Reads the option buttons and pickers, queries one aggregate per period into Totales, then
    ''' rebuilds Chart1 with a point per period plus an optional red Total point. Cadena first holds
    ''' the heading text for JrBtnNet20, which printing reuses, and is then reused as the SQL filter
    ''' suffix.
    ''' </summary>
    Public Sub CargarGrafico()
        Call CambiarCursor()
        If montos.Checked = True Then
            Cadena = "Gráfico de Montos Pagos -"
        ElseIf cantidad.Checked = True Then
            Cadena = "Gráfico de Cantidad Pagos -"
        ElseIf CantidadEventos.Checked Then
            Cadena = "Gráfico de Cantidad Eventos -"
        End If

        If anual.Checked = True Then
            Cadena = Cadena & " Año  " & Año.Value.Year
        End If
        If mensual.Checked = True Then
            Cadena = Cadena & " Mes  " & Mes.Text
        End If
        If diario.Checked = True Then
            Cadena = Cadena & " Día  " & Dia.Value.Date
        End If
        If Eventos.Text <> "" Then
            Cadena = Cadena & " Evento " & Eventos.Text
        End If
        JrBtnNet20.Texto = Cadena

        Dim Hora1 As Date = "00:00:00"
        Dim Hora2 As Date = "23:59:59"
        Dim FechaCabecera As Date
        If anual.Checked = True Then
            FechaCabecera = New Date(Año.Value.Year, Año.Value.Month, 1, 23, 59, 59)
        ElseIf mensual.Checked = True Then
            FechaCabecera = New Date(Mes.Value.Year, Mes.Value.Month, 1, 23, 59, 59)
        ElseIf diario.Checked = True Then
            FechaCabecera = New Date(Dia.Value.Year, Dia.Value.Month, 1, 23, 59, 59)
        End If
        ' Stepping to the first of next month and back one day yields the last day of the chosen
        ' month; for February 2024, 1 Feb becomes 1 Mar and then 29 Feb, so the month view gets 29
        ' periods.
        FechaCabecera = DateAdd(DateInterval.Month, 1, FechaCabecera)
        FechaCabecera = DateAdd(DateInterval.Day, -1, FechaCabecera)

        Dim Total As Double = 0
        Cadena = ""
        ' Optional filters appended to every WHERE clause. Val turns the text into a number, so
        ' Eventos holding 7 adds " and [Id Evento] = 7", and an empty box adds nothing.
        Cadena = CStr(IIf(Eventos.Text = "", "", " and [Id Evento] = " & Val(Eventos.Text) & "") + IIf(Clientes.Text = "", "", " and [Id Cliente] = " & Val(Clientes.Text) & ""))
        If anual.Checked = True Then
            '12 meses
            Contador = 12
        ElseIf mensual.Checked = True Then
            ' Days in the month, taken from the last-day date computed above.
            Contador = FechaCabecera.Day
        ElseIf diario.Checked = True Then
            Contador = 24
        End If
        Dim Comando As OleDbCommand
        ' Each pass fills Totales(I - 1) for period I, so period 1 lands in slot 0.
        For I As Byte = 1 To Contador
            If anual.Checked = True Then
                Dia1 = New Date(Año.Value.Year, I, 1, 0, 0, 0)
                Dia2 = New Date(Año.Value.Year, I, 1, 23, 59, 59)
                Dia2 = DateAdd(DateInterval.Month, 1, Dia2)
                Dia2 = DateAdd(DateInterval.Day, -1, Dia2)
            End If
            If mensual.Checked = True Then
                Dia1 = New Date(Mes.Value.Year, Mes.Value.Month, I, 0, 0, 0)
                Dia2 = New Date(Mes.Value.Year, Mes.Value.Month, I, 23, 59, 59)

                Hora1 = New Date(Mes.Value.Year, Mes.Value.Month, I, 0, 0, 0)
                Hora2 = New Date(Mes.Value.Year, Mes.Value.Month, I, 23, 59, 59)
            End If
            If diario.Checked Then
                Dia1 = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, I - 1, 0, 0)
                Dia2 = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, I - 1, 59, 59)

                Hora1 = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, I - 1, 0, 0)
                Hora2 = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, I - 1, 59, 59)
            End If

            ' Dates go into the SQL as #...# literals in month-first order, with both ends
            ' inclusive. The three branches differ only in the aggregate and the table queried,
            ' and each reads row 0 of the refilled table.
            If montos.Checked = True Then
                Comando = New OleDbCommand("Select sum(pago) as Total from Pagos where ([Pagos].[Fecha Pago]>=#" & Format(Dia1, "MM/dd/yyyy HH:mm:ss") & "# ) and ([Pagos].[Fecha Pago] <=#" & Format(Dia2, "MM/dd/yyyy HH:mm:ss") & "# )" & Cadena & "  ", dbConnection)
                SumaTotalMesDataTable.Clear()
                SumaTotalMesAdapter.SelectCommand = Comando
                SumaTotalMesAdapter.Fill(SumaTotalMesDataTable)
                Total = 0
                ' Sum returns null when no payment falls in the period, so the total stays 0 in
                ' that case.
                If IsDBNull(SumaTotalMesDataTable.Rows(0)("Total")) = False Then
                    Total = CDbl(SumaTotalMesDataTable.Rows(0)("Total"))
                End If
                Totales(I - 1) = Total
            ElseIf cantidad.Checked = True Then
                Comando = New OleDbCommand("Select count([Pagos].[pago]) as Total from Pagos where ([Pagos].[Fecha Pago]>=#" & Format(Dia1, "MM/dd/yyyy HH:mm:ss") & "# ) and ([Pagos].[Fecha Pago] <=#" & Format(Dia2, "MM/dd/yyyy HH:mm:ss") & "# )" & Cadena & "  ", dbConnection)
                SumaTotalMesDataTable.Clear()
                SumaTotalMesAdapter.SelectCommand = Comando
                SumaTotalMesAdapter.Fill(SumaTotalMesDataTable)
                Total = 0
                If IsDBNull(SumaTotalMesDataTable.Rows(0)("Total")) = False Then
                    Total = CDbl(SumaTotalMesDataTable.Rows(0)("Total"))
                End If
                Totales(I - 1) = Total
            ElseIf CantidadEventos.Checked Then
                Comando = New OleDbCommand("Select count([Eventos].[Id Evento] ) as Total from Eventos where ([Eventos].[Fecha Evento]>=#" & Format(Dia1, "MM/dd/yyyy HH:mm:ss") & "# ) and ([Eventos].[Fecha Evento] <=#" & Format(Dia2, "MM/dd/yyyy HH:mm:ss") & "# )" & Cadena & "  ", dbConnection)
                SumaTotalMesDataTable.Clear()
                SumaTotalMesAdapter.SelectCommand = Comando
                SumaTotalMesAdapter.Fill(SumaTotalMesDataTable)
                Total = 0
                If IsDBNull(SumaTotalMesDataTable.Rows(0)("Total")) = False Then
                    Total = CDbl(SumaTotalMesDataTable.Rows(0)("Total"))
                End If
                Totales(I - 1) = Total
            End If
        Next
        ' Chart areas, series and titles are cleared and recreated on each load, so no points from
        ' a previous view remain.
        With Chart1
            .ChartAreas.Clear()
            .Series.Clear()
            .Titles.Clear()
            .ChartAreas.Add(0)
            .Series.Add(0)
            If cantidad.Checked Then
                Cadena2 = "Pagos"
            ElseIf montos.Checked Then
                Cadena2 = "Montos"
            ElseIf CantidadEventos.Checked Then
                Cadena2 = "Eventos"
            End If

            If anual.Checked = True Then
                .Titles.Add(Cadena2 & " año: " & Año.Value.Year.ToString)
            ElseIf mensual.Checked = True Then
                .Titles.Add(Cadena2 & " Mes: " & Mes.Value.Month.ToString & "/" & Mes.Value.Year.ToString)
            Else
                .Titles.Add(Cadena2 & " Diarios: " & Dia.Value.Day.ToString & "/" & Dia.Value.Month.ToString & "/" & Dia.Value.Year.ToString)
            End If
            .Titles(0).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
            .Series(0).SetCustomProperty("DrawingStyle", "CYlinder")
            For I As Byte = 0 To Contador - 1
                .Series(0).Points.Add(New Double() {I})
                .Series(0).Points(I).YValues = New Double() {CDbl(Totales(I))}
                ' Axis labels are the month abbreviation in the year view, the day number I + 1 in
                ' the month view, and the hour I, from 0 to 23, in the day view.
                If anual.Checked = True Then
                    .Series(0).Points(I).AxisLabel = Meses(I)
                ElseIf mensual.Checked = True Then
                    .Series(0).Points(I).AxisLabel = CStr(I + 1)
                ElseIf diario.Checked = True Then
                    .Series(0).Points(I).AxisLabel = CStr(I)
                End If
                ' Zero amounts get an empty label. The "#" format used for counts also renders
                ' zero as an empty string, so empty periods show no label in any mode.
                If montos.Checked = True Then
                    .Series(0).Points(I).Label = CStr(IIf(Totales(I) = 0, "", Format(Totales(I), "C2")))
                ElseIf cantidad.Checked = True Then
                    .Series(0).Points(I).Label = CStr(Format(Totales(I), "#"))
                ElseIf CantidadEventos.Checked = True Then
                    .Series(0).Points(I).Label = CStr(Format(Totales(I), "#"))
                End If
            Next
            ' With totalchk ticked, the sum of all periods is appended as one more red point at
            ' index Contador, after the last period; in the year view it becomes the 13th bar.
            If totalchk.Checked = True Then
                Dim Total_Anual = CDbl(0)
                For I As Byte = 0 To Contador - 1
                    Total_Anual = Total_Anual + Totales(I)
                Next
                .Series(0).Points.Add(New Double() {Contador})
                .Series(0).Points(Contador).YValues = New Double() {CDbl(Total_Anual)}
                .Series(0).Points(Contador).AxisLabel = "Total"
                .Series(0).Points(Contador).Color = Color.Red
                If cantidad.Checked = True Then
                    .Series(0).Points(Contador).Label = CStr(IIf(Total_Anual = 0, "", Format(Total_Anual, "#")))
                ElseIf CantidadEventos.Checked = True Then
                    .Series(0).Points(Contador).Label = CStr(IIf(Total_Anual = 0, "", Format(Total_Anual, "#")))
                ElseIf montos.Checked = True Then
                    .Series(0).Points(Contador).Label = CStr(IIf(Total_Anual = 0, "", Format(Total_Anual, "C2")))
                End If
            End If
        End With
        Call MOk()
    End Sub
    Private Sub JrBtnNet21_Click(sender As Object, e As EventArgs)
        'Cargar Grafico
        CargarGrafico()
    End Sub

    Private Sub Fecha_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles cantidad.CheckedChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles montos.CheckedChanged

    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

    Private Sub mensual_CheckedChanged(sender As Object, e As EventArgs) Handles mensual.CheckedChanged

    End Sub


    ''' <summary>
    ''' Clears both filters so the next load queries all events and clients.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Eventos.Text = ""
        Clientes.Text = ""
        CargarGrafico()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CargarGrafico()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    ''' <summary>
    ''' Sets Sel = 2 before showing the modal ItemSel dialog. Once it closes and is disposed, Salida
    ''' and NroItem are read, and a chosen item number becomes the event filter. Button7 does the
    ''' same with Sel = 1 for the client filter.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Sel = 2
        Call ItemSel.ShowDialog()
        Call ItemSel.Dispose()
        If Salida Then
            Eventos.Text = CStr(NroItem)
        End If
    End Sub
    ''' <summary>
    ''' Opens VisorEventos on the whole chosen year, month or day, not a single period, with the
    ''' same event filter, as a child window of Principal.
    ''' </summary>
    Sub verdetalle()
        If anual.Checked = True Then
            VisorEventos.Fecha1.Value = New Date(Año.Value.Year, 1, 1, 0, 0, 0)
            VisorEventos.Fecha2.Value = New Date(Año.Value.Year, 12, 31, 23, 59, 59)
            VisorEventos.Hora1.Value = New Date(Año.Value.Year, 1, 1, 0, 0, 0)
            VisorEventos.Hora2.Value = New Date(Año.Value.Year, 12, 31, 23, 59, 59)
        End If
        If mensual.Checked = True Then
            VisorEventos.Fecha1.Value = New Date(Mes.Value.Year, Mes.Value.Month, 1, 0, 0, 0)
            ' Finds the last day of the month with the same month-forward, day-back step as
            ' CargarGrafico; this overwrites the Dia2 field.
            Dia2 = New Date(Mes.Value.Year, Mes.Value.Month, 1, 23, 59, 59)
            Dia2 = DateAdd(DateInterval.Month, 1, Dia2)
            Dia2 = DateAdd(DateInterval.Day, -1, Dia2)

            VisorEventos.Fecha2.Value = Dia2

            VisorEventos.Hora1.Value = New Date(Mes.Value.Year, Mes.Value.Month, 1, 0, 0, 0)
            VisorEventos.Hora2.Value = New Date(Mes.Value.Year, Mes.Value.Month, Dia2.Day, 23, 59, 59)
        End If
        If diario.Checked = True Then
            VisorEventos.Fecha1.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 0, 0, 0)
            VisorEventos.Fecha2.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 23, 59, 59)

            VisorEventos.Hora1.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 0, 0, 0)
            VisorEventos.Hora2.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 23, 59, 59)
        End If
        VisorEventos.Eventos.Text = Eventos.Text

        With VisorEventos
            .MdiParent = Principal
            .Show()
        End With
    End Sub
    Private Sub JrBtnNet15_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Shows the print dialog and, on OK, resets the page and line counters, captures the chart
    ''' image and prints.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Asociar las propiedades del printdialog1 al PrintDialog 
        PrintDialog1.AllowSomePages = True

        PrintDialog1.ShowHelp = True

        ' Asociar las propiedades del printdialog1 al PrintDocument1 
        PrintDialog1.Document = ImprimirInforme
        ImprimirInforme.DefaultPageSettings.Landscape = False
        ' Poner al printDialog1 las propiedades de configuración de página que se usen para imprimir. 
        PrintDialog1.PrinterSettings = ImprimirInforme.PrinterSettings
        Dim result As New DialogResult

        result = PrintDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            linea_actual = 0
            pagina = 1
            ' Pasar al PrintDocument las opciones (propiedades) elegidas para imprimir 
            ImprimirInforme.PrinterSettings = PrintDialog1.PrinterSettings
            ' The printer is asked for one copy while the requested count is kept in
            ' copias_pedidas. ImprimirInforme_PrintPage then repeats its table-and-chart cycle
            ' that many times, and the setting is restored after Print returns.
            copias_pedidas = ImprimirInforme.PrinterSettings.Copies
            ImprimirInforme.PrinterSettings.Copies = 1
            ' The chart is captured before Print because the second page draws img.
            Call copiarGrafico()
            ' Imprimir
            ImprimirInforme.Print()
            ImprimirInforme.PrinterSettings.Copies = CShort(copias_pedidas)
        End If
    End Sub
    ''' <summary>
    ''' Vertical line position on the current sheet, in multiples of espaciado.
    ''' </summary>
    Dim linea_actual As Integer = 0
    ''' <summary>
    ''' 1 while the table is printed, 2 for the chart page.
    ''' </summary>
    Dim pagina As Integer = 1
    ''' <summary>
    ''' Copies completed so far, counted from 1.
    ''' </summary>
    Dim copias As Integer = 1
    Dim copias_pedidas As Integer = 1
    ''' <summary>
    ''' First period to print on the next sheet when the table overflows; reset to 0 after the table
    ''' ends.
    ''' </summary>
    Dim periodo As Integer = 0
    ''' <summary>
    ''' Chart image captured by copiarGrafico; the previous bitmap is disposed when it is replaced.
    ''' </summary>
    Dim img As Bitmap

    ''' <summary>
    ''' Page 1 prints the table and total, on as many sheets as they take, page 2 prints the chart
    ''' image. Copies are produced by repeating that cycle here. For example, 3 copies of the year
    ''' view give 6 pages.
    ''' </summary>
    Private Sub ImprimirInforme_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles ImprimirInforme.PrintPage
        ' Fonts are created on every call and disposed on both exits.
        Dim letra_cabecera As Font = New Font("arial", 10, FontStyle.Regular)
        Dim letra_body As Font = New Font("arial", 12, FontStyle.Bold)
        ' Line height comes from the 10-point font, so the 12-point bold text uses the same
        ' spacing.
        Dim espaciado As Integer = CInt(letra_cabecera.GetHeight(e.Graphics))
        ''Columnas
        On Error Resume Next
        If pagina = 1 Then
            If montos.Checked = True Then
                Cadena = "Montos de Pagos"
            ElseIf cantidad.Checked = True Then
                Cadena = "Cantidad de Pagos"
            ElseIf CantidadEventos.Checked Then
                Cadena = "Cantidad de Eventos"
            End If
            e.Graphics.DrawString(JrBtnNet20.Texto, letra_body, Brushes.Black, 10, espaciado * linea_actual) : linea_actual += 1
            e.Graphics.DrawString(Cadena, letra_body, Brushes.Black, 10, espaciado * linea_actual) : linea_actual += 1 : linea_actual += 1
            ' The loop resumes from periodo, so a continued sheet picks up where the last one
            ' stopped.
            For I As Byte = periodo To Contador - 1
                ' A period that, with the total below it, would pass the bottom margin starts the
                ' next page, below the titles again.
                If (linea_actual + 4) * espaciado > e.MarginBounds.Bottom Then
                    ' For example, with espaciado 16 and a bottom margin of 1050, the break
                    ' happens once (linea_actual + 4) * 16 exceeds 1050, which is at linea_actual
                    ' 62. Exiting before pagina += 1 keeps the next call on the table page.
                    periodo = I
                    linea_actual = 0
                    e.HasMorePages = True
                    letra_cabecera.Dispose()
                    letra_body.Dispose()
                    Exit Sub
                End If
                ' In the year view the month name does not advance the line, so name and value
                ' share a row. The month and day views print the label and put the value on the
                ' next line, and each period then adds one blank line.
                If anual.Checked = True Then
                    e.Graphics.DrawString(Meses(I), letra_body, Brushes.Black, 10, espaciado * linea_actual)
                ElseIf mensual.Checked = True Then
                    e.Graphics.DrawString(CStr(I + 1), letra_body, Brushes.Black, 10, espaciado * linea_actual) : linea_actual += 1
                ElseIf diario.Checked = True Then
                    e.Graphics.DrawString(CStr(I) & " hs", letra_body, Brushes.Black, 10, espaciado * linea_actual) : linea_actual += 1
                End If
                If montos.Checked = True Then
                    e.Graphics.DrawString(CStr(IIf(Totales(I) = 0, "", Format(Totales(I), "C2"))), letra_cabecera, Brushes.Black, 100, espaciado * linea_actual) : linea_actual += 1
                ElseIf cantidad.Checked = True Then
                    e.Graphics.DrawString(CStr(IIf(Totales(I) = 0, "0", Format(Totales(I), "#"))), letra_cabecera, Brushes.Black, 100, espaciado * linea_actual) : linea_actual += 1
                ElseIf CantidadEventos.Checked Then
                    e.Graphics.DrawString(CStr(IIf(Totales(I) = 0, "0", Format(Totales(I), "#"))), letra_cabecera, Brushes.Black, 100, espaciado * linea_actual) : linea_actual += 1
                End If
                linea_actual += 1
            Next
            ' Reset so the next copy's table starts from the first period.
            periodo = 0
            Dim Total_Anual = CDbl(0)
            For I As Byte = 0 To Contador - 1
                Total_Anual = Total_Anual + Totales(I)
            Next
            e.Graphics.DrawString(" Total", letra_body, Brushes.Red, 10, espaciado * linea_actual)
            If cantidad.Checked = True Then
                e.Graphics.DrawString(CStr(IIf(Total_Anual = 0, "0", Format(Total_Anual, "#"))), letra_cabecera, Brushes.Red, 100, espaciado * linea_actual)
            ElseIf CantidadEventos.Checked Then
                e.Graphics.DrawString(CStr(IIf(Total_Anual = 0, "0", Format(Total_Anual, "#"))), letra_cabecera, Brushes.Red, 100, espaciado * linea_actual)
            ElseIf montos.Checked = True Then
                e.Graphics.DrawString(CStr(IIf(Total_Anual = 0, "", Format(Total_Anual, "C2"))), letra_cabecera, Brushes.Red, 100, espaciado * linea_actual)
            End If
        End If
        ' After the table and total, the next call prints the chart page.
        If pagina = 1 Then
            linea_actual = 0
            e.HasMorePages = True
        End If
        If pagina = 2 Then
            e.Graphics.DrawString(JrBtnNet20.Texto, letra_body, Brushes.Black, 100, espaciado * linea_actual) : linea_actual += 1 : linea_actual += 1
            ' The image is scaled into a fixed 800 by 400 box, whatever the chart's size on
            ' screen.
            e.Graphics.DrawImage(img, 10, espaciado * linea_actual, 800, 400)
            e.HasMorePages = False
        End If
        ' With copies left, another table-and-chart cycle starts; on the last copy every counter
        ' is reset for the next print job.
        If pagina = 2 And copias < copias_pedidas Then
            copias += 1
            linea_actual = 0
            pagina = 0 'Lo vuelve a pagina 1 + 1, al sumar 1 abajo
            e.HasMorePages = True
        ElseIf pagina = 2 Then
            e.HasMorePages = False
            linea_actual = 0
            copias = 1
            pagina = 0
        End If
        pagina += 1
        letra_cabecera.Dispose()
        letra_body.Dispose()
    End Sub
    ''' <summary>
    ''' Copies the pixels shown on screen where Chart1 sits into a bitmap the size of the chart, so
    ''' the chart must be visible and uncovered when this runs.
    ''' </summary>
    Sub copiarGrafico()
        Dim grafico As Graphics = Me.CreateGraphics()
        Dim huecoB As New Bitmap(Chart1.Size.Width, Chart1.Size.Height, grafico)
        Dim imagen2 As Graphics = Graphics.FromImage(huecoB)
        ' The screen position adds the locations of Principal, this form and Chart1, plus fixed
        ' offsets of 15 across and 85 down, and 20 more down when this form is maximized.
        imagen2.CopyFromScreen((Principal.Location.X + Me.Location.X) + (Chart1.Location.X) + 15, (Principal.Location.Y + Me.Location.Y) + (Chart1.Location.Y) + 85 + CInt(IIf(Me.WindowState = FormWindowState.Maximized, 20, 0)) _
                      , 0, 0, Chart1.Size)
        imagen2.Dispose()
        grafico.Dispose()
        If img IsNot Nothing Then img.Dispose()
        img = huecoB
    End Sub

    ''' <summary>
    ''' Resets the print counters, redraws the chart from the current options, captures it and shows
    ''' the preview, which renders its pages through ImprimirInforme_PrintPage.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        linea_actual = 0
        pagina = 1
        Call CargarGrafico()
        Call copiarGrafico()
        ImprimirInforme.DefaultPageSettings.Landscape = False
        PrintPreviewDialog1.Document = ImprimirInforme
        PrintPreviewDialog1.ShowDialog()


    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        Call verdetalle()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Sel = 1
        Call ItemSel.ShowDialog()
        Call ItemSel.Dispose()
        If Salida Then
            Clientes.Text = CStr(NroItem)
        End If
    End Sub

    Private Sub Año_ValueChanged(sender As Object, e As EventArgs) Handles Año.ValueChanged

    End Sub

    Private Sub Dia_ValueChanged(sender As Object, e As EventArgs) Handles Dia.ValueChanged

    End Sub

    Private Sub JrBtnNet20_Click(sender As Object, e As EventArgs) Handles JrBtnNet20.Click

    End Sub

    Private Sub Mes_ValueChanged(sender As Object, e As EventArgs) Handles Mes.ValueChanged

    End Sub
End Class
