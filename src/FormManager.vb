' Edits clients, their events and the events' payments on a form bound to a typed dataset, which
' is loaded on opening and saved through the table adapter manager. On load the form either moves
' to the event whose id the startup module holds or starts a new event for the current client.
' Separate OleDb adapters read the saved tables again whenever a new id or the amount paid is
' needed. Any change to a quantity or price recomputes the guest prices, the total and the
' balance. Aceptar saves and returns OK, while Cancelar discards every unsaved change and returns
' Cancel.
Imports System.Data.OleDb
Imports System.Windows.Forms
Partial Public Class FormManager
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private ReadOnly ClientesdbAdapter As New OleDbDataAdapter("Select * from Clientes ORDER BY [Id Cliente]", inicio.dbConnection)
    Private ReadOnly ClientesdbDataset As New DataSet
    Private ReadOnly ClientesdbDatatable As New DataTable


    Private ReadOnly EventosdbAdapter As New OleDbDataAdapter("Select * from Eventos ORDER BY [Id Evento]", inicio.dbConnection)
    Private ReadOnly EventosdbDataset As New DataSet
    Private ReadOnly EventosdbDatatable As New DataTable

    Private ReadOnly PagosdbAdapter As New OleDbDataAdapter("Select * from Pagos ORDER BY [Id Pago]", inicio.dbConnection)
    Private ReadOnly PagosdbDataset As New DataSet
    Private ReadOnly PagosdbDatatable As New DataTable

    Private ReadOnly MontoPagosdbAdapter As New OleDbDataAdapter("Select * from Pagos ORDER BY [Id Pago]", inicio.dbConnection)
    Private ReadOnly MontoPagosdbDataset As New DataSet
    Private ReadOnly MontoPagosdbDatatable As New DataTable

    ''' <summary>
    ''' Counters for the printed report, set back to their starting values before each print.
    ''' </summary>
    Dim linea_actual As Integer = 0
    Dim pagina As Integer = 1
    Dim Linea_Pago As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form is disposed even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub FormManager_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ValidacionMono.Ajustar(Me)
            ' Clients, events and payments are filled in this order before any binding source is
            ' positioned.
            Me.ClientesTableAdapter.Fill(Me.EventosDataSet.Clientes)
            Me.EventosTableAdapter.Fill(Me.EventosDataSet.Eventos)
            Me.PagosTableAdapter.Fill(Me.EventosDataSet.Pagos)
            If inicio.IDEvento <> 0 Then
                ' Rows.Find looks the id up by primary key. An id not in the table leaves Evento
                ' as Nothing, and reading its client then throws, which the Catch below shows.
                Dim Evento As DataRow = Me.EventosDataSet.Eventos.Rows.Find(inicio.IDEvento)
                ' The client is positioned first and then the event, so both point at the event
                ' being opened.
                ClientesBindingSource.Position = ClientesBindingSource.Find("Id Cliente", Evento("Id Cliente"))
                EventosBindingSource.Position = EventosBindingSource.Find("Id Evento", inicio.IDEvento)
            ElseIf ClientesBindingSource.Count > 0 Then
                ' With no event chosen, a new event row is started only if there is at least one
                ' client to attach it to.
                EventosBindingSource.AddNew()
                NuevoEvento()
            End If
            ' Aceptar and Cancelar close the form, whatever was shown; Pago takes the amount typed.
            cmdUpdate.Enabled = True
            cmdRefresh.Enabled = True
            Pago.ReadOnly = False
            CargaPagado()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The next id as ABMEventos.CalculaIdEventos finds it: the adapter's query orders by id, so
    ''' the last row holds the highest; an empty table gives 1.
    ''' </summary>
    Private Function SiguienteId(Adaptador As OleDbDataAdapter, Tabla As DataTable) As Long
        ' Clearing first makes the table hold only what the query returns now, not rows from an
        ' earlier call.
        Tabla.Clear()
        Adaptador.Fill(Tabla)
        If Tabla.Rows.Count = 0 Then Return 1
        Return CLng(Tabla.Rows(Tabla.Rows.Count - 1).Item(0)) + 1
    End Function

    Private Sub BindingNavigatorAddNewItem_MouseUp(sender As Object, e As MouseEventArgs) Handles BindingNavigatorAddNewItem.MouseUp
        ' The id comes from the saved table. Two clients added without saving in between would
        ' both get the same number.
        Id_ClienteTextBox.Text = SiguienteId(ClientesdbAdapter, ClientesdbDatatable)
    End Sub

    Private Sub ToolStripButton1_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolStripButton1.MouseUp
        NuevoEvento()
    End Sub

    ''' <summary>The event being added takes the next id, the current client and the chosen day.</summary>
    Private Sub NuevoEvento()
        ' For example, saved event ids 1, 2 and 5 give 6.
        IdTextBox.Text = SiguienteId(EventosdbAdapter, EventosdbDatatable)
        Id_ClienteTextBox1.Text = Id_ClienteTextBox.Text
        FechaEventoDateTimePicker.Value = inicio.FechaSeleccionada
    End Sub

    ''' <summary>
    ''' The three save buttons share this handler. Any error from the save is shown instead of the
    ''' confirmation.
    ''' </summary>
    Private Sub Guardar_Click(sender As Object, e As EventArgs) Handles ClientesBindingNavigatorSaveItem.Click, ToolStripButton7.Click, ToolStripButton14.Click
        Try
            Guardar()
            MsgBox("Datos Guardados")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Validate and EndEdit push pending edits into the rows before UpdateAll saves them.</summary>
    Private Sub Guardar()
        Me.Validate()
        Me.ClientesBindingSource.EndEdit()
        Me.EventosBindingSource.EndEdit()
        Me.PagosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.EventosDataSet)
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' Sel is set to 1 before the dialog opens. When the dialog is closed with Salida set, the
        ' clients move to the row whose id is NroItem.
        Sel = 1
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida Then ClientesBindingSource.Position = ClientesBindingSource.Find("Id Cliente", NroItem)
    End Sub

    Private Sub IdTextBox_TextChanged(sender As Object, e As EventArgs) Handles IdTextBox.TextChanged
        ' Moving to another event changes the id shown, so the amount paid and the balance follow
        ' it.
        CargaPagado()
    End Sub

    ''' <summary>Pagado is the sum of the saved payments of the event shown.</summary>
    Private Sub CargaPagado()
        Dim Suma As Decimal = 0
        MontoPagosdbDatatable.Clear()
        MontoPagosdbAdapter.Fill(MontoPagosdbDatatable)
        For Each Fila As DataRow In MontoPagosdbDatatable.Rows
            ' Ids are compared as text, and payments with a null amount are skipped. For example,
            ' payments of 100 and 250.5 on event 7 give 350.5.
            If Fila("Id Evento").ToString = IdTextBox.Text AndAlso Not IsDBNull(Fila("Pago")) Then Suma += CDec(Fila("Pago"))
        Next
        Pagado.Text = Suma
        Recalcular()
    End Sub

    Private Shared Function Numero(Texto As String) As Decimal
        ' Empty or non-numeric text counts as 0, so a half-typed field never stops the
        ' recalculation.
        Return If(IsNumeric(Texto), CDec(Texto), 0)
    End Function

    Private Sub Cantidades_TextChanged(sender As Object, e As EventArgs) Handles MayoresTextBox.TextChanged, MenoresTextBox.TextChanged, BrindisTextBox.TextChanged, Mayor_BarraTextBox.TextChanged,
            Precio_MayoresTextBox.TextChanged, Precio_MenoresTextBox.TextChanged, Precio_BrindisTextBox.TextChanged, Precio_Mayor_BarraTextBox.TextChanged,
            Precio_SalonTextBox.TextChanged, Precio_OtrosTextBox.TextChanged, SADAICTextBox.TextChanged, AADICAPIFTextBox.TextChanged
        Recalcular()
    End Sub

    ''' <summary>
    ''' Each quantity times its price, their sum as the price of the guests, that plus the hall and
    ''' the other items as the total, and the total less what was paid as the balance.
    ''' </summary>
    Private Sub Recalcular()
        ' For example, 10 adults at 50 give 500, 5 children at 20 give 100, and 2 at the bar at 30
        ' give 60.
        Mayores.Text = Numero(MayoresTextBox.Text) * Numero(Precio_MayoresTextBox.Text)
        Menores.Text = Numero(MenoresTextBox.Text) * Numero(Precio_MenoresTextBox.Text)
        Brindis.Text = Numero(BrindisTextBox.Text) * Numero(Precio_BrindisTextBox.Text)
        Impuestos.Text = Numero(Mayor_BarraTextBox.Text) * Numero(Precio_Mayor_BarraTextBox.Text)
        ' The four products are read back from their boxes. In the example above this gives 660.
        Dim Personas As Decimal = Numero(Mayores.Text) + Numero(Menores.Text) + Numero(Brindis.Text) + Numero(Impuestos.Text)
        ' Adding a hall price of 1000 and other items of 40 to 660 gives 1700.
        Dim Total As Decimal = Personas + Numero(Precio_SalonTextBox.Text) + Numero(Precio_OtrosTextBox.Text) + Numero(SADAICTextBox.Text) +
            Numero(AADICAPIFTextBox.Text) + Numero(Precio_Otros_4TextBox.Text) + Numero(Precio_Otros_5TextBox.Text)
        ' The two are bound: they are written only when they change, so that the row's update
        ' doesn't raise this again.
        If Numero(Precio_Total_PersonasTextBox.Text) <> Personas Then Precio_Total_PersonasTextBox.Text = Personas
        If Numero(TotalTextBox.Text) <> Total Then TotalTextBox.Text = Total
        ' With 700 paid, the balance is 1700 - 700 = 1000.
        SaldoTextBox.Text = Total - Numero(Pagado.Text)
    End Sub

    ''' <summary>Records the amount in Pago as a new payment of the event shown and saves it.</summary>
    Private Sub Pagar()
        ' The amount must be numeric and an event must be shown. Otherwise focus goes back to Pago
        ' and nothing is recorded.
        If Not IsNumeric(Pago.Text) OrElse IdTextBox.Text = "" Then
            MsgBox("Ingrese un importe válido para el pago", MsgBoxStyle.Exclamation)
            Pago.Focus()
            Exit Sub
        End If
        Try
            ' The balance is taken before the payment, so with 1000 owed and 300 paid the row
            ' stores 1000 as the earlier balance and 700 as the new one.
            Dim SaldoAnterior As Decimal = Numero(SaldoTextBox.Text)
            Dim Fila As DataRow = Me.EventosDataSet.Pagos.NewRow()
            ' The payment id is the next one after the highest payment already saved.
            Fila("Id Pago") = SiguienteId(PagosdbAdapter, PagosdbDatatable)
            Fila("Id Evento") = CInt(IdTextBox.Text)
            Fila("Fecha Pago") = Now
            Fila("Saldo Anterior") = SaldoAnterior
            Fila("Pago") = CDec(Pago.Text)
            Fila("Saldo") = SaldoAnterior - CDec(Pago.Text)
            Me.EventosDataSet.Pagos.Rows.Add(Fila)
            ' Guardar saves all three tables, so other pending edits are written together with the
            ' payment.
            Guardar()
            Pago.Text = ""
            ' The payment is saved by now, so reloading the sums includes it and lowers the
            ' balance.
            CargaPagado()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The print dialog offers a page range, and the chosen printer settings are copied onto
        ' the report document before printing.
        PrintDialog1.AllowSomePages = True
        PrintDialog1.Document = ImprimirInforme
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            linea_actual = 0
            pagina = 1
            Linea_Pago = 0
            ImprimirInforme.PrinterSettings = PrintDialog1.PrinterSettings
            ImprimirInforme.DefaultPageSettings.Landscape = False
            ImprimirInforme.Print()
        End If
    End Sub

    Private Sub CmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdUpdate.Click
        Try
            Guardar()
            ' Setting DialogResult closes a modal form. If the save throws, the result stays unset
            ' and the form remains open.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles cmdRefresh.Click
        ' RejectChanges drops every unsaved edit in all of the dataset's tables, including new
        ' rows.
        Me.EventosDataSet.RejectChanges()
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
