Imports System.Data.OleDb
Public Class VisorClientes

    Private ReadOnly PagosDeudasClientesdbAdapter As New OleDbDataAdapter
    Private ReadOnly PagosDeudasClientesdbDataset As New DataSet
    Private ReadOnly PagosDeudasClientesdbDatatable As New DataTable
    Private ReadOnly PagosDeudasClientesdbDataRow As DataRow
    Private ReadOnly SumaDeudasClientesdbAdapter As New OleDbDataAdapter
    Private ReadOnly SumaDeudasClientesdbDataset As New DataSet
    Private ReadOnly SumaDeudasClientesdbDatatable As New DataTable
    Private ReadOnly SumaDeudasClientesdbDataRow As DataRow
    Private Total As Decimal

    Private Sub VisorPagosClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Hora1.Value = Now.ToString("dd/MM/yyyy 00:00:00")
        Hora2.Value = Now.ToString("dd/MM/yyyy 23:59:59")
        CargarGrilla()
        grdDataGrid.Columns("Hora Evento").DefaultCellStyle.Format = "HH:mm:ss"
        CambiarCursor()
    End Sub
    Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CargarGrilla()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Hora1.Value = Now.ToString("dd/MM/yyyy 00:00:00")
        Hora2.Value = Now.ToString("dd/MM/yyyy 23:59:59")
        Fecha1.Value = Now.ToString("dd/MM/yyyy")
        Fecha2.Value = Now.ToString("dd/MM/yyyy")
        Clientes.Text = ""
        Eventos.Text = ""
        CargarGrilla()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Sel = 1
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida = True Then
            Clientes.Text = NroItem
        End If
    End Sub
    Sub CargarGrilla()
        CambiarCursor()

        Cadena = IIf(Eventos.Text = "", "", " and Eventos.[Id Evento] = " & Val(Eventos.Text) & "") + IIf(Clientes.Text = "", "", " and Clientes.[Id Cliente] = " & Val(Clientes.Text) & "")

        Cadena2 = IIf(Fechas.Checked = True, "([Fecha Evento] >=#" & Fecha1.Value.ToString("MM/dd/yyyy") & " " & Hora1.Value.ToString("HH:mm:ss") & "# ) and (" & "[Fecha Evento] <=#" & Fecha2.Value.ToString("MM/dd/yyyy") & " " & Hora2.Value.ToString("HH:mm:ss") & "# )", "[Fecha Evento]>=0")

        Dim cmd As New OleDbCommand("Select * from  (Clientes inner join Eventos on Clientes.[Id Cliente]=Eventos.[Id Cliente]) where " & Cadena2 & Cadena & " order by [Fecha Evento] desc", dbConnection)
        PagosDeudasClientesdbDatatable.Clear()
        PagosDeudasClientesdbAdapter.SelectCommand = cmd
        PagosDeudasClientesdbAdapter.FillSchema(PagosDeudasClientesdbDataset, SchemaType.Source, "Eventos")
        PagosDeudasClientesdbAdapter.Fill(PagosDeudasClientesdbDatatable)
        grdDataGrid.DataSource = PagosDeudasClientesdbDatatable
        grdDataGrid.Focus()

        cmd = New OleDbCommand("Select distinct Clientes.[Id Cliente] from  (Clientes inner join Eventos on Clientes.[Id Cliente]=Eventos.[Id Cliente]) where " & Cadena2 & Cadena & "", dbConnection)

        SumaDeudasClientesdbDatatable.Clear()
        SumaDeudasClientesdbAdapter.SelectCommand = cmd
        SumaDeudasClientesdbAdapter.Fill(SumaDeudasClientesdbDatatable)
        Total = 0
        Total = SumaDeudasClientesdbDatatable.Rows.Count

        JrBtnNet2.Texto = "Clientes: " & Format(Total, "0")

        MOk()

    End Sub
    Private Sub VisorPagosClientes_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        MOk()

    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Sel = 2
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida = True Then
            Eventos.Text = NroItem
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        verdetalle()
    End Sub

    Sub verdetalle()

        If grdDataGrid.CurrentRow Is Nothing Then Exit Sub
        VisorEventos.Fecha1.Value = New Date(Fecha1.Value.Year, Fecha1.Value.Month, Fecha1.Value.Day, 0, 0, 0)
        VisorEventos.Fecha2.Value = New Date(Fecha2.Value.Year, Fecha2.Value.Month, Fecha2.Value.Day, 23, 59, 59)
        VisorEventos.Hora1.Value = New Date(Hora1.Value.Year, Hora1.Value.Month, Hora1.Value.Day, 0, 0, 0)
        VisorEventos.Hora2.Value = New Date(Hora2.Value.Year, Hora2.Value.Month, Hora2.Value.Day, 23, 59, 59)
        VisorEventos.Eventos.Text = grdDataGrid.CurrentRow.Cells("Id Evento").Value
        VisorEventos.Clientes.Text = grdDataGrid.CurrentRow.Cells("Clientes.Id Cliente").Value
        VisorEventos.MdiParent = Principal
        VisorEventos.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        On Error Resume Next
        If IsNothing(grdDataGrid.CurrentRow.Cells(0).Value) = True Then Exit Sub
        Eventos.Text = grdDataGrid.CurrentRow.Cells("Id Evento").Value
        Hora1.Value = grdDataGrid.CurrentRow.Cells("Fecha Evento").Value
        Hora2.Value = DateAdd(DateInterval.Second, 1, grdDataGrid.CurrentRow.Cells("Fecha Evento").Value)
        Fecha1.Value = grdDataGrid.CurrentRow.Cells("Fecha Evento").Value
        Fecha2.Value = grdDataGrid.CurrentRow.Cells("Fecha Evento").Value
        Clientes.Text = grdDataGrid.CurrentRow.Cells("Clientes.Id Cliente").Value
        CargarGrilla()
    End Sub


End Class
