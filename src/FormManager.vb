Imports System.Data.OleDb
Imports System.Windows.Forms
Partial Public Class FormManager
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    ''' <summary>
    ''' The adapters are built as fields before the constructor runs, so inicio.dbConnection must
    ''' already be assigned when the form is created.
    ''' </summary>
    Private ReadOnly ClientesdbAdapter As New OleDbDataAdapter("Select * from Clientes ORDER BY [Id Cliente]", inicio.dbConnection)
    Private ReadOnly ClientesdbDataset As New DataSet
    Private ReadOnly ClientesdbDatatable As New DataTable


    Private ReadOnly EventosdbAdapter As New OleDbDataAdapter("Select * from Eventos ORDER BY [Id Evento]", inicio.dbConnection)
    Private ReadOnly EventosdbDataset As New DataSet
    Private ReadOnly EventosdbDatatable As New DataTable

    Private ReadOnly PagosdbAdapter As New OleDbDataAdapter("Select * from Pagos ORDER BY [Id Pago]", inicio.dbConnection)
    Private ReadOnly PagosdbDataset As New DataSet
    Private ReadOnly PagosdbDatatable As New DataTable

    ''' <summary>
    ''' Same query as PagosdbAdapter, but filling its own dataset and table.
    ''' </summary>
    Private ReadOnly MontoPagosdbAdapter As New OleDbDataAdapter("Select * from Pagos ORDER BY [Id Pago]", inicio.dbConnection)
    Private ReadOnly MontoPagosdbDataset As New DataSet
    Private ReadOnly MontoPagosdbDatatable As New DataTable

    Dim linea_actual As Integer = 0
    Dim pagina As Integer = 1
    Dim Linea_Pago As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws, so the
        ' form's own resources are still released.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
