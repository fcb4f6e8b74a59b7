' Lists events joined with their clients, filtered by an optional event id, an optional client id
' and a date-time range, and shows an event count, a client count and a summed total. Load and the
' buttons set the filter controls and then call CargarGrilla. CargarGrilla writes its WHERE
' fragments into inicio.Cadena2 and inicio.Cadena and runs three queries on inicio.dbConnection.
' The two summary queries share one adapter and one table, so they must be filled one after the
' other. The picker buttons open ItemSel and read inicio.NroItem back, and verdetalle passes the
' current row's ids to VisorPagos.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports System.AppDomain

Public Class VisorEventos

    Private ReadOnly PagosDeudasClientesdbAdapter As New OleDbDataAdapter
    Private ReadOnly PagosDeudasClientesdbDataset As New DataSet 'dataset usado solo para cargar la grilla
    Private ReadOnly PagosDeudasClientesdbDatatable As New DataTable
    Private ReadOnly PagosDeudasClientesdbDataRow As DataRow


    Private ReadOnly SumaDeudasClientesdbAdapter As New OleDbDataAdapter
    Private ReadOnly SumaDeudasClientesdbDataset As New DataSet 'dataset usado solo para cargar la grilla
    Private ReadOnly SumaDeudasClientesdbDatatable As New DataTable
    Private ReadOnly SumaDeudasClientesdbDataRow As DataRow

    Private Total As Decimal

    Private Sub VisorEventos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The time window runs from midnight to 23:59:59, so a filtered day is covered whole.
        Hora1.Value = Today
        Hora2.Value = Today.Add(New TimeSpan(23, 59, 59))


        Call CargarGrilla()
        ' The format is set after CargarGrilla because the column exists only once the table is
        ' bound.
        grdDataGrid.Columns("Hora Evento").DefaultCellStyle.Format = "HH:mm:ss"
        Call inicio.CambiarCursor()
    End Sub


    Public Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        CargarGrilla()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Hora1.Value = Today
        Hora2.Value = Today.Add(New TimeSpan(23, 59, 59))
        Fecha1.Value = Today
        Fecha2.Value = Today
        Clientes.Text = ""
        Eventos.Text = ""


        CargarGrilla()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Sel is set before the dialog opens, and the picked value is copied only when
        ' inicio.Salida comes back True.
        inicio.Sel = 1
        ItemSel.ShowDialog()
        ' Disposing the default instance means the next ShowDialog gets a new form.
        ItemSel.Dispose()
        If inicio.Salida = True Then
            Clientes.Text = inicio.NroItem
        End If
    End Sub

    Sub CargarGrilla()

        Call inicio.CambiarCursor()
        ' Each fragment begins with " and " so it can follow Cadena2, and an empty box adds
        ' nothing. For example, Eventos "12" gives " and Eventos.[Id Evento] = 12". Val turns
        ' non-numeric text into 0.
        inicio.Cadena = IIf(Eventos.Text = "", "", " and Eventos.[Id Evento] = " & Val(Eventos.Text) & "") &
        IIf(Clientes.Text = "", "", (" and Clientes.[Id Cliente] = " & Val(Clientes.Text) & ""))

        ' The date comes from Fecha and the time from Hora, joined inside # delimiters. When
        ' unchecked, "[Fecha Evento]>=0" keeps the WHERE clause well formed so Cadena can still be
        ' appended.
        inicio.Cadena2 = IIf(Fechas.Checked = True, "([Fecha Evento] >=#" & Fecha1.Value.ToString("MM/dd/yyyy") & " " & Hora1.Value.ToString("HH:mm:ss") & "# ) and ([Fecha Evento] <=#" & Fecha2.Value.ToString("MM/dd/yyyy") & " " & Hora2.Value.ToString("HH:mm:ss") & "# )", "[Fecha Evento]>=0")

        Dim DbCommand = New OleDbCommand("Select * from  (Eventos inner join Clientes on Eventos.[Id Cliente]=Clientes.[Id Cliente]) where " & inicio.Cadena2 & inicio.Cadena & " order by [Fecha Evento] desc", inicio.dbConnection)
        ' Clearing first makes a refresh replace the rows instead of adding to them.
        PagosDeudasClientesdbDatatable.Clear()
        PagosDeudasClientesdbAdapter.SelectCommand = DbCommand
        PagosDeudasClientesdbAdapter.FillSchema(PagosDeudasClientesdbDataset, SchemaType.Source, "Eventos")
        PagosDeudasClientesdbAdapter.Fill(PagosDeudasClientesdbDatatable)
        grdDataGrid.DataSource = PagosDeudasClientesdbDatatable

        grdDataGrid.Focus()
        Total = 0

        Total = PagosDeudasClientesdbDatatable.Rows.Count()

        JrBtnNet2.Texto = "Eventos: " & Format(Total, "0")

        ' The distinct client ids under the same filter give the client count as a row count.
        DbCommand = New OleDbCommand("Select distinct Eventos.[Id Cliente]  from  (Eventos inner join Clientes on Eventos.[Id Cliente]=Clientes.[Id Cliente]) where " & inicio.Cadena2 & inicio.Cadena & "", inicio.dbConnection)
        SumaDeudasClientesdbDatatable.Clear()
        SumaDeudasClientesdbAdapter.SelectCommand = DbCommand
        SumaDeudasClientesdbAdapter.Fill(SumaDeudasClientesdbDatatable)

        Total = 0

        Total = SumaDeudasClientesdbDatatable.Rows.Count()

        JrBtnNet3.Texto = "Clientes: " & Format(Total, "0")

        DbCommand = New OleDbCommand("Select sum(Eventos.Total) as Total  from  (Eventos inner join Clientes on Eventos.[Id Cliente]=Clientes.[Id Cliente]) where " & inicio.Cadena2 & inicio.Cadena & "", inicio.dbConnection)
        ' Clearing drops the client-id rows, so Rows(0) below is the single sum row.
        SumaDeudasClientesdbDatatable.Clear()
        SumaDeudasClientesdbAdapter.SelectCommand = DbCommand
        SumaDeudasClientesdbAdapter.Fill(SumaDeudasClientesdbDatatable)

        Total = 0
        ' SUM over no matching rows returns NULL, so Total stays 0 and shows as a zero currency
        ' amount.
        If IsDBNull(SumaDeudasClientesdbDatatable.Rows(0)("Total")) = False Then
            Total = SumaDeudasClientesdbDatatable.Rows(0)("Total")
        End If
        JrBtnNet4.Texto = "Total: " & Format(Total, "C2")

        Call inicio.MOk()
    End Sub

    Private Sub VisorEventos_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Call inicio.MOk()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        inicio.Sel = 2
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If inicio.Salida = True Then
            Eventos.Text = inicio.NroItem
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Call verdetalle()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Any failing statement is skipped and the next one runs, for example when there is no
        ' current row.
        On Error Resume Next
        If IsNothing(grdDataGrid.CurrentRow.Cells(0).Value) = True Then Exit Sub

        ' Narrows every filter to this row: its event id, its client id, its date, and a
        ' one-second window starting at its timestamp. The window applies only when Fechas is
        ' checked.
        Eventos.Text = grdDataGrid.CurrentRow.Cells("Id Evento").Value
        Hora1.Value = grdDataGrid.CurrentRow.Cells("Fecha Evento").Value
        Hora2.Value = DateAdd(DateInterval.Second, 1, grdDataGrid.CurrentRow.Cells("Fecha Evento").Value)
        Fecha1.Value = grdDataGrid.CurrentRow.Cells("Fecha Evento").Value
        Fecha2.Value = grdDataGrid.CurrentRow.Cells("Fecha Evento").Value
        ' The joined client id is read by its table-qualified column name.
        Clientes.Text = grdDataGrid.CurrentRow.Cells("Clientes.Id Cliente").Value

        CargarGrilla()
    End Sub
    Sub verdetalle()
        ' Without a selected row there are no ids to pass.
        If grdDataGrid.CurrentRow Is Nothing Then Exit Sub
        VisorPagos.Eventos.Text = grdDataGrid.CurrentRow.Cells("Id Evento").Value
        VisorPagos.Clientes.Text = grdDataGrid.CurrentRow.Cells("Clientes.Id Cliente").Value
        ' The filter boxes are set before Show, and the viewer opens non-modally inside Principal.
        VisorPagos.MdiParent = Principal
        VisorPagos.Show()

    End Sub

End Class
