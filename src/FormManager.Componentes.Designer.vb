Partial Class FormManager
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CelularLabel As System.Windows.Forms.Label
        Dim Telefono_FijoLabel As System.Windows.Forms.Label
        Dim DocumentoLabel As System.Windows.Forms.Label
        Dim DireccionLabel As System.Windows.Forms.Label
        Dim NombreLabel As System.Windows.Forms.Label
        Dim ApellidoLabel As System.Windows.Forms.Label
        Dim Id_ClienteLabel As System.Windows.Forms.Label
        Dim IdLabel As System.Windows.Forms.Label
        Dim FechaEventoLabel As System.Windows.Forms.Label
        Dim HoraEventoLabel As System.Windows.Forms.Label
        Dim Tipo_EventoLabel As System.Windows.Forms.Label
        Dim Id_ClienteLabel1 As System.Windows.Forms.Label
        Dim FechaAcuerdoLabel As System.Windows.Forms.Label
        Dim FechaVencimientoLabel As System.Windows.Forms.Label
        Dim MayoresLabel As System.Windows.Forms.Label
        Dim MenoresLabel As System.Windows.Forms.Label
        Dim BrindisLabel As System.Windows.Forms.Label
        Dim Mayor_BarraLabel As System.Windows.Forms.Label
        Dim Precio_MayoresLabel As System.Windows.Forms.Label
        Dim Precio_MenoresLabel As System.Windows.Forms.Label
        Dim Precio_BrindisLabel As System.Windows.Forms.Label
        Dim Precio_Mayor_BarraLabel As System.Windows.Forms.Label
        Dim Precio_Total_PersonasLabel As System.Windows.Forms.Label
        Dim TotalLabel As System.Windows.Forms.Label
        Dim Fecha_CongelamientoLabel As System.Windows.Forms.Label
        Dim NotaLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim SaldoLabel As System.Windows.Forms.Label
        Dim PagoLabel As System.Windows.Forms.Label
        Dim EstadoLabel1 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim Precio_SalonLabel As System.Windows.Forms.Label
        Dim Precio_OtrosLabel As System.Windows.Forms.Label
        Dim SADAICLabel As System.Windows.Forms.Label
        Dim AADICAPIFLabel As System.Windows.Forms.Label
        Dim Precio_Otros_4Label As System.Windows.Forms.Label
        Dim Precio_Otros_5Label As System.Windows.Forms.Label
        Dim Item_OtrosLabel As System.Windows.Forms.Label
        Dim Item_Otros_2Label As System.Windows.Forms.Label
        Dim Item_Otros_3Label As System.Windows.Forms.Label
        Dim Item_Otros_4Label As System.Windows.Forms.Label
        Dim Item_Otros_5Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormManager))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EventosDataSet = New EventosNet.EventosDataSet()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.ClientesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ClientesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CelularTextBox = New System.Windows.Forms.TextBox()
        Me.Telefono_FijoTextBox = New System.Windows.Forms.TextBox()
        Me.DocumentoTextBox = New System.Windows.Forms.TextBox()
        Me.DireccionTextBox = New System.Windows.Forms.TextBox()
        Me.NombreTextBox = New System.Windows.Forms.TextBox()
        Me.ApellidoTextBox = New System.Windows.Forms.TextBox()
        Me.Id_ClienteTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Item_Otros_5TextBox = New System.Windows.Forms.TextBox()
        Me.EventosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Item_Otros_4TextBox = New System.Windows.Forms.TextBox()
        Me.Item_Otros_3TextBox = New System.Windows.Forms.TextBox()
        Me.Item_Otros_2TextBox = New System.Windows.Forms.TextBox()
        Me.Item_OtrosTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Otros_5TextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Otros_4TextBox = New System.Windows.Forms.TextBox()
        Me.Tipo_EventoComboBox = New System.Windows.Forms.ComboBox()
        Me.EtiquetaEvento = New System.Windows.Forms.Label()
        Me.EstadoComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Impuestos = New System.Windows.Forms.TextBox()
        Me.Brindis = New System.Windows.Forms.TextBox()
        Me.Menores = New System.Windows.Forms.TextBox()
        Me.Mayores = New System.Windows.Forms.TextBox()
        Me.NotaTextBox = New System.Windows.Forms.TextBox()
        Me.Fecha_CongelamientoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TotalTextBox = New System.Windows.Forms.TextBox()
        Me.AADICAPIFTextBox = New System.Windows.Forms.TextBox()
        Me.SADAICTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_OtrosTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_SalonTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Total_PersonasTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Mayor_BarraTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_BrindisTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_MenoresTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_MayoresTextBox = New System.Windows.Forms.TextBox()
        Me.Mayor_BarraTextBox = New System.Windows.Forms.TextBox()
        Me.BrindisTextBox = New System.Windows.Forms.TextBox()
        Me.MenoresTextBox = New System.Windows.Forms.TextBox()
        Me.MayoresTextBox = New System.Windows.Forms.TextBox()
        Me.FechaVencimientoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FechaAcuerdoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Id_ClienteTextBox1 = New System.Windows.Forms.TextBox()
        Me.HoraEventoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FechaEventoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdPago = New System.Windows.Forms.Button()
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.cmdUpdate = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PagosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PagosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pagado = New System.Windows.Forms.TextBox()
        Me.Pago = New System.Windows.Forms.TextBox()
        Me.SaldoTextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ImprimirInforme = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ImprimirRecibo = New System.Drawing.Printing.PrintDocument()
        Me.EtiquetaCliente = New System.Windows.Forms.Label()
        Me.ClientesTableAdapter = New EventosNet.EventosDataSetTableAdapters.ClientesTableAdapter()
        Me.TableAdapterManager = New EventosNet.EventosDataSetTableAdapters.TableAdapterManager()
        Me.EventosTableAdapter = New EventosNet.EventosDataSetTableAdapters.EventosTableAdapter()
        Me.PagosTableAdapter = New EventosNet.EventosDataSetTableAdapters.PagosTableAdapter()
        Me.ImprimirNota = New System.Drawing.Printing.PrintDocument()
        CelularLabel = New System.Windows.Forms.Label()
        Telefono_FijoLabel = New System.Windows.Forms.Label()
        DocumentoLabel = New System.Windows.Forms.Label()
        DireccionLabel = New System.Windows.Forms.Label()
        NombreLabel = New System.Windows.Forms.Label()
        ApellidoLabel = New System.Windows.Forms.Label()
        Id_ClienteLabel = New System.Windows.Forms.Label()
        IdLabel = New System.Windows.Forms.Label()
        FechaEventoLabel = New System.Windows.Forms.Label()
        HoraEventoLabel = New System.Windows.Forms.Label()
        Tipo_EventoLabel = New System.Windows.Forms.Label()
        Id_ClienteLabel1 = New System.Windows.Forms.Label()
        FechaAcuerdoLabel = New System.Windows.Forms.Label()
        FechaVencimientoLabel = New System.Windows.Forms.Label()
        MayoresLabel = New System.Windows.Forms.Label()
        MenoresLabel = New System.Windows.Forms.Label()
        BrindisLabel = New System.Windows.Forms.Label()
        Mayor_BarraLabel = New System.Windows.Forms.Label()
        Precio_MayoresLabel = New System.Windows.Forms.Label()
        Precio_MenoresLabel = New System.Windows.Forms.Label()
        Precio_BrindisLabel = New System.Windows.Forms.Label()
        Precio_Mayor_BarraLabel = New System.Windows.Forms.Label()
        Precio_Total_PersonasLabel = New System.Windows.Forms.Label()
        TotalLabel = New System.Windows.Forms.Label()
        Fecha_CongelamientoLabel = New System.Windows.Forms.Label()
        NotaLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        SaldoLabel = New System.Windows.Forms.Label()
        PagoLabel = New System.Windows.Forms.Label()
        EstadoLabel1 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        Precio_SalonLabel = New System.Windows.Forms.Label()
        Precio_OtrosLabel = New System.Windows.Forms.Label()
        SADAICLabel = New System.Windows.Forms.Label()
        AADICAPIFLabel = New System.Windows.Forms.Label()
        Precio_Otros_4Label = New System.Windows.Forms.Label()
        Precio_Otros_5Label = New System.Windows.Forms.Label()
        Item_OtrosLabel = New System.Windows.Forms.Label()
        Item_Otros_2Label = New System.Windows.Forms.Label()
        Item_Otros_3Label = New System.Windows.Forms.Label()
        Item_Otros_4Label = New System.Windows.Forms.Label()
        Item_Otros_5Label = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientesBindingNavigator.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.EventosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PagosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PagosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CelularLabel
        '
        CelularLabel.AutoSize = True
        CelularLabel.Location = New System.Drawing.Point(978, 57)
        CelularLabel.Name = "CelularLabel"
        CelularLabel.Size = New System.Drawing.Size(42, 13)
        CelularLabel.TabIndex = 27
        CelularLabel.Text = "Celular:"
        '
        'Telefono_FijoLabel
        '
        Telefono_FijoLabel.AutoSize = True
        Telefono_FijoLabel.Location = New System.Drawing.Point(788, 57)
        Telefono_FijoLabel.Name = "Telefono_FijoLabel"
        Telefono_FijoLabel.Size = New System.Drawing.Size(71, 13)
        Telefono_FijoLabel.TabIndex = 25
        Telefono_FijoLabel.Text = "Telefono Fijo:"
        '
        'DocumentoLabel
        '
        DocumentoLabel.AutoSize = True
        DocumentoLabel.Location = New System.Drawing.Point(539, 83)
        DocumentoLabel.Name = "DocumentoLabel"
        DocumentoLabel.Size = New System.Drawing.Size(65, 13)
        DocumentoLabel.TabIndex = 23
        DocumentoLabel.Text = "Documento:"
        '
        'DireccionLabel
        '
        DireccionLabel.AutoSize = True
        DireccionLabel.Location = New System.Drawing.Point(549, 57)
        DireccionLabel.Name = "DireccionLabel"
        DireccionLabel.Size = New System.Drawing.Size(55, 13)
        DireccionLabel.TabIndex = 21
        DireccionLabel.Text = "Direccion:"
        '
        'NombreLabel
        '
        NombreLabel.AutoSize = True
        NombreLabel.Location = New System.Drawing.Point(310, 83)
        NombreLabel.Name = "NombreLabel"
        NombreLabel.Size = New System.Drawing.Size(47, 13)
        NombreLabel.TabIndex = 19
        NombreLabel.Text = "Nombre:"
        '
        'ApellidoLabel
        '
        ApellidoLabel.AutoSize = True
        ApellidoLabel.Location = New System.Drawing.Point(310, 57)
        ApellidoLabel.Name = "ApellidoLabel"
        ApellidoLabel.Size = New System.Drawing.Size(47, 13)
        ApellidoLabel.TabIndex = 17
        ApellidoLabel.Text = "Apellido:"
        '
        'Id_ClienteLabel
        '
        Id_ClienteLabel.AutoSize = True
        Id_ClienteLabel.Location = New System.Drawing.Point(84, 57)
        Id_ClienteLabel.Name = "Id_ClienteLabel"
        Id_ClienteLabel.Size = New System.Drawing.Size(54, 13)
        Id_ClienteLabel.TabIndex = 15
        Id_ClienteLabel.Text = "Id Cliente:"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(6, 64)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(56, 13)
        IdLabel.TabIndex = 0
        IdLabel.Text = "Id Evento:"
        '
        'FechaEventoLabel
        '
        FechaEventoLabel.AutoSize = True
        FechaEventoLabel.Location = New System.Drawing.Point(202, 64)
        FechaEventoLabel.Name = "FechaEventoLabel"
        FechaEventoLabel.Size = New System.Drawing.Size(77, 13)
        FechaEventoLabel.TabIndex = 30
        FechaEventoLabel.Text = "Fecha Evento:"
        '
        'HoraEventoLabel
        '
        HoraEventoLabel.AutoSize = True
        HoraEventoLabel.Location = New System.Drawing.Point(209, 90)
        HoraEventoLabel.Name = "HoraEventoLabel"
        HoraEventoLabel.Size = New System.Drawing.Size(70, 13)
        HoraEventoLabel.TabIndex = 31
        HoraEventoLabel.Text = "Hora Evento:"
        '
        'Tipo_EventoLabel
        '
        Tipo_EventoLabel.AutoSize = True
        Tipo_EventoLabel.Location = New System.Drawing.Point(211, 115)
        Tipo_EventoLabel.Name = "Tipo_EventoLabel"
        Tipo_EventoLabel.Size = New System.Drawing.Size(68, 13)
        Tipo_EventoLabel.TabIndex = 32
        Tipo_EventoLabel.Text = "Tipo Evento:"
        '
        'Id_ClienteLabel1
        '
        Id_ClienteLabel1.AutoSize = True
        Id_ClienteLabel1.Location = New System.Drawing.Point(5, 90)
        Id_ClienteLabel1.Name = "Id_ClienteLabel1"
        Id_ClienteLabel1.Size = New System.Drawing.Size(54, 13)
        Id_ClienteLabel1.TabIndex = 33
        Id_ClienteLabel1.Text = "Id Cliente:"
        '
        'FechaAcuerdoLabel
        '
        FechaAcuerdoLabel.AutoSize = True
        FechaAcuerdoLabel.Location = New System.Drawing.Point(196, 142)
        FechaAcuerdoLabel.Name = "FechaAcuerdoLabel"
        FechaAcuerdoLabel.Size = New System.Drawing.Size(83, 13)
        FechaAcuerdoLabel.TabIndex = 34
        FechaAcuerdoLabel.Text = "Fecha Acuerdo:"
        '
        'FechaVencimientoLabel
        '
        FechaVencimientoLabel.AutoSize = True
        FechaVencimientoLabel.Location = New System.Drawing.Point(178, 168)
        FechaVencimientoLabel.Name = "FechaVencimientoLabel"
        FechaVencimientoLabel.Size = New System.Drawing.Size(101, 13)
        FechaVencimientoLabel.TabIndex = 35
        FechaVencimientoLabel.Text = "Fecha Vencimiento:"
        '
        'MayoresLabel
        '
        MayoresLabel.AutoSize = True
        MayoresLabel.Location = New System.Drawing.Point(545, 57)
        MayoresLabel.Name = "MayoresLabel"
        MayoresLabel.Size = New System.Drawing.Size(50, 13)
        MayoresLabel.TabIndex = 37
        MayoresLabel.Text = "Mayores:"
        '
        'MenoresLabel
        '
        MenoresLabel.AutoSize = True
        MenoresLabel.Location = New System.Drawing.Point(544, 83)
        MenoresLabel.Name = "MenoresLabel"
        MenoresLabel.Size = New System.Drawing.Size(51, 13)
        MenoresLabel.TabIndex = 38
        MenoresLabel.Text = "Menores:"
        '
        'BrindisLabel
        '
        BrindisLabel.AutoSize = True
        BrindisLabel.Location = New System.Drawing.Point(554, 109)
        BrindisLabel.Name = "BrindisLabel"
        BrindisLabel.Size = New System.Drawing.Size(41, 13)
        BrindisLabel.TabIndex = 39
        BrindisLabel.Text = "Brindis:"
        '
        'Mayor_BarraLabel
        '
        Mayor_BarraLabel.AutoSize = True
        Mayor_BarraLabel.Location = New System.Drawing.Point(537, 135)
        Mayor_BarraLabel.Name = "Mayor_BarraLabel"
        Mayor_BarraLabel.Size = New System.Drawing.Size(58, 13)
        Mayor_BarraLabel.TabIndex = 40
        Mayor_BarraLabel.Text = "Impuestos:"
        '
        'Precio_MayoresLabel
        '
        Precio_MayoresLabel.AutoSize = True
        Precio_MayoresLabel.Location = New System.Drawing.Point(725, 57)
        Precio_MayoresLabel.Name = "Precio_MayoresLabel"
        Precio_MayoresLabel.Size = New System.Drawing.Size(83, 13)
        Precio_MayoresLabel.TabIndex = 41
        Precio_MayoresLabel.Text = "Precio Mayores:"
        '
        'Precio_MenoresLabel
        '
        Precio_MenoresLabel.AutoSize = True
        Precio_MenoresLabel.Location = New System.Drawing.Point(724, 83)
        Precio_MenoresLabel.Name = "Precio_MenoresLabel"
        Precio_MenoresLabel.Size = New System.Drawing.Size(84, 13)
        Precio_MenoresLabel.TabIndex = 42
        Precio_MenoresLabel.Text = "Precio Menores:"
        '
        'Precio_BrindisLabel
        '
        Precio_BrindisLabel.AutoSize = True
        Precio_BrindisLabel.Location = New System.Drawing.Point(734, 109)
        Precio_BrindisLabel.Name = "Precio_BrindisLabel"
        Precio_BrindisLabel.Size = New System.Drawing.Size(74, 13)
        Precio_BrindisLabel.TabIndex = 43
        Precio_BrindisLabel.Text = "Precio Brindis:"
        '
        'Precio_Mayor_BarraLabel
        '
        Precio_Mayor_BarraLabel.AutoSize = True
        Precio_Mayor_BarraLabel.Location = New System.Drawing.Point(717, 135)
        Precio_Mayor_BarraLabel.Name = "Precio_Mayor_BarraLabel"
        Precio_Mayor_BarraLabel.Size = New System.Drawing.Size(91, 13)
        Precio_Mayor_BarraLabel.TabIndex = 44
        Precio_Mayor_BarraLabel.Text = "Precio Impuestos:"
        '
        'Precio_Total_PersonasLabel
        '
        Precio_Total_PersonasLabel.AutoSize = True
        Precio_Total_PersonasLabel.Location = New System.Drawing.Point(925, 165)
        Precio_Total_PersonasLabel.Name = "Precio_Total_PersonasLabel"
        Precio_Total_PersonasLabel.Size = New System.Drawing.Size(114, 13)
        Precio_Total_PersonasLabel.TabIndex = 45
        Precio_Total_PersonasLabel.Text = "Precio Total Personas:"
        '
        'TotalLabel
        '
        TotalLabel.AutoSize = True
        TotalLabel.Location = New System.Drawing.Point(962, 272)
        TotalLabel.Name = "TotalLabel"
        TotalLabel.Size = New System.Drawing.Size(34, 13)
        TotalLabel.TabIndex = 50
        TotalLabel.Text = "Total:"
        '
        'Fecha_CongelamientoLabel
        '
        Fecha_CongelamientoLabel.AutoSize = True
        Fecha_CongelamientoLabel.Location = New System.Drawing.Point(166, 220)
        Fecha_CongelamientoLabel.Name = "Fecha_CongelamientoLabel"
        Fecha_CongelamientoLabel.Size = New System.Drawing.Size(113, 13)
        Fecha_CongelamientoLabel.TabIndex = 51
        Fecha_CongelamientoLabel.Text = "Fecha Congelamiento:"
        '
        'NotaLabel
        '
        NotaLabel.AutoSize = True
        NotaLabel.Location = New System.Drawing.Point(15, 245)
        NotaLabel.Name = "NotaLabel"
        NotaLabel.Size = New System.Drawing.Size(33, 13)
        NotaLabel.TabIndex = 52
        NotaLabel.Text = "Nota:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(982, 131)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(58, 13)
        Label4.TabIndex = 64
        Label4.Text = "Impuestos:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(999, 105)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(41, 13)
        Label5.TabIndex = 63
        Label5.Text = "Brindis:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(989, 79)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(51, 13)
        Label6.TabIndex = 62
        Label6.Text = "Menores:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(990, 53)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(50, 13)
        Label7.TabIndex = 61
        Label7.Text = "Mayores:"
        '
        'SaldoLabel
        '
        SaldoLabel.AutoSize = True
        SaldoLabel.Location = New System.Drawing.Point(685, 137)
        SaldoLabel.Name = "SaldoLabel"
        SaldoLabel.Size = New System.Drawing.Size(37, 13)
        SaldoLabel.TabIndex = 31
        SaldoLabel.Text = "Saldo:"
        '
        'PagoLabel
        '
        PagoLabel.AutoSize = True
        PagoLabel.Location = New System.Drawing.Point(945, 63)
        PagoLabel.Name = "PagoLabel"
        PagoLabel.Size = New System.Drawing.Size(44, 13)
        PagoLabel.TabIndex = 33
        PagoLabel.Text = "Pago $:"
        '
        'EstadoLabel1
        '
        EstadoLabel1.AutoSize = True
        EstadoLabel1.Location = New System.Drawing.Point(236, 193)
        EstadoLabel1.Name = "EstadoLabel1"
        EstadoLabel1.Size = New System.Drawing.Size(43, 13)
        EstadoLabel1.TabIndex = 64
        EstadoLabel1.Text = "Estado:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(675, 82)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(47, 13)
        Label8.TabIndex = 38
        Label8.Text = "Pagado:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(824, 83)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 209
        EmailLabel.Text = "Email:"
        '
        'Precio_SalonLabel
        '
        Precio_SalonLabel.AutoSize = True
        Precio_SalonLabel.Location = New System.Drawing.Point(525, 167)
        Precio_SalonLabel.Name = "Precio_SalonLabel"
        Precio_SalonLabel.Size = New System.Drawing.Size(70, 13)
        Precio_SalonLabel.TabIndex = 46
        Precio_SalonLabel.Text = "Precio Salon:"
        '
        'Precio_OtrosLabel
        '
        Precio_OtrosLabel.AutoSize = True
        Precio_OtrosLabel.Location = New System.Drawing.Point(740, 193)
        Precio_OtrosLabel.Name = "Precio_OtrosLabel"
        Precio_OtrosLabel.Size = New System.Drawing.Size(68, 13)
        Precio_OtrosLabel.TabIndex = 47
        Precio_OtrosLabel.Text = "Precio Otros:"
        '
        'SADAICLabel
        '
        SADAICLabel.AutoSize = True
        SADAICLabel.Location = New System.Drawing.Point(731, 219)
        SADAICLabel.Name = "SADAICLabel"
        SADAICLabel.Size = New System.Drawing.Size(77, 13)
        SADAICLabel.TabIndex = 48
        SADAICLabel.Text = "Precio Otros 2:"
        '
        'AADICAPIFLabel
        '
        AADICAPIFLabel.AutoSize = True
        AADICAPIFLabel.Location = New System.Drawing.Point(731, 245)
        AADICAPIFLabel.Name = "AADICAPIFLabel"
        AADICAPIFLabel.Size = New System.Drawing.Size(77, 13)
        AADICAPIFLabel.TabIndex = 49
        AADICAPIFLabel.Text = "Precio Otros 3:"
        '
        'Precio_Otros_4Label
        '
        Precio_Otros_4Label.AutoSize = True
        Precio_Otros_4Label.Location = New System.Drawing.Point(731, 271)
        Precio_Otros_4Label.Name = "Precio_Otros_4Label"
        Precio_Otros_4Label.Size = New System.Drawing.Size(77, 13)
        Precio_Otros_4Label.TabIndex = 212
        Precio_Otros_4Label.Text = "Precio Otros 4:"
        '
        'Precio_Otros_5Label
        '
        Precio_Otros_5Label.AutoSize = True
        Precio_Otros_5Label.Location = New System.Drawing.Point(731, 297)
        Precio_Otros_5Label.Name = "Precio_Otros_5Label"
        Precio_Otros_5Label.Size = New System.Drawing.Size(77, 13)
        Precio_Otros_5Label.TabIndex = 213
        Precio_Otros_5Label.Text = "Precio Otros 5:"
        '
        'Item_OtrosLabel
        '
        Item_OtrosLabel.AutoSize = True
        Item_OtrosLabel.Location = New System.Drawing.Point(537, 193)
        Item_OtrosLabel.Name = "Item_OtrosLabel"
        Item_OtrosLabel.Size = New System.Drawing.Size(58, 13)
        Item_OtrosLabel.TabIndex = 214
        Item_OtrosLabel.Text = "Item Otros:"
        '
        'Item_Otros_2Label
        '
        Item_Otros_2Label.AutoSize = True
        Item_Otros_2Label.Location = New System.Drawing.Point(528, 219)
        Item_Otros_2Label.Name = "Item_Otros_2Label"
        Item_Otros_2Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_2Label.TabIndex = 215
        Item_Otros_2Label.Text = "Item Otros 2:"
        '
        'Item_Otros_3Label
        '
        Item_Otros_3Label.AutoSize = True
        Item_Otros_3Label.Location = New System.Drawing.Point(528, 245)
        Item_Otros_3Label.Name = "Item_Otros_3Label"
        Item_Otros_3Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_3Label.TabIndex = 216
        Item_Otros_3Label.Text = "Item Otros 3:"
        '
        'Item_Otros_4Label
        '
        Item_Otros_4Label.AutoSize = True
        Item_Otros_4Label.Location = New System.Drawing.Point(528, 271)
        Item_Otros_4Label.Name = "Item_Otros_4Label"
        Item_Otros_4Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_4Label.TabIndex = 217
        Item_Otros_4Label.Text = "Item Otros 4:"
        '
        'Item_Otros_5Label
        '
        Item_Otros_5Label.AutoSize = True
        Item_Otros_5Label.Location = New System.Drawing.Point(528, 297)
        Item_Otros_5Label.Name = "Item_Otros_5Label"
        Item_Otros_5Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_5Label.TabIndex = 218
        Item_Otros_5Label.Text = "Item Otros 5:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(EmailLabel)
        Me.GroupBox1.Controls.Add(Me.EmailTextBox)
        Me.GroupBox1.Controls.Add(Me.BtnBuscar)
        Me.GroupBox1.Controls.Add(Me.ClientesBindingNavigator)
        Me.GroupBox1.Controls.Add(CelularLabel)
        Me.GroupBox1.Controls.Add(Me.CelularTextBox)
        Me.GroupBox1.Controls.Add(Telefono_FijoLabel)
        Me.GroupBox1.Controls.Add(Me.Telefono_FijoTextBox)
        Me.GroupBox1.Controls.Add(DocumentoLabel)
        Me.GroupBox1.Controls.Add(Me.DocumentoTextBox)
        Me.GroupBox1.Controls.Add(DireccionLabel)
        Me.GroupBox1.Controls.Add(Me.DireccionTextBox)
        Me.GroupBox1.Controls.Add(NombreLabel)
        Me.GroupBox1.Controls.Add(Me.NombreTextBox)
        Me.GroupBox1.Controls.Add(ApellidoLabel)
        Me.GroupBox1.Controls.Add(Me.ApellidoTextBox)
        Me.GroupBox1.Controls.Add(Id_ClienteLabel)
        Me.GroupBox1.Controls.Add(Me.Id_ClienteTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1173, 112)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cliente"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(865, 80)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(265, 20)
        Me.EmailTextBox.TabIndex = 210
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.EventosDataSet
        '
        'EventosDataSet
        '
        Me.EventosDataSet.DataSetName = "EventosDataSet"
        Me.EventosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnBuscar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnBuscar.Location = New System.Drawing.Point(250, 53)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBuscar.Size = New System.Drawing.Size(35, 21)
        Me.BtnBuscar.TabIndex = 209
        Me.BtnBuscar.Text = "?"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'ClientesBindingNavigator
        '
        Me.ClientesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ClientesBindingNavigator.BindingSource = Me.ClientesBindingSource
        Me.ClientesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ClientesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ClientesBindingNavigatorSaveItem})
        Me.ClientesBindingNavigator.Location = New System.Drawing.Point(3, 16)
        Me.ClientesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientesBindingNavigator.Name = "ClientesBindingNavigator"
        Me.ClientesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientesBindingNavigator.Size = New System.Drawing.Size(1167, 25)
        Me.ClientesBindingNavigator.TabIndex = 29
        Me.ClientesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
        'ClientesBindingNavigatorSaveItem
        '
        Me.ClientesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ClientesBindingNavigatorSaveItem.Image = CType(resources.GetObject("ClientesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ClientesBindingNavigatorSaveItem.Name = "ClientesBindingNavigatorSaveItem"
        Me.ClientesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ClientesBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'CelularTextBox
        '
        Me.CelularTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Celular", True))
        Me.CelularTextBox.Location = New System.Drawing.Point(1026, 54)
        Me.CelularTextBox.Name = "CelularTextBox"
        Me.CelularTextBox.Size = New System.Drawing.Size(104, 20)
        Me.CelularTextBox.TabIndex = 28
        '
        'Telefono_FijoTextBox
        '
        Me.Telefono_FijoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Telefono Fijo", True))
        Me.Telefono_FijoTextBox.Location = New System.Drawing.Point(865, 54)
        Me.Telefono_FijoTextBox.Name = "Telefono_FijoTextBox"
        Me.Telefono_FijoTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Telefono_FijoTextBox.TabIndex = 26
        '
        'DocumentoTextBox
        '
        Me.DocumentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Documento", True))
        Me.DocumentoTextBox.Location = New System.Drawing.Point(610, 80)
        Me.DocumentoTextBox.Name = "DocumentoTextBox"
        Me.DocumentoTextBox.Size = New System.Drawing.Size(170, 20)
        Me.DocumentoTextBox.TabIndex = 24
        '
        'DireccionTextBox
        '
        Me.DireccionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Direccion", True))
        Me.DireccionTextBox.Location = New System.Drawing.Point(610, 54)
        Me.DireccionTextBox.Name = "DireccionTextBox"
        Me.DireccionTextBox.Size = New System.Drawing.Size(170, 20)
        Me.DireccionTextBox.TabIndex = 22
        '
        'NombreTextBox
        '
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Nombre", True))
        Me.NombreTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreTextBox.Location = New System.Drawing.Point(363, 80)
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(165, 22)
        Me.NombreTextBox.TabIndex = 20
        '
        'ApellidoTextBox
        '
        Me.ApellidoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Apellido", True))
        Me.ApellidoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApellidoTextBox.Location = New System.Drawing.Point(363, 54)
        Me.ApellidoTextBox.Name = "ApellidoTextBox"
        Me.ApellidoTextBox.Size = New System.Drawing.Size(165, 22)
        Me.ApellidoTextBox.TabIndex = 18
        '
        'Id_ClienteTextBox
        '
        Me.Id_ClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientesBindingSource, "Id Cliente", True))
        Me.Id_ClienteTextBox.Location = New System.Drawing.Point(144, 54)
        Me.Id_ClienteTextBox.Name = "Id_ClienteTextBox"
        Me.Id_ClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Id_ClienteTextBox.TabIndex = 16
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Item_Otros_5Label)
        Me.GroupBox2.Controls.Add(Me.Item_Otros_5TextBox)
        Me.GroupBox2.Controls.Add(Item_Otros_4Label)
        Me.GroupBox2.Controls.Add(Me.Item_Otros_4TextBox)
        Me.GroupBox2.Controls.Add(Item_Otros_3Label)
        Me.GroupBox2.Controls.Add(Me.Item_Otros_3TextBox)
        Me.GroupBox2.Controls.Add(Item_Otros_2Label)
        Me.GroupBox2.Controls.Add(Me.Item_Otros_2TextBox)
        Me.GroupBox2.Controls.Add(Item_OtrosLabel)
        Me.GroupBox2.Controls.Add(Me.Item_OtrosTextBox)
        Me.GroupBox2.Controls.Add(Precio_Otros_5Label)
        Me.GroupBox2.Controls.Add(Me.Precio_Otros_5TextBox)
        Me.GroupBox2.Controls.Add(Precio_Otros_4Label)
        Me.GroupBox2.Controls.Add(Me.Precio_Otros_4TextBox)
        Me.GroupBox2.Controls.Add(Me.Tipo_EventoComboBox)
        Me.GroupBox2.Controls.Add(Me.EtiquetaEvento)
        Me.GroupBox2.Controls.Add(EstadoLabel1)
        Me.GroupBox2.Controls.Add(Me.EstadoComboBox)
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Impuestos)
        Me.GroupBox2.Controls.Add(Me.Brindis)
        Me.GroupBox2.Controls.Add(Me.Menores)
        Me.GroupBox2.Controls.Add(Me.Mayores)
        Me.GroupBox2.Controls.Add(NotaLabel)
        Me.GroupBox2.Controls.Add(Me.NotaTextBox)
        Me.GroupBox2.Controls.Add(Fecha_CongelamientoLabel)
        Me.GroupBox2.Controls.Add(Me.Fecha_CongelamientoDateTimePicker)
        Me.GroupBox2.Controls.Add(TotalLabel)
        Me.GroupBox2.Controls.Add(Me.TotalTextBox)
        Me.GroupBox2.Controls.Add(AADICAPIFLabel)
        Me.GroupBox2.Controls.Add(Me.AADICAPIFTextBox)
        Me.GroupBox2.Controls.Add(SADAICLabel)
        Me.GroupBox2.Controls.Add(Me.SADAICTextBox)
        Me.GroupBox2.Controls.Add(Precio_OtrosLabel)
        Me.GroupBox2.Controls.Add(Me.Precio_OtrosTextBox)
        Me.GroupBox2.Controls.Add(Precio_SalonLabel)
        Me.GroupBox2.Controls.Add(Me.Precio_SalonTextBox)
        Me.GroupBox2.Controls.Add(Precio_Total_PersonasLabel)
        Me.GroupBox2.Controls.Add(Me.Precio_Total_PersonasTextBox)
        Me.GroupBox2.Controls.Add(Precio_Mayor_BarraLabel)
        Me.GroupBox2.Controls.Add(Me.Precio_Mayor_BarraTextBox)
        Me.GroupBox2.Controls.Add(Precio_BrindisLabel)
        Me.GroupBox2.Controls.Add(Me.Precio_BrindisTextBox)
        Me.GroupBox2.Controls.Add(Precio_MenoresLabel)
        Me.GroupBox2.Controls.Add(Me.Precio_MenoresTextBox)
        Me.GroupBox2.Controls.Add(Precio_MayoresLabel)
        Me.GroupBox2.Controls.Add(Me.Precio_MayoresTextBox)
        Me.GroupBox2.Controls.Add(Mayor_BarraLabel)
        Me.GroupBox2.Controls.Add(Me.Mayor_BarraTextBox)
        Me.GroupBox2.Controls.Add(BrindisLabel)
        Me.GroupBox2.Controls.Add(Me.BrindisTextBox)
        Me.GroupBox2.Controls.Add(MenoresLabel)
        Me.GroupBox2.Controls.Add(Me.MenoresTextBox)
        Me.GroupBox2.Controls.Add(MayoresLabel)
        Me.GroupBox2.Controls.Add(Me.MayoresTextBox)
        Me.GroupBox2.Controls.Add(FechaVencimientoLabel)
        Me.GroupBox2.Controls.Add(Me.FechaVencimientoDateTimePicker)
        Me.GroupBox2.Controls.Add(FechaAcuerdoLabel)
        Me.GroupBox2.Controls.Add(Me.FechaAcuerdoDateTimePicker)
        Me.GroupBox2.Controls.Add(Id_ClienteLabel1)
        Me.GroupBox2.Controls.Add(Me.Id_ClienteTextBox1)
        Me.GroupBox2.Controls.Add(Tipo_EventoLabel)
        Me.GroupBox2.Controls.Add(HoraEventoLabel)
        Me.GroupBox2.Controls.Add(Me.HoraEventoDateTimePicker)
        Me.GroupBox2.Controls.Add(FechaEventoLabel)
        Me.GroupBox2.Controls.Add(Me.FechaEventoDateTimePicker)
        Me.GroupBox2.Controls.Add(Me.BindingNavigator1)
        Me.GroupBox2.Controls.Add(IdLabel)
        Me.GroupBox2.Controls.Add(Me.IdTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1176, 349)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Evento"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = My.Resources.Resources.print24
        Me.Button2.Location = New System.Drawing.Point(390, 247)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 58)
        Me.Button2.TabIndex = 220
        Me.Button2.Text = "Imprimir Nota"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Item_Otros_5TextBox
        '
        Me.Item_Otros_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 5", True))
        Me.Item_Otros_5TextBox.Location = New System.Drawing.Point(601, 294)
        Me.Item_Otros_5TextBox.Name = "Item_Otros_5TextBox"
        Me.Item_Otros_5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_5TextBox.TabIndex = 219
        '
        'EventosBindingSource
        '
        Me.EventosBindingSource.DataMember = "ClientesEventos"
        Me.EventosBindingSource.DataSource = Me.ClientesBindingSource
        '
        'Item_Otros_4TextBox
        '
        Me.Item_Otros_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 4", True))
        Me.Item_Otros_4TextBox.Location = New System.Drawing.Point(601, 268)
        Me.Item_Otros_4TextBox.Name = "Item_Otros_4TextBox"
        Me.Item_Otros_4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_4TextBox.TabIndex = 218
        '
        'Item_Otros_3TextBox
        '
        Me.Item_Otros_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 3", True))
        Me.Item_Otros_3TextBox.Location = New System.Drawing.Point(601, 242)
        Me.Item_Otros_3TextBox.Name = "Item_Otros_3TextBox"
        Me.Item_Otros_3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_3TextBox.TabIndex = 217
        '
        'Item_Otros_2TextBox
        '
        Me.Item_Otros_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 2", True))
        Me.Item_Otros_2TextBox.Location = New System.Drawing.Point(601, 216)
        Me.Item_Otros_2TextBox.Name = "Item_Otros_2TextBox"
        Me.Item_Otros_2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_2TextBox.TabIndex = 216
        '
        'Item_OtrosTextBox
        '
        Me.Item_OtrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros", True))
        Me.Item_OtrosTextBox.Location = New System.Drawing.Point(601, 190)
        Me.Item_OtrosTextBox.Name = "Item_OtrosTextBox"
        Me.Item_OtrosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_OtrosTextBox.TabIndex = 215
        '
        'Precio_Otros_5TextBox
        '
        Me.Precio_Otros_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 5", True))
        Me.Precio_Otros_5TextBox.Location = New System.Drawing.Point(814, 294)
        Me.Precio_Otros_5TextBox.Name = "Precio_Otros_5TextBox"
        Me.Precio_Otros_5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_Otros_5TextBox.TabIndex = 214
        '
        'Precio_Otros_4TextBox
        '
        Me.Precio_Otros_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 4", True))
        Me.Precio_Otros_4TextBox.Location = New System.Drawing.Point(814, 268)
        Me.Precio_Otros_4TextBox.Name = "Precio_Otros_4TextBox"
        Me.Precio_Otros_4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_Otros_4TextBox.TabIndex = 213
        '
        'Tipo_EventoComboBox
        '
        Me.Tipo_EventoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Tipo Evento", True))
        Me.Tipo_EventoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_EventoComboBox.FormattingEnabled = True
        Me.Tipo_EventoComboBox.Items.AddRange(New Object() {"Cumpleaños", "Casamiento", "Bautizmo", "Comunión", "Aniversario", "Graduación", "Despedida"})
        Me.Tipo_EventoComboBox.Location = New System.Drawing.Point(285, 111)
        Me.Tipo_EventoComboBox.Name = "Tipo_EventoComboBox"
        Me.Tipo_EventoComboBox.Size = New System.Drawing.Size(146, 24)
        Me.Tipo_EventoComboBox.TabIndex = 212
        '
        'EtiquetaEvento
        '
        Me.EtiquetaEvento.BackColor = System.Drawing.Color.Red
        Me.EtiquetaEvento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiquetaEvento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiquetaEvento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaEvento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiquetaEvento.Location = New System.Drawing.Point(18, 115)
        Me.EtiquetaEvento.Name = "EtiquetaEvento"
        Me.EtiquetaEvento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiquetaEvento.Size = New System.Drawing.Size(159, 52)
        Me.EtiquetaEvento.TabIndex = 211
        Me.EtiquetaEvento.Text = "Evento pendiente de guardar"
        Me.EtiquetaEvento.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EtiquetaEvento.Visible = False
        '
        'EstadoComboBox
        '
        Me.EstadoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Estado", True))
        Me.EstadoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoComboBox.FormattingEnabled = True
        Me.EstadoComboBox.Items.AddRange(New Object() {"Reservado", "Confirmado", "Realizado", "Cancelado"})
        Me.EstadoComboBox.Location = New System.Drawing.Point(285, 188)
        Me.EstadoComboBox.Name = "EstadoComboBox"
        Me.EstadoComboBox.Size = New System.Drawing.Size(146, 24)
        Me.EstadoComboBox.TabIndex = 65
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1060, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "SubTotales $"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(838, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Precios $"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(612, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Cantidad"
        '
        'Impuestos
        '
        Me.Impuestos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Impuestos.Location = New System.Drawing.Point(1046, 128)
        Me.Impuestos.Name = "Impuestos"
        Me.Impuestos.Size = New System.Drawing.Size(100, 20)
        Me.Impuestos.TabIndex = 57
        '
        'Brindis
        '
        Me.Brindis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Brindis.Location = New System.Drawing.Point(1046, 102)
        Me.Brindis.Name = "Brindis"
        Me.Brindis.Size = New System.Drawing.Size(100, 20)
        Me.Brindis.TabIndex = 56
        '
        'Menores
        '
        Me.Menores.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Menores.Location = New System.Drawing.Point(1046, 76)
        Me.Menores.Name = "Menores"
        Me.Menores.Size = New System.Drawing.Size(100, 20)
        Me.Menores.TabIndex = 55
        '
        'Mayores
        '
        Me.Mayores.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mayores.Location = New System.Drawing.Point(1046, 50)
        Me.Mayores.Name = "Mayores"
        Me.Mayores.Size = New System.Drawing.Size(100, 20)
        Me.Mayores.TabIndex = 54
        '
        'NotaTextBox
        '
        Me.NotaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Nota", True))
        Me.NotaTextBox.Location = New System.Drawing.Point(54, 242)
        Me.NotaTextBox.Multiline = True
        Me.NotaTextBox.Name = "NotaTextBox"
        Me.NotaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.NotaTextBox.Size = New System.Drawing.Size(316, 70)
        Me.NotaTextBox.TabIndex = 53
        '
        'Fecha_CongelamientoDateTimePicker
        '
        Me.Fecha_CongelamientoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.Fecha_CongelamientoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Congelamiento", True))
        Me.Fecha_CongelamientoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_CongelamientoDateTimePicker.Location = New System.Drawing.Point(285, 216)
        Me.Fecha_CongelamientoDateTimePicker.Name = "Fecha_CongelamientoDateTimePicker"
        Me.Fecha_CongelamientoDateTimePicker.Size = New System.Drawing.Size(190, 20)
        Me.Fecha_CongelamientoDateTimePicker.TabIndex = 52
        '
        'TotalTextBox
        '
        Me.TotalTextBox.BackColor = System.Drawing.Color.Red
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Total", True))
        Me.TotalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalTextBox.ForeColor = System.Drawing.Color.White
        Me.TotalTextBox.Location = New System.Drawing.Point(1002, 261)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.Size = New System.Drawing.Size(154, 29)
        Me.TotalTextBox.TabIndex = 51
        Me.TotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AADICAPIFTextBox
        '
        Me.AADICAPIFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 3", True))
        Me.AADICAPIFTextBox.Location = New System.Drawing.Point(814, 242)
        Me.AADICAPIFTextBox.Name = "AADICAPIFTextBox"
        Me.AADICAPIFTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AADICAPIFTextBox.TabIndex = 50
        '
        'SADAICTextBox
        '
        Me.SADAICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 2", True))
        Me.SADAICTextBox.Location = New System.Drawing.Point(814, 216)
        Me.SADAICTextBox.Name = "SADAICTextBox"
        Me.SADAICTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SADAICTextBox.TabIndex = 49
        '
        'Precio_OtrosTextBox
        '
        Me.Precio_OtrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros", True))
        Me.Precio_OtrosTextBox.Location = New System.Drawing.Point(814, 190)
        Me.Precio_OtrosTextBox.Name = "Precio_OtrosTextBox"
        Me.Precio_OtrosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_OtrosTextBox.TabIndex = 48
        '
        'Precio_SalonTextBox
        '
        Me.Precio_SalonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Salon", True))
        Me.Precio_SalonTextBox.Location = New System.Drawing.Point(601, 164)
        Me.Precio_SalonTextBox.Name = "Precio_SalonTextBox"
        Me.Precio_SalonTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_SalonTextBox.TabIndex = 47
        '
        'Precio_Total_PersonasTextBox
        '
        Me.Precio_Total_PersonasTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Precio_Total_PersonasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Total Personas", True))
        Me.Precio_Total_PersonasTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_Total_PersonasTextBox.Location = New System.Drawing.Point(1046, 162)
        Me.Precio_Total_PersonasTextBox.Name = "Precio_Total_PersonasTextBox"
        Me.Precio_Total_PersonasTextBox.Size = New System.Drawing.Size(100, 22)
        Me.Precio_Total_PersonasTextBox.TabIndex = 46
        Me.Precio_Total_PersonasTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Precio_Mayor_BarraTextBox
        '
        Me.Precio_Mayor_BarraTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Precio_Mayor_BarraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Impuestos", True))
        Me.Precio_Mayor_BarraTextBox.Location = New System.Drawing.Point(814, 132)
        Me.Precio_Mayor_BarraTextBox.Name = "Precio_Mayor_BarraTextBox"
        Me.Precio_Mayor_BarraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_Mayor_BarraTextBox.TabIndex = 45
        '
        'Precio_BrindisTextBox
        '
        Me.Precio_BrindisTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Precio_BrindisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Brindis", True))
        Me.Precio_BrindisTextBox.Location = New System.Drawing.Point(814, 106)
        Me.Precio_BrindisTextBox.Name = "Precio_BrindisTextBox"
        Me.Precio_BrindisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_BrindisTextBox.TabIndex = 44
        '
        'Precio_MenoresTextBox
        '
        Me.Precio_MenoresTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Precio_MenoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Menores", True))
        Me.Precio_MenoresTextBox.Location = New System.Drawing.Point(814, 80)
        Me.Precio_MenoresTextBox.Name = "Precio_MenoresTextBox"
        Me.Precio_MenoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_MenoresTextBox.TabIndex = 43
        '
        'Precio_MayoresTextBox
        '
        Me.Precio_MayoresTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Precio_MayoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Mayores", True))
        Me.Precio_MayoresTextBox.Location = New System.Drawing.Point(814, 54)
        Me.Precio_MayoresTextBox.Name = "Precio_MayoresTextBox"
        Me.Precio_MayoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_MayoresTextBox.TabIndex = 42
        '
        'Mayor_BarraTextBox
        '
        Me.Mayor_BarraTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Mayor_BarraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Impuestos", True))
        Me.Mayor_BarraTextBox.Location = New System.Drawing.Point(601, 132)
        Me.Mayor_BarraTextBox.Name = "Mayor_BarraTextBox"
        Me.Mayor_BarraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mayor_BarraTextBox.TabIndex = 41
        '
        'BrindisTextBox
        '
        Me.BrindisTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BrindisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Brindis", True))
        Me.BrindisTextBox.Location = New System.Drawing.Point(601, 106)
        Me.BrindisTextBox.Name = "BrindisTextBox"
        Me.BrindisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BrindisTextBox.TabIndex = 40
        '
        'MenoresTextBox
        '
        Me.MenoresTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MenoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Menores", True))
        Me.MenoresTextBox.Location = New System.Drawing.Point(601, 80)
        Me.MenoresTextBox.Name = "MenoresTextBox"
        Me.MenoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MenoresTextBox.TabIndex = 39
        '
        'MayoresTextBox
        '
        Me.MayoresTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MayoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Mayores", True))
        Me.MayoresTextBox.Location = New System.Drawing.Point(601, 54)
        Me.MayoresTextBox.Name = "MayoresTextBox"
        Me.MayoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MayoresTextBox.TabIndex = 38
        '
        'FechaVencimientoDateTimePicker
        '
        Me.FechaVencimientoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.FechaVencimientoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Vencimiento", True))
        Me.FechaVencimientoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaVencimientoDateTimePicker.Location = New System.Drawing.Point(285, 164)
        Me.FechaVencimientoDateTimePicker.Name = "FechaVencimientoDateTimePicker"
        Me.FechaVencimientoDateTimePicker.Size = New System.Drawing.Size(190, 20)
        Me.FechaVencimientoDateTimePicker.TabIndex = 36
        '
        'FechaAcuerdoDateTimePicker
        '
        Me.FechaAcuerdoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.FechaAcuerdoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Acuerdo", True))
        Me.FechaAcuerdoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaAcuerdoDateTimePicker.Location = New System.Drawing.Point(285, 138)
        Me.FechaAcuerdoDateTimePicker.Name = "FechaAcuerdoDateTimePicker"
        Me.FechaAcuerdoDateTimePicker.Size = New System.Drawing.Size(190, 20)
        Me.FechaAcuerdoDateTimePicker.TabIndex = 35
        '
        'Id_ClienteTextBox1
        '
        Me.Id_ClienteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Id Cliente", True))
        Me.Id_ClienteTextBox1.Location = New System.Drawing.Point(65, 87)
        Me.Id_ClienteTextBox1.Name = "Id_ClienteTextBox1"
        Me.Id_ClienteTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Id_ClienteTextBox1.TabIndex = 34
        '
        'HoraEventoDateTimePicker
        '
        Me.HoraEventoDateTimePicker.Checked = False
        Me.HoraEventoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Hora Evento", True))
        Me.HoraEventoDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraEventoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.HoraEventoDateTimePicker.Location = New System.Drawing.Point(285, 86)
        Me.HoraEventoDateTimePicker.Name = "HoraEventoDateTimePicker"
        Me.HoraEventoDateTimePicker.ShowCheckBox = True
        Me.HoraEventoDateTimePicker.ShowUpDown = True
        Me.HoraEventoDateTimePicker.Size = New System.Drawing.Size(121, 22)
        Me.HoraEventoDateTimePicker.TabIndex = 32
        '
        'FechaEventoDateTimePicker
        '
        Me.FechaEventoDateTimePicker.Checked = False
        Me.FechaEventoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.FechaEventoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Evento", True))
        Me.FechaEventoDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaEventoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaEventoDateTimePicker.Location = New System.Drawing.Point(285, 60)
        Me.FechaEventoDateTimePicker.Name = "FechaEventoDateTimePicker"
        Me.FechaEventoDateTimePicker.ShowCheckBox = True
        Me.FechaEventoDateTimePicker.Size = New System.Drawing.Size(213, 22)
        Me.FechaEventoDateTimePicker.TabIndex = 31
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton1
        Me.BindingNavigator1.BindingSource = Me.EventosBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton2
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton7})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 16)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton3
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton6
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton5
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton4
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(1170, 25)
        Me.BindingNavigator1.TabIndex = 30
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Agregar nuevo"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel1.Text = "de {0}"
        Me.ToolStripLabel1.ToolTipText = "Número total de elementos"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Eliminar"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Mover primero"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Mover anterior"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Posición"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Posición actual"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Mover siguiente"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Mover último"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Guardar datos"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Id Evento", True))
        Me.IdTextBox.Location = New System.Drawing.Point(65, 61)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdTextBox.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Command2)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.cmdPago)
        Me.GroupBox3.Controls.Add(Me.cmdRefresh)
        Me.GroupBox3.Controls.Add(Me.cmdUpdate)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.PagosDataGridView)
        Me.GroupBox3.Controls.Add(Label8)
        Me.GroupBox3.Controls.Add(Me.Pagado)
        Me.GroupBox3.Controls.Add(Me.Pago)
        Me.GroupBox3.Controls.Add(PagoLabel)
        Me.GroupBox3.Controls.Add(SaldoLabel)
        Me.GroupBox3.Controls.Add(Me.SaldoTextBox)
        Me.GroupBox3.Controls.Add(Me.BindingNavigator2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 457)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1173, 215)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pagos"
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Image = My.Resources.Resources.exit2
        Me.Command2.Location = New System.Drawing.Point(1089, 151)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(78, 58)
        Me.Command2.TabIndex = 196
        Me.Command2.Text = "Salir"
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.print24
        Me.Button1.Location = New System.Drawing.Point(1089, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 101)
        Me.Button1.TabIndex = 195
        Me.Button1.Text = "Imprimir Recibo"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmdPago
        '
        Me.cmdPago.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPago.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPago.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPago.Image = My.Resources.Resources.coins2
        Me.cmdPago.Location = New System.Drawing.Point(860, 45)
        Me.cmdPago.Name = "cmdPago"
        Me.cmdPago.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPago.Size = New System.Drawing.Size(83, 48)
        Me.cmdPago.TabIndex = 194
        Me.cmdPago.Text = "&Pagar "
        Me.cmdPago.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdPago.UseVisualStyleBackColor = False
        '
        'cmdRefresh
        '
        Me.cmdRefresh.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRefresh.Enabled = False
        Me.cmdRefresh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRefresh.Image = My.Resources.Resources.close2
        Me.cmdRefresh.Location = New System.Drawing.Point(975, 100)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRefresh.Size = New System.Drawing.Size(108, 46)
        Me.cmdRefresh.TabIndex = 192
        Me.cmdRefresh.Text = "&Cancelar"
        Me.cmdRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdRefresh.UseVisualStyleBackColor = False
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUpdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUpdate.Enabled = False
        Me.cmdUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUpdate.Image = My.Resources.Resources.aceptar2
        Me.cmdUpdate.Location = New System.Drawing.Point(860, 100)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUpdate.Size = New System.Drawing.Size(109, 46)
        Me.cmdUpdate.TabIndex = 191
        Me.cmdUpdate.Text = "&Aceptar"
        Me.cmdUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdUpdate.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = My.Resources.Resources.print24
        Me.Button6.Location = New System.Drawing.Point(975, 151)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(108, 58)
        Me.Button6.TabIndex = 189
        Me.Button6.Text = "Imprimir Informe"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Image = My.Resources.Resources.preview2
        Me.Button8.Location = New System.Drawing.Point(860, 151)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(109, 58)
        Me.Button8.TabIndex = 190
        Me.Button8.Text = "Vista Previa Informe"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button8.UseVisualStyleBackColor = False
        '
        'PagosDataGridView
        '
        Me.PagosDataGridView.AllowUserToAddRows = False
        Me.PagosDataGridView.AllowUserToDeleteRows = False
        Me.PagosDataGridView.AllowUserToOrderColumns = True
        Me.PagosDataGridView.AutoGenerateColumns = False
        Me.PagosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PagosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.PagosDataGridView.DataSource = Me.PagosBindingSource
        Me.PagosDataGridView.Location = New System.Drawing.Point(9, 44)
        Me.PagosDataGridView.Name = "PagosDataGridView"
        Me.PagosDataGridView.Size = New System.Drawing.Size(660, 153)
        Me.PagosDataGridView.TabIndex = 193
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Id Pago"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Id Pago"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Id Evento"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Id Evento"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Fecha Pago"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Fecha Pago"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Saldo Anterior"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Saldo Anterior"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Pago"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Pago"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Saldo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Saldo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'PagosBindingSource
        '
        Me.PagosBindingSource.DataMember = "EventosPagos"
        Me.PagosBindingSource.DataSource = Me.EventosBindingSource
        '
        'Pagado
        '
        Me.Pagado.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Pagado.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pagado.Location = New System.Drawing.Point(728, 71)
        Me.Pagado.Name = "Pagado"
        Me.Pagado.Size = New System.Drawing.Size(122, 29)
        Me.Pagado.TabIndex = 39
        Me.Pagado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pago
        '
        Me.Pago.Location = New System.Drawing.Point(995, 60)
        Me.Pago.Name = "Pago"
        Me.Pago.ReadOnly = True
        Me.Pago.Size = New System.Drawing.Size(88, 20)
        Me.Pago.TabIndex = 37
        '
        'SaldoTextBox
        '
        Me.SaldoTextBox.BackColor = System.Drawing.Color.Orange
        Me.SaldoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaldoTextBox.Location = New System.Drawing.Point(728, 126)
        Me.SaldoTextBox.Name = "SaldoTextBox"
        Me.SaldoTextBox.Size = New System.Drawing.Size(122, 29)
        Me.SaldoTextBox.TabIndex = 32
        Me.SaldoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.ToolStripButton8
        Me.BindingNavigator2.BindingSource = Me.PagosBindingSource
        Me.BindingNavigator2.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator2.DeleteItem = Me.ToolStripButton9
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripSeparator6, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton14})
        Me.BindingNavigator2.Location = New System.Drawing.Point(3, 16)
        Me.BindingNavigator2.MoveFirstItem = Me.ToolStripButton10
        Me.BindingNavigator2.MoveLastItem = Me.ToolStripButton13
        Me.BindingNavigator2.MoveNextItem = Me.ToolStripButton12
        Me.BindingNavigator2.MovePreviousItem = Me.ToolStripButton11
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.ToolStripTextBox2
        Me.BindingNavigator2.Size = New System.Drawing.Size(1167, 25)
        Me.BindingNavigator2.TabIndex = 31
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Agregar nuevo"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel2.Text = "de {0}"
        Me.ToolStripLabel2.ToolTipText = "Número total de elementos"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Eliminar"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Mover primero"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Mover anterior"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Posición"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Posición actual"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Mover siguiente"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Mover último"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "Guardar datos"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.ShowHelp = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ImprimirRecibo
        '
        Me.ImprimirRecibo.DocumentName = "Recibo"
        '
        'EtiquetaCliente
        '
        Me.EtiquetaCliente.BackColor = System.Drawing.Color.Red
        Me.EtiquetaCliente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiquetaCliente.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiquetaCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiquetaCliente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiquetaCliente.Location = New System.Drawing.Point(47, 89)
        Me.EtiquetaCliente.Name = "EtiquetaCliente"
        Me.EtiquetaCliente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiquetaCliente.Size = New System.Drawing.Size(269, 25)
        Me.EtiquetaCliente.TabIndex = 210
        Me.EtiquetaCliente.Text = "Cliente pendiente de guardar"
        Me.EtiquetaCliente.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EtiquetaCliente.Visible = False
        '
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientesTableAdapter = Me.ClientesTableAdapter
        Me.TableAdapterManager.EventosTableAdapter = Me.EventosTableAdapter
        Me.TableAdapterManager.PagosTableAdapter = Me.PagosTableAdapter
        Me.TableAdapterManager.UpdateOrder = EventosNet.EventosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EventosTableAdapter
        '
        Me.EventosTableAdapter.ClearBeforeFill = True
        '
        'PagosTableAdapter
        '
        Me.PagosTableAdapter.ClearBeforeFill = True
        '
        'FormManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1204, 682)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.EtiquetaCliente)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FormManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manager"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientesBindingNavigator.ResumeLayout(False)
        Me.ClientesBindingNavigator.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.EventosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PagosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PagosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
