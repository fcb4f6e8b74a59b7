<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormManager
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EventosDataSet As EventosDataSet
    Friend WithEvents ClientesBindingSource As BindingSource
    Friend WithEvents ClientesTableAdapter As EventosDataSetTableAdapters.ClientesTableAdapter
    Friend WithEvents TableAdapterManager As EventosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ClientesBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents ClientesBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents CelularTextBox As TextBox
    Friend WithEvents Telefono_FijoTextBox As TextBox
    Friend WithEvents DocumentoTextBox As TextBox
    Friend WithEvents DireccionTextBox As TextBox
    Friend WithEvents NombreTextBox As TextBox
    Friend WithEvents ApellidoTextBox As TextBox
    Friend WithEvents Id_ClienteTextBox As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents EventosTableAdapter As EventosDataSetTableAdapters.EventosTableAdapter
    Friend WithEvents EventosBindingSource As BindingSource
    Friend WithEvents FechaVencimientoDateTimePicker As DateTimePicker
    Friend WithEvents FechaAcuerdoDateTimePicker As DateTimePicker
    Friend WithEvents Id_ClienteTextBox1 As TextBox
    Friend WithEvents HoraEventoDateTimePicker As DateTimePicker
    Friend WithEvents FechaEventoDateTimePicker As DateTimePicker
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents IdTextBox As TextBox
    Friend WithEvents MayoresTextBox As TextBox
    Friend WithEvents PagosTableAdapter As EventosDataSetTableAdapters.PagosTableAdapter
    Friend WithEvents NotaTextBox As TextBox
    Friend WithEvents Fecha_CongelamientoDateTimePicker As DateTimePicker
    Friend WithEvents TotalTextBox As TextBox
    Friend WithEvents AADICAPIFTextBox As TextBox
    Friend WithEvents SADAICTextBox As TextBox
    Friend WithEvents Precio_OtrosTextBox As TextBox
    Friend WithEvents Precio_SalonTextBox As TextBox
    Friend WithEvents Precio_Total_PersonasTextBox As TextBox
    Friend WithEvents Precio_Mayor_BarraTextBox As TextBox
    Friend WithEvents Precio_BrindisTextBox As TextBox
    Friend WithEvents Precio_MenoresTextBox As TextBox
    Friend WithEvents Precio_MayoresTextBox As TextBox
    Friend WithEvents Mayor_BarraTextBox As TextBox
    Friend WithEvents BrindisTextBox As TextBox
    Friend WithEvents MenoresTextBox As TextBox
    Friend WithEvents PagosBindingSource As BindingSource
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator2 As BindingNavigator
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents ToolStripButton10 As ToolStripButton
    Friend WithEvents ToolStripButton11 As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripButton12 As ToolStripButton
    Friend WithEvents ToolStripButton13 As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripButton14 As ToolStripButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Impuestos As TextBox
    Friend WithEvents Brindis As TextBox
    Friend WithEvents Menores As TextBox
    Friend WithEvents Mayores As TextBox
    Friend WithEvents SaldoTextBox As TextBox
    Friend WithEvents EstadoComboBox As ComboBox
    Friend WithEvents Pago As TextBox
    Friend WithEvents Pagado As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents ImprimirInforme As Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PagosDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents ImprimirRecibo As Printing.PrintDocument
    Friend WithEvents EmailTextBox As TextBox
    Friend WithEvents Tipo_EventoComboBox As ComboBox
    Friend WithEvents Item_Otros_5TextBox As TextBox
    Friend WithEvents Item_Otros_4TextBox As TextBox
    Friend WithEvents Item_Otros_3TextBox As TextBox
    Friend WithEvents Item_Otros_2TextBox As TextBox
    Friend WithEvents Item_OtrosTextBox As TextBox
    Friend WithEvents Precio_Otros_5TextBox As TextBox
    Friend WithEvents Precio_Otros_4TextBox As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents ImprimirNota As Printing.PrintDocument

    'IdCliente variable utilizada para manejar nuevos clientes o clientes existentes
    'evita duplicar clientes
    'adicionalmente se utiliza para relacionarlo con la tabla eventos
    'tomando el Id de la tabla Cliente tanto para un cliente existente o como el
    'valor que toma la variable que mantiene el Id. de un nuevo Cliente

    'Definicion de variable para uso de los datos del cliente
    Private ClientesdbDataRow As DataRow

    Private EventosdbDataRow As DataRow

    'Variable indica que lineas debe imprimir en el formato
    'Hay un máximo de lineas a imprimir y se indica que linea se comienza a
    'imprimir la información, la ultima linea es la misma del total a pagar

    'Variables que vana a permitir manipular la tabla de pagos en un alcance
    'mayor que el de la rutina en la cual se dimensinan
    Private PagosdbDataRow As DataRow
    'Fin de pagos variables definidas en el alcance general

    'Manejo de los totales mediante Sql
    'Variables que vana a permitir manipular la tabla de pagos en un alcance
    'mayor que el de la rutina en la cual se dimensinan
    Private ReadOnly MontoPagosdbDataRow As DataRow

    Private IdCliente As Long

End Class
