Partial Class FrmCalendar
    Inherits System.Windows.Forms.Form

    Friend WithEvents LblSelDate As JRBtnNets.JRBtnNet
    Friend WithEvents WinCalendar1 As UCCalendar
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents JrBtnNet1 As JRBtnNets.JRBtnNet
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents PagosTableAdapter As EventosNet.EventosDataSetTableAdapters.PagosTableAdapter
    Friend WithEvents PagosBindingSource As BindingSource
    Friend WithEvents JrBtnNet3 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet2 As JRBtnNets.JRBtnNet
    Friend WithEvents EventosBindingNavigator As BindingNavigator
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
    Friend WithEvents EventosBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents EventosDataSet As EventosNet.EventosDataSet
    Friend WithEvents EventosBindingSource As BindingSource
    Friend WithEvents EventosTableAdapter As EventosNet.EventosDataSetTableAdapters.EventosTableAdapter
    Friend WithEvents TableAdapterManager As EventosNet.EventosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents PagosBindingSource1 As BindingSource
    Friend WithEvents EventosDataGridView As DataGridView
    Friend WithEvents PagosDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents IdEventoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FechaEventoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HoraEventoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TipoEventoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IdClienteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FechaAcuerdoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FechaVencimientoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EstadoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MayoresDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MenoresDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BrindisDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ImpuestosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioMayoresDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioMenoresDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioBrindisDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioImpuestosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioTotalPersonasDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioSalonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemOtrosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOtrosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemOtros2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOtros2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemOtros3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOtros3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemOtros4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOtros4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemOtros5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOtros5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FechaCongelamientoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NotaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Private components As System.ComponentModel.IContainer
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (Not components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents BtnNext As Button
    Public WithEvents BtnPrev As Button

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCalendar))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PagosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PagosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EventosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EventosDataSet = New EventosNet.EventosDataSet()
        Me.EventosDataGridView = New System.Windows.Forms.DataGridView()
        Me.JrBtnNet3 = New JRBtnNets.JRBtnNet()
        Me.EventosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EventosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PagosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnNext = New System.Windows.Forms.Button()
        Me.BtnPrev = New System.Windows.Forms.Button()
        Me.LblSelDate = New JRBtnNets.JRBtnNet()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.JrBtnNet1 = New JRBtnNets.JRBtnNet()
        Me.PagosTableAdapter = New EventosNet.EventosDataSetTableAdapters.PagosTableAdapter()
        Me.JrBtnNet2 = New JRBtnNets.JRBtnNet()
        Me.EventosTableAdapter = New EventosNet.EventosDataSetTableAdapters.EventosTableAdapter()
        Me.TableAdapterManager = New EventosNet.EventosDataSetTableAdapters.TableAdapterManager()
        Me.WinCalendar1 = New EventosNet.UCCalendar()
        Me.IdEventoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaEventoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HoraEventoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoEventoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaAcuerdoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaVencimientoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EstadoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MayoresDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenoresDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrindisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImpuestosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioMayoresDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioMenoresDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioBrindisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioImpuestosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioTotalPersonasDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioSalonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemOtrosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOtrosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemOtros2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOtros2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemOtros3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOtros3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemOtros4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOtros4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemOtros5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOtros5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaCongelamientoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.PagosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PagosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EventosBindingNavigator.SuspendLayout()
        CType(Me.PagosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.WinCalendar1)
        Me.Panel1.Controls.Add(Me.PagosDataGridView)
        Me.Panel1.Controls.Add(Me.EventosDataGridView)
        Me.Panel1.Controls.Add(Me.JrBtnNet3)
        Me.Panel1.Controls.Add(Me.EventosBindingNavigator)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel1.Size = New System.Drawing.Size(1362, 579)
        Me.Panel1.TabIndex = 0
        '
        'PagosDataGridView
        '
        Me.PagosDataGridView.AllowUserToAddRows = False
        Me.PagosDataGridView.AllowUserToDeleteRows = False
        Me.PagosDataGridView.AllowUserToOrderColumns = True
        Me.PagosDataGridView.AutoGenerateColumns = False
        Me.PagosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PagosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn40})
        Me.PagosDataGridView.DataSource = Me.PagosBindingSource1
        Me.PagosDataGridView.Location = New System.Drawing.Point(656, 349)
        Me.PagosDataGridView.Name = "PagosDataGridView"
        Me.PagosDataGridView.ReadOnly = True
        Me.PagosDataGridView.Size = New System.Drawing.Size(673, 220)
        Me.PagosDataGridView.TabIndex = 209
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Id Pago"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Id Pago"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Id Evento"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Id Evento"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Fecha Pago"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Fecha Pago"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Saldo Anterior"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Saldo Anterior"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Pago"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Pago"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Saldo"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Saldo"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'PagosBindingSource1
        '
        Me.PagosBindingSource1.DataMember = "EventosPagos"
        Me.PagosBindingSource1.DataSource = Me.EventosBindingSource
        '
        'EventosBindingSource
        '
        Me.EventosBindingSource.DataMember = "Eventos"
        Me.EventosBindingSource.DataSource = Me.EventosDataSet
        '
        'EventosDataSet
        '
        Me.EventosDataSet.DataSetName = "EventosDataSet"
        Me.EventosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EventosDataGridView
        '
        Me.EventosDataGridView.AllowUserToAddRows = False
        Me.EventosDataGridView.AllowUserToDeleteRows = False
        Me.EventosDataGridView.AllowUserToOrderColumns = True
        Me.EventosDataGridView.AutoGenerateColumns = False
        Me.EventosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EventosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdEventoDataGridViewTextBoxColumn, Me.FechaEventoDataGridViewTextBoxColumn, Me.HoraEventoDataGridViewTextBoxColumn, Me.TipoEventoDataGridViewTextBoxColumn, Me.IdClienteDataGridViewTextBoxColumn, Me.FechaAcuerdoDataGridViewTextBoxColumn, Me.FechaVencimientoDataGridViewTextBoxColumn, Me.EstadoDataGridViewTextBoxColumn, Me.MayoresDataGridViewTextBoxColumn, Me.MenoresDataGridViewTextBoxColumn, Me.BrindisDataGridViewTextBoxColumn, Me.ImpuestosDataGridViewTextBoxColumn, Me.PrecioMayoresDataGridViewTextBoxColumn, Me.PrecioMenoresDataGridViewTextBoxColumn, Me.PrecioBrindisDataGridViewTextBoxColumn, Me.PrecioImpuestosDataGridViewTextBoxColumn, Me.PrecioTotalPersonasDataGridViewTextBoxColumn, Me.PrecioSalonDataGridViewTextBoxColumn, Me.ItemOtrosDataGridViewTextBoxColumn, Me.PrecioOtrosDataGridViewTextBoxColumn, Me.ItemOtros2DataGridViewTextBoxColumn, Me.PrecioOtros2DataGridViewTextBoxColumn, Me.ItemOtros3DataGridViewTextBoxColumn, Me.PrecioOtros3DataGridViewTextBoxColumn, Me.ItemOtros4DataGridViewTextBoxColumn, Me.PrecioOtros4DataGridViewTextBoxColumn, Me.ItemOtros5DataGridViewTextBoxColumn, Me.PrecioOtros5DataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.FechaCongelamientoDataGridViewTextBoxColumn, Me.SaldoDataGridViewTextBoxColumn, Me.NotaDataGridViewTextBoxColumn})
        Me.EventosDataGridView.DataSource = Me.EventosBindingSource
        Me.EventosDataGridView.Location = New System.Drawing.Point(656, 38)
        Me.EventosDataGridView.Name = "EventosDataGridView"
        Me.EventosDataGridView.ReadOnly = True
        Me.EventosDataGridView.Size = New System.Drawing.Size(673, 274)
        Me.EventosDataGridView.TabIndex = 209
        '
        'JrBtnNet3
        '
        Me.JrBtnNet3.Apariencia = CType(2, Short)
        Me.JrBtnNet3.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.BordeEsquinaMixto = True
        Me.JrBtnNet3.BotonBisel = CType(1, Short)
        Me.JrBtnNet3.BotonBorde = CType(1, Short)
        Me.JrBtnNet3.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet3.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet3.BotonColor1 = System.Drawing.Color.Navy
        Me.JrBtnNet3.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet3.BotonColor3 = System.Drawing.Color.Navy
        Me.JrBtnNet3.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.BotonGradiente = CType(3, Short)
        Me.JrBtnNet3.BotRedondeo = CType(0, Short)
        Me.JrBtnNet3.DrawFocus = CType(0, Short)
        Me.JrBtnNet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet3.Función = CType(0, Short)
        Me.JrBtnNet3.Location = New System.Drawing.Point(656, 318)
        Me.JrBtnNet3.Name = "JrBtnNet3"
        Me.JrBtnNet3.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet3.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet3.ShapeAlignX = CType(2, Short)
        Me.JrBtnNet3.ShapeAlignY = CType(2, Short)
        Me.JrBtnNet3.ShapeAlto = CType(60, Short)
        Me.JrBtnNet3.ShapeAncho = CType(180, Short)
        Me.JrBtnNet3.ShapeBorde = CType(1, Short)
        Me.JrBtnNet3.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet3.ShapeBordeTipo = CType(0, Short)
        Me.JrBtnNet3.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet3.ShapeHatchTipo = CType(6, Short)
        Me.JrBtnNet3.ShapeTipo = CType(0, Short)
        Me.JrBtnNet3.Size = New System.Drawing.Size(673, 25)
        Me.JrBtnNet3.T3D = CType(4, Short)
        Me.JrBtnNet3.T3DBisel = CType(10, Short)
        Me.JrBtnNet3.T3DColorBisel = System.Drawing.Color.Navy
        Me.JrBtnNet3.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet3.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet3.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.TabIndex = 147
        Me.JrBtnNet3.Text = "JrBtnNet13"
        Me.JrBtnNet3.TextAlignX = CType(2, Short)
        Me.JrBtnNet3.TextAlignY = CType(2, Short)
        Me.JrBtnNet3.Texto = "Pagos"
        Me.JrBtnNet3.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet3.TextoFadeX = CType(0, Short)
        Me.JrBtnNet3.TextoFadeY = CType(0, Short)
        Me.JrBtnNet3.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet3.TextoOrientado = CType(0, Short)
        Me.JrBtnNet3.TextoOrwide = CType(0, Short)
        Me.JrBtnNet3.UpDownEfect = CType(2, Short)
        Me.JrBtnNet3.Value = False
        '
        'EventosBindingNavigator
        '
        Me.EventosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EventosBindingNavigator.BindingSource = Me.EventosBindingSource
        Me.EventosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EventosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.EventosBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.EventosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EventosBindingNavigatorSaveItem})
        Me.EventosBindingNavigator.Location = New System.Drawing.Point(849, 10)
        Me.EventosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EventosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EventosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EventosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EventosBindingNavigator.Name = "EventosBindingNavigator"
        Me.EventosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EventosBindingNavigator.Size = New System.Drawing.Size(280, 25)
        Me.EventosBindingNavigator.TabIndex = 145
        Me.EventosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'EventosBindingNavigatorSaveItem
        '
        Me.EventosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EventosBindingNavigatorSaveItem.Enabled = False
        Me.EventosBindingNavigatorSaveItem.Image = CType(resources.GetObject("EventosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.EventosBindingNavigatorSaveItem.Name = "EventosBindingNavigatorSaveItem"
        Me.EventosBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.EventosBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'btnNext
        '
        Me.BtnNext.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNext.Location = New System.Drawing.Point(610, 35)
        Me.BtnNext.Name = "btnNext"
        Me.BtnNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNext.Size = New System.Drawing.Size(24, 25)
        Me.BtnNext.TabIndex = 139
        Me.BtnNext.Text = ">"
        Me.BtnNext.UseVisualStyleBackColor = False
        '
        'btnPrev
        '
        Me.BtnPrev.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPrev.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPrev.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnPrev.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPrev.Location = New System.Drawing.Point(20, 35)
        Me.BtnPrev.Name = "btnPrev"
        Me.BtnPrev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrev.Size = New System.Drawing.Size(24, 25)
        Me.BtnPrev.TabIndex = 137
        Me.BtnPrev.Text = "<"
        Me.BtnPrev.UseVisualStyleBackColor = False
        '
        'lblSelDate
        '
        Me.LblSelDate.Apariencia = CType(2, Short)
        Me.LblSelDate.BackColor = System.Drawing.SystemColors.Control
        Me.LblSelDate.BordeEsquinaMixto = True
        Me.LblSelDate.BotonBisel = CType(1, Short)
        Me.LblSelDate.BotonBorde = CType(1, Short)
        Me.LblSelDate.BotonBordeBisel = CType(0, Short)
        Me.LblSelDate.BotonBordeMeseta = CType(0, Short)
        Me.LblSelDate.BotonColor1 = System.Drawing.Color.Navy
        Me.LblSelDate.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblSelDate.BotonColor3 = System.Drawing.Color.Navy
        Me.LblSelDate.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.LblSelDate.BotonGradiente = CType(3, Short)
        Me.LblSelDate.BotRedondeo = CType(0, Short)
        Me.LblSelDate.DrawFocus = CType(0, Short)
        Me.LblSelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelDate.Función = CType(0, Short)
        Me.LblSelDate.Location = New System.Drawing.Point(50, 35)
        Me.LblSelDate.Name = "lblSelDate"
        Me.LblSelDate.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblSelDate.SelectGrupo = CType(0, Byte)
        Me.LblSelDate.ShapeAlignX = CType(2, Short)
        Me.LblSelDate.ShapeAlignY = CType(2, Short)
        Me.LblSelDate.ShapeAlto = CType(60, Short)
        Me.LblSelDate.ShapeAncho = CType(180, Short)
        Me.LblSelDate.ShapeBorde = CType(1, Short)
        Me.LblSelDate.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblSelDate.ShapeBordeTipo = CType(0, Short)
        Me.LblSelDate.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblSelDate.ShapeHatchTipo = CType(6, Short)
        Me.LblSelDate.ShapeTipo = CType(0, Short)
        Me.LblSelDate.Size = New System.Drawing.Size(555, 25)
        Me.LblSelDate.T3D = CType(4, Short)
        Me.LblSelDate.T3DBisel = CType(10, Short)
        Me.LblSelDate.T3DColorBisel = System.Drawing.Color.Navy
        Me.LblSelDate.T3DProfSombra = CType(7, Short)
        Me.LblSelDate.T3DSombraColor1 = System.Drawing.Color.Black
        Me.LblSelDate.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.LblSelDate.TabIndex = 142
        Me.LblSelDate.Text = "JrBtnNet13"
        Me.LblSelDate.TextAlignX = CType(2, Short)
        Me.LblSelDate.TextAlignY = CType(2, Short)
        Me.LblSelDate.Texto = "Mayo - 2016"
        Me.LblSelDate.TextoColor = System.Drawing.Color.White
        Me.LblSelDate.TextoFadeX = CType(0, Short)
        Me.LblSelDate.TextoFadeY = CType(0, Short)
        Me.LblSelDate.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSelDate.TextoOrientado = CType(0, Short)
        Me.LblSelDate.TextoOrwide = CType(0, Short)
        Me.LblSelDate.UpDownEfect = CType(2, Short)
        Me.LblSelDate.Value = False
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Enabled = False
        Me.Splitter2.Location = New System.Drawing.Point(0, 30)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(1362, 34)
        Me.Splitter2.TabIndex = 143
        Me.Splitter2.TabStop = False
        '
        'JrBtnNet1
        '
        Me.JrBtnNet1.Apariencia = CType(0, Short)
        Me.JrBtnNet1.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.BordeEsquinaMixto = True
        Me.JrBtnNet1.BotonBisel = CType(1, Short)
        Me.JrBtnNet1.BotonBorde = CType(0, Short)
        Me.JrBtnNet1.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet1.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet1.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet1.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet1.BotonColor3 = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.BotonGradiente = CType(3, Short)
        Me.JrBtnNet1.BotRedondeo = CType(0, Short)
        Me.JrBtnNet1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JrBtnNet1.DrawFocus = CType(0, Short)
        Me.JrBtnNet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet1.Función = CType(0, Short)
        Me.JrBtnNet1.Location = New System.Drawing.Point(0, 0)
        Me.JrBtnNet1.Name = "JrBtnNet1"
        Me.JrBtnNet1.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet1.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet1.ShapeAlignX = CType(2, Short)
        Me.JrBtnNet1.ShapeAlignY = CType(2, Short)
        Me.JrBtnNet1.ShapeAlto = CType(60, Short)
        Me.JrBtnNet1.ShapeAncho = CType(180, Short)
        Me.JrBtnNet1.ShapeBorde = CType(1, Short)
        Me.JrBtnNet1.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet1.ShapeBordeTipo = CType(0, Short)
        Me.JrBtnNet1.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet1.ShapeHatchTipo = CType(6, Short)
        Me.JrBtnNet1.ShapeTipo = CType(0, Short)
        Me.JrBtnNet1.Size = New System.Drawing.Size(1362, 30)
        Me.JrBtnNet1.T3D = CType(7, Short)
        Me.JrBtnNet1.T3DBisel = CType(10, Short)
        Me.JrBtnNet1.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet1.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet1.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet1.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.TabIndex = 144
        Me.JrBtnNet1.Text = "JrBtnNet13"
        Me.JrBtnNet1.TextAlignX = CType(2, Short)
        Me.JrBtnNet1.TextAlignY = CType(2, Short)
        Me.JrBtnNet1.Texto = "Calendario"
        Me.JrBtnNet1.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet1.TextoFadeX = CType(0, Short)
        Me.JrBtnNet1.TextoFadeY = CType(0, Short)
        Me.JrBtnNet1.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet1.TextoOrientado = CType(0, Short)
        Me.JrBtnNet1.TextoOrwide = CType(0, Short)
        Me.JrBtnNet1.UpDownEfect = CType(2, Short)
        Me.JrBtnNet1.Value = False
        '
        'PagosTableAdapter
        '
        Me.PagosTableAdapter.ClearBeforeFill = True
        '
        'JrBtnNet2
        '
        Me.JrBtnNet2.Apariencia = CType(2, Short)
        Me.JrBtnNet2.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet2.BordeEsquinaMixto = True
        Me.JrBtnNet2.BotonBisel = CType(1, Short)
        Me.JrBtnNet2.BotonBorde = CType(1, Short)
        Me.JrBtnNet2.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet2.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet2.BotonColor1 = System.Drawing.Color.Navy
        Me.JrBtnNet2.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet2.BotonColor3 = System.Drawing.Color.Navy
        Me.JrBtnNet2.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet2.BotonGradiente = CType(3, Short)
        Me.JrBtnNet2.BotRedondeo = CType(0, Short)
        Me.JrBtnNet2.DrawFocus = CType(0, Short)
        Me.JrBtnNet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet2.Función = CType(0, Short)
        Me.JrBtnNet2.Location = New System.Drawing.Point(656, 36)
        Me.JrBtnNet2.Name = "JrBtnNet2"
        Me.JrBtnNet2.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet2.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet2.ShapeAlignX = CType(2, Short)
        Me.JrBtnNet2.ShapeAlignY = CType(2, Short)
        Me.JrBtnNet2.ShapeAlto = CType(60, Short)
        Me.JrBtnNet2.ShapeAncho = CType(180, Short)
        Me.JrBtnNet2.ShapeBorde = CType(1, Short)
        Me.JrBtnNet2.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet2.ShapeBordeTipo = CType(0, Short)
        Me.JrBtnNet2.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet2.ShapeHatchTipo = CType(6, Short)
        Me.JrBtnNet2.ShapeTipo = CType(0, Short)
        Me.JrBtnNet2.Size = New System.Drawing.Size(673, 25)
        Me.JrBtnNet2.T3D = CType(4, Short)
        Me.JrBtnNet2.T3DBisel = CType(10, Short)
        Me.JrBtnNet2.T3DColorBisel = System.Drawing.Color.Navy
        Me.JrBtnNet2.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet2.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet2.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet2.TabIndex = 146
        Me.JrBtnNet2.Text = "JrBtnNet13"
        Me.JrBtnNet2.TextAlignX = CType(2, Short)
        Me.JrBtnNet2.TextAlignY = CType(2, Short)
        Me.JrBtnNet2.Texto = "Eventos Próximos"
        Me.JrBtnNet2.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet2.TextoFadeX = CType(0, Short)
        Me.JrBtnNet2.TextoFadeY = CType(0, Short)
        Me.JrBtnNet2.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet2.TextoOrientado = CType(0, Short)
        Me.JrBtnNet2.TextoOrwide = CType(0, Short)
        Me.JrBtnNet2.UpDownEfect = CType(2, Short)
        Me.JrBtnNet2.Value = False
        '
        'EventosTableAdapter
        '
        Me.EventosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.EventosTableAdapter = Me.EventosTableAdapter
        Me.TableAdapterManager.PagosTableAdapter = Me.PagosTableAdapter
        Me.TableAdapterManager.UpdateOrder = EventosNet.EventosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'WinCalendar1
        '
        Me.WinCalendar1.AutoSize = True
        Me.WinCalendar1.BackColor = System.Drawing.SystemColors.Control
        Me.WinCalendar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.WinCalendar1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinCalendar1.Location = New System.Drawing.Point(10, 10)
        Me.WinCalendar1.Name = "WinCalendar1"
        Me.WinCalendar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WinCalendar1.Size = New System.Drawing.Size(635, 566)
        Me.WinCalendar1.TabIndex = 0
        '
        'IdEventoDataGridViewTextBoxColumn
        '
        Me.IdEventoDataGridViewTextBoxColumn.DataPropertyName = "Id Evento"
        Me.IdEventoDataGridViewTextBoxColumn.HeaderText = "Id Evento"
        Me.IdEventoDataGridViewTextBoxColumn.Name = "IdEventoDataGridViewTextBoxColumn"
        Me.IdEventoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FechaEventoDataGridViewTextBoxColumn
        '
        Me.FechaEventoDataGridViewTextBoxColumn.DataPropertyName = "Fecha Evento"
        Me.FechaEventoDataGridViewTextBoxColumn.HeaderText = "Fecha Evento"
        Me.FechaEventoDataGridViewTextBoxColumn.Name = "FechaEventoDataGridViewTextBoxColumn"
        Me.FechaEventoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HoraEventoDataGridViewTextBoxColumn
        '
        Me.HoraEventoDataGridViewTextBoxColumn.DataPropertyName = "Hora Evento"
        Me.HoraEventoDataGridViewTextBoxColumn.HeaderText = "Hora Evento"
        Me.HoraEventoDataGridViewTextBoxColumn.Name = "HoraEventoDataGridViewTextBoxColumn"
        Me.HoraEventoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TipoEventoDataGridViewTextBoxColumn
        '
        Me.TipoEventoDataGridViewTextBoxColumn.DataPropertyName = "Tipo Evento"
        Me.TipoEventoDataGridViewTextBoxColumn.HeaderText = "Tipo Evento"
        Me.TipoEventoDataGridViewTextBoxColumn.Name = "TipoEventoDataGridViewTextBoxColumn"
        Me.TipoEventoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdClienteDataGridViewTextBoxColumn
        '
        Me.IdClienteDataGridViewTextBoxColumn.DataPropertyName = "Id Cliente"
        Me.IdClienteDataGridViewTextBoxColumn.HeaderText = "Id Cliente"
        Me.IdClienteDataGridViewTextBoxColumn.Name = "IdClienteDataGridViewTextBoxColumn"
        Me.IdClienteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FechaAcuerdoDataGridViewTextBoxColumn
        '
        Me.FechaAcuerdoDataGridViewTextBoxColumn.DataPropertyName = "Fecha Acuerdo"
        Me.FechaAcuerdoDataGridViewTextBoxColumn.HeaderText = "Fecha Acuerdo"
        Me.FechaAcuerdoDataGridViewTextBoxColumn.Name = "FechaAcuerdoDataGridViewTextBoxColumn"
        Me.FechaAcuerdoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FechaVencimientoDataGridViewTextBoxColumn
        '
        Me.FechaVencimientoDataGridViewTextBoxColumn.DataPropertyName = "Fecha Vencimiento"
        Me.FechaVencimientoDataGridViewTextBoxColumn.HeaderText = "Fecha Vencimiento"
        Me.FechaVencimientoDataGridViewTextBoxColumn.Name = "FechaVencimientoDataGridViewTextBoxColumn"
        Me.FechaVencimientoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EstadoDataGridViewTextBoxColumn
        '
        Me.EstadoDataGridViewTextBoxColumn.DataPropertyName = "Estado"
        Me.EstadoDataGridViewTextBoxColumn.HeaderText = "Estado"
        Me.EstadoDataGridViewTextBoxColumn.Name = "EstadoDataGridViewTextBoxColumn"
        Me.EstadoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MayoresDataGridViewTextBoxColumn
        '
        Me.MayoresDataGridViewTextBoxColumn.DataPropertyName = "Mayores"
        Me.MayoresDataGridViewTextBoxColumn.HeaderText = "Mayores"
        Me.MayoresDataGridViewTextBoxColumn.Name = "MayoresDataGridViewTextBoxColumn"
        Me.MayoresDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MenoresDataGridViewTextBoxColumn
        '
        Me.MenoresDataGridViewTextBoxColumn.DataPropertyName = "Menores"
        Me.MenoresDataGridViewTextBoxColumn.HeaderText = "Menores"
        Me.MenoresDataGridViewTextBoxColumn.Name = "MenoresDataGridViewTextBoxColumn"
        Me.MenoresDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BrindisDataGridViewTextBoxColumn
        '
        Me.BrindisDataGridViewTextBoxColumn.DataPropertyName = "Brindis"
        Me.BrindisDataGridViewTextBoxColumn.HeaderText = "Brindis"
        Me.BrindisDataGridViewTextBoxColumn.Name = "BrindisDataGridViewTextBoxColumn"
        Me.BrindisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ImpuestosDataGridViewTextBoxColumn
        '
        Me.ImpuestosDataGridViewTextBoxColumn.DataPropertyName = "Impuestos"
        Me.ImpuestosDataGridViewTextBoxColumn.HeaderText = "Impuestos"
        Me.ImpuestosDataGridViewTextBoxColumn.Name = "ImpuestosDataGridViewTextBoxColumn"
        Me.ImpuestosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioMayoresDataGridViewTextBoxColumn
        '
        Me.PrecioMayoresDataGridViewTextBoxColumn.DataPropertyName = "Precio Mayores"
        Me.PrecioMayoresDataGridViewTextBoxColumn.HeaderText = "Precio Mayores"
        Me.PrecioMayoresDataGridViewTextBoxColumn.Name = "PrecioMayoresDataGridViewTextBoxColumn"
        Me.PrecioMayoresDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioMenoresDataGridViewTextBoxColumn
        '
        Me.PrecioMenoresDataGridViewTextBoxColumn.DataPropertyName = "Precio Menores"
        Me.PrecioMenoresDataGridViewTextBoxColumn.HeaderText = "Precio Menores"
        Me.PrecioMenoresDataGridViewTextBoxColumn.Name = "PrecioMenoresDataGridViewTextBoxColumn"
        Me.PrecioMenoresDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioBrindisDataGridViewTextBoxColumn
        '
        Me.PrecioBrindisDataGridViewTextBoxColumn.DataPropertyName = "Precio Brindis"
        Me.PrecioBrindisDataGridViewTextBoxColumn.HeaderText = "Precio Brindis"
        Me.PrecioBrindisDataGridViewTextBoxColumn.Name = "PrecioBrindisDataGridViewTextBoxColumn"
        Me.PrecioBrindisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioImpuestosDataGridViewTextBoxColumn
        '
        Me.PrecioImpuestosDataGridViewTextBoxColumn.DataPropertyName = "Precio Impuestos"
        Me.PrecioImpuestosDataGridViewTextBoxColumn.HeaderText = "Precio Impuestos"
        Me.PrecioImpuestosDataGridViewTextBoxColumn.Name = "PrecioImpuestosDataGridViewTextBoxColumn"
        Me.PrecioImpuestosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioTotalPersonasDataGridViewTextBoxColumn
        '
        Me.PrecioTotalPersonasDataGridViewTextBoxColumn.DataPropertyName = "Precio Total Personas"
        Me.PrecioTotalPersonasDataGridViewTextBoxColumn.HeaderText = "Precio Total Personas"
        Me.PrecioTotalPersonasDataGridViewTextBoxColumn.Name = "PrecioTotalPersonasDataGridViewTextBoxColumn"
        Me.PrecioTotalPersonasDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioSalonDataGridViewTextBoxColumn
        '
        Me.PrecioSalonDataGridViewTextBoxColumn.DataPropertyName = "Precio Salon"
        Me.PrecioSalonDataGridViewTextBoxColumn.HeaderText = "Precio Salon"
        Me.PrecioSalonDataGridViewTextBoxColumn.Name = "PrecioSalonDataGridViewTextBoxColumn"
        Me.PrecioSalonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ItemOtrosDataGridViewTextBoxColumn
        '
        Me.ItemOtrosDataGridViewTextBoxColumn.DataPropertyName = "Item Otros"
        Me.ItemOtrosDataGridViewTextBoxColumn.HeaderText = "Item Otros"
        Me.ItemOtrosDataGridViewTextBoxColumn.Name = "ItemOtrosDataGridViewTextBoxColumn"
        Me.ItemOtrosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioOtrosDataGridViewTextBoxColumn
        '
        Me.PrecioOtrosDataGridViewTextBoxColumn.DataPropertyName = "Precio Otros"
        Me.PrecioOtrosDataGridViewTextBoxColumn.HeaderText = "Precio Otros"
        Me.PrecioOtrosDataGridViewTextBoxColumn.Name = "PrecioOtrosDataGridViewTextBoxColumn"
        Me.PrecioOtrosDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ItemOtros2DataGridViewTextBoxColumn
        '
        Me.ItemOtros2DataGridViewTextBoxColumn.DataPropertyName = "Item Otros 2"
        Me.ItemOtros2DataGridViewTextBoxColumn.HeaderText = "Item Otros 2"
        Me.ItemOtros2DataGridViewTextBoxColumn.Name = "ItemOtros2DataGridViewTextBoxColumn"
        Me.ItemOtros2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioOtros2DataGridViewTextBoxColumn
        '
        Me.PrecioOtros2DataGridViewTextBoxColumn.DataPropertyName = "Precio Otros 2"
        Me.PrecioOtros2DataGridViewTextBoxColumn.HeaderText = "Precio Otros 2"
        Me.PrecioOtros2DataGridViewTextBoxColumn.Name = "PrecioOtros2DataGridViewTextBoxColumn"
        Me.PrecioOtros2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ItemOtros3DataGridViewTextBoxColumn
        '
        Me.ItemOtros3DataGridViewTextBoxColumn.DataPropertyName = "Item Otros 3"
        Me.ItemOtros3DataGridViewTextBoxColumn.HeaderText = "Item Otros 3"
        Me.ItemOtros3DataGridViewTextBoxColumn.Name = "ItemOtros3DataGridViewTextBoxColumn"
        Me.ItemOtros3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioOtros3DataGridViewTextBoxColumn
        '
        Me.PrecioOtros3DataGridViewTextBoxColumn.DataPropertyName = "Precio Otros 3"
        Me.PrecioOtros3DataGridViewTextBoxColumn.HeaderText = "Precio Otros 3"
        Me.PrecioOtros3DataGridViewTextBoxColumn.Name = "PrecioOtros3DataGridViewTextBoxColumn"
        Me.PrecioOtros3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ItemOtros4DataGridViewTextBoxColumn
        '
        Me.ItemOtros4DataGridViewTextBoxColumn.DataPropertyName = "Item Otros 4"
        Me.ItemOtros4DataGridViewTextBoxColumn.HeaderText = "Item Otros 4"
        Me.ItemOtros4DataGridViewTextBoxColumn.Name = "ItemOtros4DataGridViewTextBoxColumn"
        Me.ItemOtros4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioOtros4DataGridViewTextBoxColumn
        '
        Me.PrecioOtros4DataGridViewTextBoxColumn.DataPropertyName = "Precio Otros 4"
        Me.PrecioOtros4DataGridViewTextBoxColumn.HeaderText = "Precio Otros 4"
        Me.PrecioOtros4DataGridViewTextBoxColumn.Name = "PrecioOtros4DataGridViewTextBoxColumn"
        Me.PrecioOtros4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ItemOtros5DataGridViewTextBoxColumn
        '
        Me.ItemOtros5DataGridViewTextBoxColumn.DataPropertyName = "Item Otros 5"
        Me.ItemOtros5DataGridViewTextBoxColumn.HeaderText = "Item Otros 5"
        Me.ItemOtros5DataGridViewTextBoxColumn.Name = "ItemOtros5DataGridViewTextBoxColumn"
        Me.ItemOtros5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrecioOtros5DataGridViewTextBoxColumn
        '
        Me.PrecioOtros5DataGridViewTextBoxColumn.DataPropertyName = "Precio Otros 5"
        Me.PrecioOtros5DataGridViewTextBoxColumn.HeaderText = "Precio Otros 5"
        Me.PrecioOtros5DataGridViewTextBoxColumn.Name = "PrecioOtros5DataGridViewTextBoxColumn"
        Me.PrecioOtros5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FechaCongelamientoDataGridViewTextBoxColumn
        '
        Me.FechaCongelamientoDataGridViewTextBoxColumn.DataPropertyName = "Fecha Congelamiento"
        Me.FechaCongelamientoDataGridViewTextBoxColumn.HeaderText = "Fecha Congelamiento"
        Me.FechaCongelamientoDataGridViewTextBoxColumn.Name = "FechaCongelamientoDataGridViewTextBoxColumn"
        Me.FechaCongelamientoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SaldoDataGridViewTextBoxColumn
        '
        Me.SaldoDataGridViewTextBoxColumn.DataPropertyName = "Saldo"
        Me.SaldoDataGridViewTextBoxColumn.HeaderText = "Saldo"
        Me.SaldoDataGridViewTextBoxColumn.Name = "SaldoDataGridViewTextBoxColumn"
        Me.SaldoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NotaDataGridViewTextBoxColumn
        '
        Me.NotaDataGridViewTextBoxColumn.DataPropertyName = "Nota"
        Me.NotaDataGridViewTextBoxColumn.HeaderText = "Nota"
        Me.NotaDataGridViewTextBoxColumn.Name = "NotaDataGridViewTextBoxColumn"
        Me.NotaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FrmCalendar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1362, 643)
        Me.Controls.Add(Me.JrBtnNet2)
        Me.Controls.Add(Me.LblSelDate)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.JrBtnNet1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmCalendar"
        Me.Text = "Calendario Eventos"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PagosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PagosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EventosBindingNavigator.ResumeLayout(False)
        Me.EventosBindingNavigator.PerformLayout()
        CType(Me.PagosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
