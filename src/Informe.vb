' Builds a summary of events and payments for a chosen year, month or day, with optional filters
' by client, event and payment id. It shows counts, totals and the amount still owed.
' CargarInforme turns the period controls into the Dia1–Dia2 range and runs four aggregate
' queries. It reuses two adapters and their tables by swapping SelectCommand before each Fill,
' then writes the results into label texts. Printing and preview only redraw those label texts, so
' the figures printed are those of the last CargarInforme call. The detail buttons open VisorPagos
' or VisorEventos with the same range, and the selector buttons fill the filter boxes through the
' shared Sel, Salida and NroItem values.
Imports System
Imports System.Data
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Public Class Informe
    Dim PagosdbAdapter As New OleDbDataAdapter("Select Pagos.*, TiposDePagos.TiposDePago from (Pagos Left join TiposDePagos on Pagos.CodTipoPago=TiposDePagos.Codigo) where Pagos.Fecha >= #" & Now.ToString("MM/dd/yyyy") & "# order by Fecha, CodVenta", dbConnection)
    Dim PagosdbDataset As New DataSet
    Dim PagosdbDatatable As New DataTable
    Dim PagosdbDataRow As DataRow

    Dim TPagosdbAdapter As New OleDbDataAdapter("Select * from TiposDePagos order by codigo", dbConnection)
    Dim TPagosdbDataset As New DataSet
    Dim TPagosdbDatatable As New DataTable
    Dim TPagosdbDataRow As DataRow

    ''' <summary>
    ''' The query text here is fixed when the form is created. CargarInforme replaces SelectCommand
    ''' before every Fill, so this initial query is not the one that runs there.
    ''' </summary>
    Dim SumaTotalAdapter As New OleDbDataAdapter("Select sum(Pagos.pago) as Total from Pagos where Pagos.Fecha >= #" & Now.ToString("MM/dd/yyyy") & "#", dbConnection)
    Dim SumaTotalDataTable As New DataTable

    ''' <summary>
    ''' CargarInforme also gives this adapter a new count query before each Fill, in the same way as
    ''' SumaTotalAdapter.
    ''' </summary>
    Dim TotalVentasAdapter As New OleDbDataAdapter("select distinct codventa from pagos where Pagos.Fecha >= #" & Now.ToString("MM/dd/yyyy") & "#", dbConnection)
    Dim TotalVentasDataTable As New DataTable

    'Pagos con Deudas de Clientes
    Dim PagosDeudasClientesdbAdapter As New OleDbDataAdapter
    Dim PagosDeudasClientesdbDataset As New DataSet
    Dim PagosDeudasClientesdbDatatable As New DataTable
    Dim PagosDeudasClientesdbDataRow As DataRow
    Dim SumaDeudasClientesdbAdapter As New OleDbDataAdapter
    Dim SumaDeudasClientesdbDataset As New DataSet
    Dim SumaDeudasClientesdbDatatable As New DataTable
    Dim SumaDeudasClientesdbDataRow As DataRow

    ''' <summary>
    ''' Scratch value shared by all four aggregates. It is reset to 0 before each read so a NULL
    ''' result leaves it at zero instead of the previous figure.
    ''' </summary>
    Dim Total As Decimal
    ''' <summary>
    ''' These fields persist between calls. CargarInforme resets them only for the period option
    ''' that is checked, and the detail methods also overwrite Dia2.
    ''' </summary>
    Dim Dia1 As Date = Now
    Dim Dia2 As Date = Now

    Dim ConfiguracionCajadbAdapter As New OleDbDataAdapter("select * from ConfiguracionCaja", dbConnection)
    Dim ConfiguracionCajadbDataset As New DataSet
    Dim ConfiguracionCajadbDataTable As New DataTable
    Dim ConfiguracionCajadbDataRow As DataRow


    Private Sub InformeDiario_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' On days 29–31, Mes is moved to the 28th of the current month. CargarInforme reads only
        ' its year and month for the range.
        JrBtnNet4.Texto = Divisa()
        If Now.Day > 28 Then
            Mes.Value = New Date(Now.Year, Now.Month, 28)
        End If
        CargarInforme()

    End Sub


    ''' <summary>
    ''' linea_actual is the print cursor, counted in line heights from the top of the page. copias
    ''' counts the copies emitted so far.
    ''' </summary>
    Dim linea_actual As Integer = 0
    Dim pagina As Integer = 1  '1 = imprimiendo pagina 1;  2 = imprimiendo página 2
    Dim copias As Integer = 1
    Public Sub CargarInforme()
        CambiarCursor()
        ' Cadena is first used for the title text. It is reused below for the SQL filter fragment.
        Cadena = "Informe de Eventos -"
        If anual.Checked Then Cadena = Cadena & " Año  " & Año.Value.Year
        If mensual.Checked Then Cadena = Cadena & " Mes  " & Mes.Text
        If diario.Checked Then Cadena = Cadena & " Día  " & Dia.Value.Date
        If Clientes.Text <> "" Then Cadena = Cadena & " Cliente " & Clientes.Text
        If Eventos.Text <> "" Then Cadena = Cadena & " Evento " & Eventos.Text
        If Pagos.Text <> "" Then Cadena = Cadena & " Pago " & Pagos.Text
        JrBtnNet20.Texto = Cadena

        ' Parsing the string gives a Date whose TimeOfDay is 23:59:59, which is added to Dia2
        ' below.
        Dim Hora1 As Date = "00:00:00"
        Dim Hora2 As Date = "23:59:59"
        If diario.Checked = True Then
            Dia1 = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day)
            Dia2 = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day)
        End If
        If mensual.Checked Then
            Dia1 = New Date(Mes.Value.Year, Mes.Value.Month, 1)
            Dia2 = New Date(Mes.Value.Year, Mes.Value.Month, 1)
            'último día del mes
            Dia2 = DateAdd(DateInterval.Month, 1, Dia2)
            Dia2 = DateAdd(DateInterval.Day, -1, Dia2)
        End If
        If anual.Checked Then
            Dia1 = New Date(Año.Value.Year, 1, 1)
            Dia2 = New Date(Año.Value.Year, 12, 31)
        End If
        ' This makes the upper bound inclusive for the whole last day. For example, 31 Mar 00:00
        ' becomes 31 Mar 23:59:59.
        Dia2 = Dia2.Add(Hora2.TimeOfDay)

        ' Each non-empty filter box adds an AND clause, and Val turns its text into a number, so
        ' "15" gives " and [Id Cliente] = 15". Empty boxes add nothing.
        Cadena = IIf(Clientes.Text = "", "", " and [Id Cliente] = " & Val(Clientes.Text) & "") + IIf(Eventos.Text = "", "", " and [Id Evento] = " & Val(Eventos.Text) & "")
        Dim Comando As OleDbCommand

        ' The dates are formatted month-first inside # delimiters with a fixed pattern, so the
        ' literal does not depend on the machine's culture.
        Comando = New OleDbCommand("Select sum(Total) as Total from Eventos where ([Fecha Evento]>=#" & Format(Dia1, "MM/dd/yyyy HH:mm:ss") & "# ) and ([Fecha Evento] <=#" & Format(Dia2, "MM/dd/yyyy HH:mm:ss") & "# )" & Cadena & "  ", dbConnection)
        SumaTotalDataTable.Clear()
        SumaTotalAdapter.SelectCommand = Comando
        SumaTotalAdapter.Fill(SumaTotalDataTable)
        Total = 0
        ' SUM over no matching rows still returns one row holding NULL, so Total stays 0 in that
        ' case.
        If Not IsDBNull(SumaTotalDataTable.Rows(0)("Total")) Then Total = SumaTotalDataTable.Rows(0)("Total")
        JrBtnNet5.Texto = Format(Total, "C2")

        ' COUNT always returns a number. The count query is still given the same NULL guard as the
        ' sums.
        Comando = New OleDbCommand("Select count([Eventos].[Id Evento] ) as Total from Eventos where ([Eventos].[Fecha Evento]>=#" & Format(Dia1, "MM/dd/yyyy HH:mm:ss") & "# ) and ([Eventos].[Fecha Evento] <=#" & Format(Dia2, "MM/dd/yyyy HH:mm:ss") & "# )" & Cadena & "  ", dbConnection)
        TotalVentasDataTable.Clear()
        TotalVentasAdapter.SelectCommand = Comando
        TotalVentasAdapter.Fill(TotalVentasDataTable)
        Total = 0
        If Not IsDBNull(TotalVentasDataTable.Rows(0)("Total")) Then Total = TotalVentasDataTable.Rows(0)("Total")
        JrBtnNet2.Texto = Format(Total, "0")

        '************************************** Pagos para Ingresos **********************************
        Cadena = IIf(Clientes.Text = "", "", " and [Id Cliente] = " & Val(Clientes.Text) & "") + IIf(Eventos.Text = "", "", " and Pagos.[Id Evento] = " & Val(Eventos.Text) & "") + IIf(Pagos.Text = "", "", " and [Id Pago] = " & Val(Pagos.Text) & "")
        ' Payments are selected by their own Fecha Pago, not the event date. A payment made in
        ' range for an event outside the range is therefore still counted.
        Comando = New OleDbCommand("Select sum(pago) as Total from (Pagos inner join Eventos on Pagos.[Id Evento]=Eventos.[Id Evento]) where ([Pagos].[Fecha Pago]>=#" & Format(Dia1, "MM/dd/yyyy HH:mm:ss") & "# ) and ([Pagos].[Fecha Pago] <=#" & Format(Dia2, "MM/dd/yyyy HH:mm:ss") & "# )" & Cadena & "  ", dbConnection)
        SumaTotalDataTable.Clear()
        SumaTotalAdapter.SelectCommand = Comando
        SumaTotalAdapter.Fill(SumaTotalDataTable)
        Total = 0
        If Not IsDBNull(SumaTotalDataTable.Rows(0)("Total")) Then Total = SumaTotalDataTable.Rows(0)("Total")
        JrBtnNet8.Texto = Format(Total, "C2")

        Comando = New OleDbCommand("Select count([Pagos].[pago]) as Total from (Pagos inner join Eventos on Pagos.[Id Evento]=Eventos.[Id Evento]) where ([Pagos].[Fecha Pago]>=#" & Format(Dia1, "MM/dd/yyyy HH:mm:ss") & "# ) and ([Pagos].[Fecha Pago] <=#" & Format(Dia2, "MM/dd/yyyy HH:mm:ss") & "# )" & Cadena & "  ", dbConnection)
        TotalVentasDataTable.Clear()
        TotalVentasAdapter.SelectCommand = Comando
        TotalVentasAdapter.Fill(TotalVentasDataTable)
        Total = 0
        If Not IsDBNull(TotalVentasDataTable.Rows(0)("Total")) Then Total = TotalVentasDataTable.Rows(0)("Total")
        JrBtnNet7.Texto = Format(Total, "0")

        ' The amount owed is computed by parsing the currency-formatted label texts back with
        ' CDec, so it follows the current culture's currency format. For example, 1,500.00 minus
        ' 600.00 gives 900.00.
        Total = CDec(JrBtnNet5.Texto) - CDec(JrBtnNet8.Texto)
        JrBtnNet36.Texto = Format(Total, "C2")

        MOk()
    End Sub

    Private Sub JrBtnNet21_Click(sender As Object, e As EventArgs)
        CargarInforme()
    End Sub

    ''' <summary>
    ''' Copies the current period into VisorPagos's date and time pickers, giving each a full
    ''' date-time. Only the client filter is passed on.
    ''' </summary>
    Sub verdetallePagos()
        If anual.Checked Then
            VisorPagos.Fecha1.Value = New Date(Año.Value.Year, 1, 1, 0, 0, 0)
            VisorPagos.Fecha2.Value = New Date(Año.Value.Year, 12, 31, 23, 59, 59)
            VisorPagos.Hora1.Value = New Date(Año.Value.Year, 1, 1, 0, 0, 0)
            VisorPagos.Hora2.Value = New Date(Año.Value.Year, 12, 31, 23, 59, 59)
        End If
        If mensual.Checked Then
            VisorPagos.Fecha1.Value = New Date(Mes.Value.Year, Mes.Value.Month, 1, 0, 0, 0)

            ' Starts at 23:59:59 on the 1st so the month-end value already carries the end-of-day
            ' time. For example, April gives 1 May, then 30 Apr 23:59:59. This overwrites the
            ' shared Dia2 field.
            Dia2 = New Date(Mes.Value.Year, Mes.Value.Month, 1, 23, 59, 59)
            Dia2 = DateAdd(DateInterval.Month, 1, Dia2)
            Dia2 = DateAdd(DateInterval.Day, -1, Dia2)

            VisorPagos.Fecha2.Value = Dia2
            VisorPagos.Hora1.Value = New Date(Mes.Value.Year, Mes.Value.Month, 1, 0, 0, 0)
            ' Dia2.Day holds the last day number computed above, such as 30 for April.
            VisorPagos.Hora2.Value = New Date(Mes.Value.Year, Mes.Value.Month, Dia2.Day, 23, 59, 59)
        End If
        If diario.Checked Then
            VisorPagos.Fecha1.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 0, 0, 0)
            VisorPagos.Fecha2.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 23, 59, 59)
            VisorPagos.Hora1.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 0, 0, 0)
            VisorPagos.Hora2.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 23, 59, 59)
        End If
        VisorPagos.Clientes.Text = Clientes.Text
        VisorPagos.MdiParent = Principal
        VisorPagos.Show()
    End Sub
    Private Sub JrBtnNet15_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub JrBtnNet17_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Same range logic as verdetallePagos, but no filter box values are passed to VisorEventos.
    ''' </summary>
    Sub verdetalleEventos()
        If anual.Checked Then
            VisorEventos.Fecha1.Value = New Date(Año.Value.Year, 1, 1, 0, 0, 0)
            VisorEventos.Fecha2.Value = New Date(Año.Value.Year, 12, 31, 23, 59, 59)
            VisorEventos.Hora1.Value = New Date(Año.Value.Year, 1, 1, 0, 0, 0)
            VisorEventos.Hora2.Value = New Date(Año.Value.Year, 12, 31, 23, 59, 59)
        End If
        If mensual.Checked Then
            VisorEventos.Fecha1.Value = New Date(Mes.Value.Year, Mes.Value.Month, 1, 0, 0, 0)

            Dia2 = New Date(Mes.Value.Year, Mes.Value.Month, 1, 23, 59, 59)
            Dia2 = DateAdd(DateInterval.Month, 1, Dia2)
            Dia2 = DateAdd(DateInterval.Day, -1, Dia2)

            VisorEventos.Fecha2.Value = Dia2
            VisorEventos.Hora1.Value = New Date(Mes.Value.Year, Mes.Value.Month, 1, 0, 0, 0)
            VisorEventos.Hora2.Value = New Date(Mes.Value.Year, Mes.Value.Month, Dia2.Day, 23, 59, 59)
        End If
        If diario.Checked Then
            VisorEventos.Fecha1.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 0, 0, 0)
            VisorEventos.Fecha2.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 23, 59, 59)
            VisorEventos.Hora1.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 0, 0, 0)
            VisorEventos.Hora2.Value = New Date(Dia.Value.Year, Dia.Value.Month, Dia.Value.Day, 23, 59, 59)
        End If
        VisorEventos.MdiParent = Principal
        VisorEventos.Show()
    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Clears every filter so the reload covers the whole period.
        Pagos.Text = ""
        Eventos.Text = ""
        Clientes.Text = ""
        CargarInforme()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CargarInforme()

    End Sub

    Private Sub Año_ValueChanged(sender As Object, e As EventArgs) Handles Año.ValueChanged

    End Sub

    Private Sub Mes_ValueChanged(sender As Object, e As EventArgs) Handles Mes.ValueChanged

    End Sub

    Private Sub Dia_ValueChanged(sender As Object, e As EventArgs) Handles Dia.ValueChanged

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = ImprimirInforme
        PrintDialog1.PrinterSettings = ImprimirInforme.PrinterSettings

        Dim DR As DialogResult = PrintDialog1.ShowDialog()

        If DR = System.Windows.Forms.DialogResult.OK Then
            ' The cursor is reset so the first page starts at the top.
            linea_actual = 0
            ImprimirInforme.PrinterSettings = PrintDialog1.PrinterSettings
            ' Setting copias to the requested count makes PrintPage treat its first page as the
            ' last copy. The document therefore emits one page per print.
            copias = ImprimirInforme.PrinterSettings.Copies
            ImprimirInforme.Print()
        End If

    End Sub
    Private Sub ImprimirInforme_PrintPage(sender As Object, e As PrintPageEventArgs) Handles ImprimirInforme.PrintPage
        Dim fuente As Font = New Font("arial", 10, FontStyle.Regular)
        Dim fuente2 As Font = New Font("arial", 12, FontStyle.Bold)
        ' The height is truncated to an Integer, and each row's y position is alto_linea times
        ' linea_actual.
        Dim alto_linea As Integer = fuente.GetHeight(e.Graphics)

        'titulo
        linea_actual += 1
        e.Graphics.DrawString(JrBtnNet20.Texto, fuente2, Brushes.Black, 0, alto_linea * linea_actual)

        linea_actual += 1
        linea_actual += 1

        e.Graphics.DrawString(JrBtnNet3.Texto, fuente, Brushes.Black, 200, alto_linea * linea_actual)
        e.Graphics.DrawString(JrBtnNet4.Texto, fuente, Brushes.Black, 400, alto_linea * linea_actual)

        linea_actual += 1
        linea_actual += 1
        e.Graphics.DrawString("Eventos", fuente2, Brushes.Black, 10, alto_linea * linea_actual)

        linea_actual += 1
        linea_actual += 1

        e.Graphics.DrawString(JrBtnNet1.Texto, fuente, Brushes.Black, 10, alto_linea * linea_actual)
        e.Graphics.DrawString(JrBtnNet2.Texto, fuente, Brushes.Black, 200, alto_linea * linea_actual)
        e.Graphics.DrawString(JrBtnNet5.Texto, fuente, Brushes.Black, 400, alto_linea * linea_actual)

        linea_actual += 1
        ' The amount owed is drawn in red one line below the events row, further to the right.
        e.Graphics.DrawString("  Restan:   " & JrBtnNet36.Texto, fuente, Brushes.Red, 550, alto_linea * linea_actual)

        linea_actual += 1
        linea_actual += 1

        e.Graphics.DrawString(JrBtnNet6.Texto, fuente, Brushes.Black, 10, alto_linea * linea_actual)
        e.Graphics.DrawString(JrBtnNet7.Texto, fuente, Brushes.Black, 200, alto_linea * linea_actual)
        e.Graphics.DrawString(JrBtnNet8.Texto, fuente, Brushes.Black, 400, alto_linea * linea_actual)

        linea_actual += 1

        linea_actual += 1
        linea_actual += 1

        ' When the cursor passes the bottom margin, the page counter advances and the cursor
        ' returns to the top.
        If linea_actual * alto_linea >= e.MarginBounds.Bottom Then
            pagina += 1
            linea_actual = 0
            e.HasMorePages = True
        End If

        ' In a preview, extra copies are shown as further pages of the same document; a print
        ' leaves them to the printer. The counter and line
        ' position reset on the last one, so the next print or preview starts clean.
        If copias < ImprimirInforme.PrinterSettings.Copies Then
            copias += 1
            linea_actual = 0
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            linea_actual = 0
            copias = 1
        End If
        ' Both fonts are created anew for each page and disposed at its end.
        fuente.Dispose()
        fuente2.Dispose()

    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Only the cursor and page counter are reset here. copias is already 1 from the end of the
        ' last print, so the preview shows one page per requested copy.
        linea_actual = 0
        pagina = 1
        PrintPreviewDialog1.Document = ImprimirInforme
        PrintPreviewDialog1.ShowDialog()
    End Sub



    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        verdetallePagos()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        verdetalleEventos()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Sel tells the shared ItemSel dialog which list to offer. Salida and NroItem carry back
        ' whether an item was chosen and its id.
        Sel = 1
        ItemSel.ShowDialog()
        ' Disposing the default instance makes the next ShowDialog create a fresh ItemSel form.
        ItemSel.Dispose()
        If Salida = True Then
            Clientes.Text = NroItem
        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same selector flow with Sel = 2, filling the event filter box.
        Sel = 2
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida = True Then
            Eventos.Text = NroItem
        End If

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Same selector flow with Sel = 3, filling the payment filter box, which only the payment
        ' queries use.
        Sel = 3
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida = True Then
            Pagos.Text = NroItem
        End If

    End Sub

End Class
