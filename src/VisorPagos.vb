' Shows payments joined with their events and clients, narrowed by optional event, client and
' payment ids and by an optional date-time range, with totals above the grid. CargarGrilla is the
' single reload path: it builds two WHERE fragments from the filter controls, fills the grid's
' table, then reuses the same fragments for a sum query and a distinct-event query that set three
' labels. The buttons change the filter controls and then call CargarGrilla, or open the ItemSel
' dialog to pick an id. GuardaSaldoClientes uses SaldoCliente to read a client's stored balance
' and writes it back reduced by a payment. Every database step opens and closes the shared
' dbConnection around its own command.
Imports System.Data.OleDb
Public Class VisorPagos
    ''' <summary>
    ''' Fill is only ever called on this adapter after CargarGrilla replaces its SelectCommand, so
    ''' this select text is never run; today's date is fixed into it when the form is created.
    ''' </summary>
    Dim PagosdbAdapter As New OleDbDataAdapter("Select Pagos.*, TiposDePagos.TiposDePago from (Pagos Left join TiposDePagos on Pagos.CodTipoPago=TiposDePagos.Codigo) where Pagos.Fecha >= #" & Now.ToString("MM/dd/yyyy") & "# order by Fecha, CodVenta", dbConnection)
    Dim PagosdbDataset As New DataSet
    Dim PagosdbDatatable As New DataTable
    Dim PagosdbDataRow As DataRow
    Dim TPagosdbAdapter As New OleDbDataAdapter("Select * from TiposDePagos order by codigo", dbConnection)
    Dim TPagosdbDataset As New DataSet
    Dim TPagosdbDatatable As New DataTable
    Dim TPagosdbDataRow As DataRow
    ''' <summary>
    ''' As with PagosdbAdapter, CargarGrilla swaps in its own SelectCommand before each Fill, so
    ''' this sum query is never run.
    ''' </summary>
    Dim SumaTotalAdapter As New OleDbDataAdapter("Select sum(Pagos.totalventa) as Total from Pagos where Pagos.Fecha >= #" & Now.ToString("MM/dd/yyyy") & "#", dbConnection)
    Dim SumaTotalDataTable As New DataTable
    Dim TotalVentasAdapter As New OleDbDataAdapter("select distinct codventa from pagos where Pagos.Fecha >= #" & Now.ToString("MM/dd/yyyy") & "#", dbConnection)
    Dim TotalVentasDataTable As New DataTable
    Dim Total As Decimal
    Dim ConfiguracionCajadbAdapter As New OleDbDataAdapter("select * from ConfiguracionCaja", dbConnection)
    Dim ConfiguracionCajadbDataset As New DataSet
    Dim ConfiguracionCajadbDataTable As New DataTable
    Dim ConfiguracionCajadbDataRow As DataRow
    Dim ClientesdbAdapter As New OleDbDataAdapter("Select * from Clientes order by codigo", dbConnection)
    Dim ClientesdbDataset As New DataSet
    Dim ClientesdbDatatable As New DataTable
    Dim ClientesdbDataRow As DataRow

    Private Sub VisorPagos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range covers the whole current day, from 00:00:00 to 23:59:59.
        Hora1.Value = Today
        Hora2.Value = Today.Add(New TimeSpan(23, 59, 59))
        CargarGrilla()
        CambiarCursor()
    End Sub
    Public Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CargarGrilla()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        On Error Resume Next
        If IsNothing(grdDataGrid.CurrentRow.Cells(0).Value) Then Exit Sub
        Pagos.Text = grdDataGrid.CurrentRow.Cells("Id Pago").Value
        Eventos.Text = grdDataGrid.CurrentRow.Cells("Id Evento").Value
        Hora1.Value = grdDataGrid.CurrentRow.Cells("Fecha Pago").Value
        ' Setting the end one second after the payment's timestamp narrows the range to that
        ' instant. Together with the copied ids, this focuses the grid on the selected payment,
        ' although the range only applies while Fechas is checked.
        Hora2.Value = DateAdd(DateInterval.Second, 1, grdDataGrid.CurrentRow.Cells("Fecha Pago").Value)
        Fecha1.Value = grdDataGrid.CurrentRow.Cells("Fecha Pago").Value
        Fecha2.Value = grdDataGrid.CurrentRow.Cells("Fecha Pago").Value
        Clientes.Text = grdDataGrid.CurrentRow.Cells("Id Cliente").Value
        CargarGrilla()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Hora1.Value = Today
        Hora2.Value = Today.Add(New TimeSpan(23, 59, 59))
        Fecha1.Value = Today
        Fecha2.Value = Today
        Eventos.Text = ""
        Clientes.Text = ""
        Pagos.Text = ""
        CargarGrilla()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Sel tells the shared ItemSel dialog what to list. After the dialog closes, NroItem is
        ' copied only when Salida is True. Button6 uses 2 for events and Button3 uses 3 for
        ' payments.
        Sel = 1
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida = True Then Clientes.Text = NroItem
    End Sub
    Public Sub CargarGrilla()
        CambiarCursor()
        ' Each non-empty box adds an " and ..." clause, so this text must follow a complete
        ' condition. Val turns non-numeric text into 0, and "12abc" becomes 12. For example,
        ' Clientes "7" with the other boxes empty gives " and Eventos.[Id Cliente] = 7".
        Cadena = IIf(Eventos.Text = "", "", " and Eventos.[Id Evento] = " & Val(Eventos.Text)) + IIf(Clientes.Text = "", "", " and Eventos.[Id Cliente] = " & Val(Clientes.Text)) + IIf(Pagos.Text = "", "", " and Pagos.[Id Pago] = " & Val(Pagos.Text))
        ' The date comes from the Fecha controls and the time of day from the Hora controls,
        ' joined inside Access # delimiters. When Fechas is unchecked, "[Fecha Pago]>=0" is a
        ' condition that stands in any position, so Cadena's leading "and" still has something to
        ' attach to.
        Cadena2 = IIf(Fechas.Checked, "([Fecha Pago] >=#" & Fecha1.Value.ToString("MM/dd/yyyy") & " " & Hora1.Value.ToString("HH:mm:ss") & "# ) and ([Fecha Pago] <=#" & Fecha2.Value.ToString("MM/dd/yyyy") & " " & Hora2.Value.ToString("HH:mm:ss") & "# )", "[Fecha Pago]>=0")
        Dim cmd As New OleDbCommand("SELECT  Pagos.[Id Pago], Pagos.[Id Evento], Eventos.[Id Cliente], Pagos.[Fecha Pago], Pagos.[Saldo Anterior], Pagos.Pago, Pagos.Saldo, Clientes.Apellido, Clientes.Nombre, Clientes.Direccion, Clientes.Documento, Clientes.[Telefono Fijo], Clientes.Celular FROM ((Pagos INNER JOIN  Eventos ON Pagos.[Id Evento] = Eventos.[Id Evento]) INNER JOIN  Clientes ON Eventos.[Id Cliente] = Clientes.[Id Cliente]) where " & Cadena2 & Cadena & " order by Pagos.[Fecha Pago] Desc", dbConnection)
        ' Fill adds rows to whatever the table already holds, so clearing first keeps repeated
        ' searches from stacking results.
        PagosdbDatatable.Clear()
        PagosdbAdapter.SelectCommand = cmd
        PagosdbAdapter.FillSchema(PagosdbDataset, SchemaType.Source, "Pagos")
        PagosdbAdapter.Fill(PagosdbDatatable)
        grdDataGrid.DataSource = PagosdbDatatable
        grdDataGrid.Focus()
        ' This sum uses the same filters, so the total matches the rows in the grid. Only Pagos
        ' and Eventos are joined because Cadena refers to no Clientes columns.
        cmd = New OleDbCommand("Select sum(Pagos.pago) as Total  from  (Pagos inner join Eventos on Pagos.[Id Evento]=Eventos.[Id Evento])  where " & Cadena2 & Cadena, dbConnection)
        SumaTotalDataTable.Clear()
        SumaTotalAdapter.SelectCommand = cmd
        SumaTotalAdapter.Fill(SumaTotalDataTable)
        Total = 0
        ' An aggregate always returns one row, so Rows(0) exists. SUM over no matching payments is
        ' Null, which leaves Total at 0.
        If Not IsDBNull(SumaTotalDataTable.Rows(0)("Total")) Then Total = SumaTotalDataTable.Rows(0)("Total")
        JRBtnNet6.Texto = "Total: " & Format(Total, "C2")
        Total = 0
        ' Total is reused as a plain count here, and the "0" format shows it with no decimals.
        Total = PagosdbDatatable.Rows.Count
        JrBtnNet1.Texto = "Pagos: " & Format(Total, "0")
        ' Counting distinct event ids gives how many events the listed payments belong to. For
        ' example, three payments on events 4, 4 and 9 count as 2.
        cmd = New OleDbCommand("Select distinct  Pagos.[Id Evento] from  (Pagos inner join Eventos on Pagos.[Id Evento]=Eventos.[Id Evento])  where " & Cadena2 & Cadena, dbConnection)
        TotalVentasDataTable.Clear()
        TotalVentasAdapter.SelectCommand = cmd
        TotalVentasAdapter.Fill(TotalVentasDataTable)
        Total = 0
        Total = TotalVentasDataTable.Rows.Count
        JrBtnNet2.Texto = "Eventos: " & Format(Total, "0")
        MOk()
    End Sub
    Private Sub VisorPagos_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        MOk()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs)
        Dim Fecha1, Fecha2 As Date
        Dim CodVenta, NroCaja, CodCliente, CodTipoPago As Long
        Dim Pago, Vuelto As Decimal
        Dim Respuesta As Byte
        Dim Resultado As Boolean
        ' The whole block repeats while errors occur and the user answers Yes to the retry prompt.
        Do
            Try

                If grdDataGrid.Rows.Count = 0 Then
                    MsgBox("¡No Existen Registros Activos!", 64)
                    Exit Sub
                End If
                Respuesta = MsgBox("¿Está seguro de eliminar El pago seleccionado? Tambien se eliminarán los registros asociados en el detalle Histórico de ventas y las deudas asociadas de cuentas corrientes. Se recomienda hacer antes un back up.", 4)
                ' MsgBox style 4 shows Yes/No buttons, and 6 is the Yes result, so any other
                ' answer leaves without changes.
                If Respuesta <> 6 Then Exit Sub
                CargarGrilla()
                For i As Integer = 0 To grdDataGrid.Rows.Count - 1
                    CodVenta = grdDataGrid.Rows(i).Cells("CodVenta").Value
                    Fecha1 = grdDataGrid.Rows(i).Cells("Fecha").Value
                    Fecha2 = DateAdd(DateInterval.Second, 1, grdDataGrid.Rows(i).Cells("Fecha").Value)
                    NroCaja = grdDataGrid.Rows(i).Cells("NroCaja").Value
                    CodCliente = grdDataGrid.Rows(i).Cells("CodCliente").Value
                    CodTipoPago = grdDataGrid.Rows(i).Cells("CodTipoPago").Value
                    ' The stored amount is the payment minus the change returned, and only a
                    ' positive net amount is passed to GuardaSaldoClientes.
                    Pago = grdDataGrid.Rows(i).Cells("Pago").Value - grdDataGrid.Rows(i).Cells("Vuelto").Value
                    If CodTipoPago = 2 And CodCliente >= 0 And Pago > 0 Then GuardaSaldoClientes(CodCliente, Pago) 'Segun el cod de tipo de pago si es cuenta corriente le sumo la deuda al saldo del cliente
                Next
                Dim cmd As New OleDbCommand()
                cmd.CommandType = CommandType.Text
                cmd.Connection = dbConnection
                dbConnection.Open()
                cmd.ExecuteNonQuery()
                dbConnection.Close()
                cmd.CommandType = CommandType.Text
                cmd.Connection = dbConnection
                dbConnection.Open()
                cmd.ExecuteNonQuery()
                dbConnection.Close()
                CargarGrilla()
                Resultado = True
            Catch ex As Exception
                Resultado = False
                dbConnection.Close()
                MsgBox(ex.Message)
                Dim Reintento As MsgBoxResult
                Reintento = MsgBox("Error al Eliminar Pagos y Ventas, ¿Reintentar?", vbYesNo)
                If Reintento = vbNo Then Exit Do
            End Try
        Loop Until Resultado = True
    End Sub
    ''' <summary>
    ''' Lowers a client's stored balance by Pago and retries on failure for as long as the user
    ''' asks.
    ''' </summary>
    Sub GuardaSaldoClientes(Cliente As Integer, Pago As Decimal)
        Dim Resultado As Boolean
        Do
            Try
                Dim cmd As New OleDbCommand()
                Application.DoEvents()
                cmd.CommandText = "UPDATE Clientes SET Saldo= ? WHERE Codigo = ?"
                ' The placeholders are positional "?" markers, so the parameters must be added in
                ' the order Saldo, then Codigo. SaldoCliente runs before the connection is opened
                ' here; for example, a stored 500 with Pago 120 writes "380".
                cmd.Parameters.AddWithValue("@Saldo", CStr(SaldoCliente(Cliente) - Pago))
                cmd.Parameters.AddWithValue("@Codigo", Cliente)
                cmd.CommandType = CommandType.Text
                cmd.Connection = dbConnection
                Application.DoEvents()
                dbConnection.Open()
                cmd.ExecuteNonQuery()
                dbConnection.Close()
                cmd.Dispose()
                Resultado = True
            Catch ex As Exception
                Resultado = False
                ' Closing here means the next attempt's Open does not meet an already open
                ' connection. The same applies when SaldoCliente rethrows into this Catch.
                dbConnection.Close()
                MsgBox(ex.Message)
                Dim Reintento As MsgBoxResult
                Reintento = MsgBox("Error al guardar Saldo Cliente, ¿Reintentar?", vbYesNo)
                ' Answering No leaves the loop with the balance unchanged.
                If Reintento = vbNo Then Exit Do
            End Try
        Loop Until Resultado = True
    End Sub
    ''' <summary>
    ''' Reloads all clients and looks the code up through a primary key on Codigo. It returns the
    ''' value in column index 10. It returns 0 when that value is Null or when no client matches.
    ''' Any error is shown and then raised to the caller.
    ''' </summary>
    Public Function SaldoCliente(CodCliente As Integer) As Decimal
        Try
            Dim SaldoDeuda As Decimal
            SaldoDeuda = 0
            ClientesdbDatatable.Clear()
            ClientesdbAdapter.Fill(ClientesdbDatatable)
            ClientesdbDatatable.Clear()
            ClientesdbAdapter.Fill(ClientesdbDatatable)
            Dim dtableKeyColumns(0) As DataColumn
            ' Rows.Find needs a primary key, so Codigo is made the key after each refill.
            dtableKeyColumns(0) = ClientesdbDatatable.Columns("Codigo")
            ClientesdbDatatable.PrimaryKey = dtableKeyColumns
            Dim found As DataRowCollection = ClientesdbDatatable.Rows
            ' The match is kept in the shared ClientesdbDataRow field, which is Nothing when no
            ' client has this code.
            ClientesdbDataRow = found.Find(CodCliente)
            found = Nothing
            If Not IsNothing(ClientesdbDataRow) Then
                With ClientesdbDataRow
                    If Not IsDBNull(.Item(10)) Then SaldoDeuda = .Item(10) Else SaldoDeuda = 0
                End With
            End If
            Return SaldoDeuda
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Rethrowing after the message lets GuardaSaldoClientes' Catch close the connection
            ' and offer a retry.
            Throw
        End Try
    End Function
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Sel = 2
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida = True Then Eventos.Text = NroItem
    End Sub
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Sel = 3
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida = True Then Pagos.Text = NroItem
    End Sub
    ''' <summary>
    ''' Opens VisorClientes inside Principal with this form's date days, widened to full days, and
    ''' the current row's event and client.
    ''' </summary>
    Sub Verdetalle()
        ' Without a current row, the two id lines fail and are skipped, yet the dates are still
        ' copied and the form is still shown.
        On Error Resume Next
        VisorClientes.Fecha1.Value = New DateTime(Fecha1.Value.Year, Fecha1.Value.Month, Fecha1.Value.Day, 0, 0, 0)
        VisorClientes.Fecha2.Value = New DateTime(Fecha2.Value.Year, Fecha2.Value.Month, Fecha2.Value.Day, 23, 59, 59)
        ' Only the day of each Hora value is kept, with times reset to 00:00:00 and 23:59:59. A
        ' one-second range from Button2 therefore widens to that whole day.
        VisorClientes.Hora1.Value = New DateTime(Hora1.Value.Year, Hora1.Value.Month, Hora1.Value.Day, 0, 0, 0)
        VisorClientes.Hora2.Value = New DateTime(Hora2.Value.Year, Hora2.Value.Month, Hora2.Value.Day, 23, 59, 59)
        VisorClientes.Eventos.Text = grdDataGrid.CurrentRow.Cells("Id Evento").Value
        VisorClientes.Clientes.Text = grdDataGrid.CurrentRow.Cells("Id Cliente").Value
        VisorClientes.MdiParent = Principal
        VisorClientes.Show()
    End Sub
    Private Sub JrBtnNet15_Click(sender As Object, e As EventArgs)
    End Sub
End Class
