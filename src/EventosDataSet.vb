Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.OleDb

''' <summary>
''' The typed data set the designers bind to: Clientes, Eventos and Pagos with the columns of
''' schema.sql, joined by ClientesEventos and EventosPagos (relations only, so one table can be
''' filled without the others).
''' </summary>
Partial Public Class EventosDataSet
    Inherits DataSet

    ''' <summary>
    ''' The tables are built before the relations because the Clientes, Eventos and Pagos properties
    ''' look tables up by name, and each relation needs both of its columns to exist.
    ''' </summary>
    Public Sub New()
        DataSetName = "EventosDataSet"
        ' Clientes has no date columns, so Nothing is passed for fechas; the key becomes Integer
        ' and all eight other columns become String.
        Tabla("Clientes", "Id Cliente", Nothing, "Apellido", "Nombre", "Documento", "Direccion", "Telefono Fijo", "Celular", "Email")
        ' By Tabla's rules, Id Cliente, Mayores, Menores, Brindis and Impuestos become Integer;
        ' the Precio columns, Total and Saldo become Decimal; Tipo Evento, Estado, the Item Otros
        ' columns and Nota stay String.
        Tabla("Eventos", "Id Evento", {"Fecha Evento", "Hora Evento", "Fecha Acuerdo", "Fecha Congelamiento", "Fecha Vencimiento"},
              "Id Cliente", "Tipo Evento", "Estado", "Mayores", "Precio Mayores", "Menores", "Precio Menores", "Brindis", "Precio Brindis",
              "Impuestos", "Precio Impuestos", "Precio Total Personas", "Precio Salon", "Item Otros", "Precio Otros", "Item Otros 2",
              "Precio Otros 2", "Item Otros 3", "Precio Otros 3", "Item Otros 4", "Precio Otros 4", "Item Otros 5", "Precio Otros 5",
              "Total", "Saldo", "Nota")
        Tabla("Pagos", "Id Pago", {"Fecha Pago"}, "Id Evento", "Saldo Anterior", "Pago", "Saldo")
        Relations.Add(New DataRelation("ClientesEventos", Clientes.Columns("Id Cliente"), Eventos.Columns("Id Cliente"), False))
        Relations.Add(New DataRelation("EventosPagos", Eventos.Columns("Id Evento"), Pagos.Columns("Id Evento"), False))
    End Sub

    ''' <summary>
    ''' Each table's columns are ordered as key, then dates, then the rest. Update later writes
    ''' columns in this order, so the column names must match the database columns.
    ''' </summary>
    Private Sub Tabla(nombre As String, clave As String, fechas As String(), ParamArray columnas As String())
        Dim t As DataTable = Tables.Add(nombre)
        t.PrimaryKey = {t.Columns.Add(clave, GetType(Integer))}
        ' A Nothing list of dates is treated as empty.
        For Each c As String In If(fechas, New String() {})
            t.Columns.Add(c, GetType(Date))
        Next
        For Each c As String In columnas
            Dim tipo As Type = GetType(String)
            ' The type comes from the column name and the Integer test runs first. For example,
            ' "Saldo Anterior" starts with "Saldo" and becomes Decimal, while "Item Otros 2"
            ' matches neither test and stays String.
            If c.StartsWith("Id ") OrElse c = "Mayores" OrElse c = "Menores" OrElse c = "Brindis" OrElse c = "Impuestos" Then
                tipo = GetType(Integer)
            ElseIf c.StartsWith("Precio") OrElse c = "Total" OrElse c.StartsWith("Saldo") OrElse c = "Pago" Then
                tipo = GetType(Decimal)
            End If
            t.Columns.Add(c, tipo)
        Next
    End Sub

    Public ReadOnly Property Clientes As DataTable
        Get
            Return Tables("Clientes")
        End Get
    End Property

    Public ReadOnly Property Eventos As DataTable
        Get
            Return Tables("Eventos")
        End Get
    End Property

    Public ReadOnly Property Pagos As DataTable
        Get
            Return Tables("Pagos")
        End Get
    End Property
End Class

Namespace EventosDataSetTableAdapters

    ''' <summary>Fills one table of EventosDataSet and saves its added, changed and deleted rows
    ''' through inicio.dbConnection.</summary>
    Public MustInherit Class TablaTableAdapter
        Inherits Component

        ''' <summary>
        ''' These hold the table name and key column. The SQL puts them in brackets, so names with
        ''' spaces such as "Id Pago" work.
        ''' </summary>
        Private ReadOnly Tabla As String
        Private ReadOnly Clave As String

        Protected Sub New(tabla As String, clave As String)
            Me.Tabla = tabla
            Me.Clave = clave
        End Sub

        ''' <summary>
        ''' When this is False, rows are added to what the table already holds, and the table's
        ''' primary key lets a row that is fetched again refresh the existing one.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' The key ordering sets the order of the rows. The result is the number of rows the
            ' adapter added.
            Return New OleDbDataAdapter("SELECT * FROM [" & Tabla & "] ORDER BY [" & Clave & "]", inicio.dbConnection).Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            ' The key column is in this list, so an insert writes the row's own key value and an
            ' update also sets the key. For Pagos, the 6 columns give an insert with 6
            ' placeholders and an update with 7.
            Dim columnas As List(Of String) = (From c As DataColumn In dataTable.Columns Select c.ColumnName).ToList()
            Dim adaptador As New OleDbDataAdapter With {
                .InsertCommand = Comando("INSERT INTO [" & Tabla & "] ([" & String.Join("], [", columnas) & "]) VALUES (" & String.Join(", ", columnas.Select(Function(c) "?")) & ")", columnas),
                .UpdateCommand = Comando("UPDATE [" & Tabla & "] SET [" & String.Join("] = ?, [", columnas) & "] = ? WHERE [" & Clave & "] = ?", columnas, Clave),
                .DeleteCommand = Comando("DELETE FROM [" & Tabla & "] WHERE [" & Clave & "] = ?", New List(Of String), Clave)}
            ' Each changed row runs the insert, update or delete command that matches its state.
            ' The result is the number of rows the database reports as affected.
            Return adaptador.Update(dataTable)
        End Function

        ''' <summary>A command whose ? take the row's current values of the columns in order, then
        ''' the original value of the key.</summary>
        Private Function Comando(sql As String, columnas As List(Of String), Optional claveOriginal As String = Nothing) As OleDbCommand
            ' OLE DB parameters are matched by position, not by name, so the order in which they
            ' are added must follow the order of the ? in sql.
            Dim cmd As New OleDbCommand(sql, inicio.dbConnection)
            For Each c As String In columnas
                Agregar(cmd, c, DataRowVersion.Current)
            Next
            ' The key is bound to its original value, so an update that changes the key still
            ' finds the stored row. The delete command has only this parameter.
            If claveOriginal IsNot Nothing Then Agregar(cmd, claveOriginal, DataRowVersion.Original)
            Return cmd
        End Function

        ''' <summary>
        ''' The parameter gets no value here. The adapter fills it from the row's SourceColumn in
        ''' the given version when the command runs.
        ''' </summary>
        Private Shared Sub Agregar(cmd As DbCommand, columna As String, version As DataRowVersion)
            Dim p As DbParameter = cmd.CreateParameter()
            p.SourceColumn = columna
            p.SourceVersion = version
            cmd.Parameters.Add(p)
        End Sub
    End Class

    Public Class ClientesTableAdapter
        Inherits TablaTableAdapter
        Public Sub New()
            MyBase.New("Clientes", "Id Cliente")
        End Sub
    End Class

    Public Class EventosTableAdapter
        Inherits TablaTableAdapter
        Public Sub New()
            MyBase.New("Eventos", "Id Evento")
        End Sub
    End Class

    Public Class PagosTableAdapter
        Inherits TablaTableAdapter
        Public Sub New()
            MyBase.New("Pagos", "Id Pago")
        End Sub
    End Class

    ''' <summary>Saves the tables of EventosDataSet through the adapters it is given: clients
    ''' first, then their events, then the events' payments.</summary>
    Public Class TableAdapterManager
        Inherits Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property ClientesTableAdapter As ClientesTableAdapter
        Public Property EventosTableAdapter As EventosTableAdapter
        Public Property PagosTableAdapter As PagosTableAdapter

        ''' <summary>
        ''' Each table's inserts, updates and deletes all finish before the next table starts. An
        ''' adapter left as Nothing is skipped, and if one Update throws, tables saved earlier stay
        ''' saved. The result is the sum of the rows affected.
        ''' </summary>
        Public Function UpdateAll(dataSet As EventosDataSet) As Integer
            Dim guardados As Integer = 0
            If ClientesTableAdapter IsNot Nothing Then guardados += ClientesTableAdapter.Update(dataSet.Clientes)
            If EventosTableAdapter IsNot Nothing Then guardados += EventosTableAdapter.Update(dataSet.Eventos)
            If PagosTableAdapter IsNot Nothing Then guardados += PagosTableAdapter.Update(dataSet.Pagos)
            Return guardados
        End Function
    End Class
End Namespace
