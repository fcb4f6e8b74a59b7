<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ABMEventos
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IdLabel As System.Windows.Forms.Label
        Dim FechaEventoLabel As System.Windows.Forms.Label
        Dim HoraEventoLabel As System.Windows.Forms.Label
        Dim Tipo_EventoLabel As System.Windows.Forms.Label
        Dim Id_ClienteLabel As System.Windows.Forms.Label
        Dim FechaAcuerdoLabel As System.Windows.Forms.Label
        Dim FechaVencimientoLabel As System.Windows.Forms.Label
        Dim EstadoLabel As System.Windows.Forms.Label
        Dim MayoresLabel As System.Windows.Forms.Label
        Dim MenoresLabel As System.Windows.Forms.Label
        Dim BrindisLabel As System.Windows.Forms.Label
        Dim Mayor_BarraLabel As System.Windows.Forms.Label
        Dim Precio_MayoresLabel As System.Windows.Forms.Label
        Dim Precio_MenoresLabel As System.Windows.Forms.Label
        Dim Precio_BrindisLabel As System.Windows.Forms.Label
        Dim Precio_Mayor_BarraLabel As System.Windows.Forms.Label
        Dim Precio_Total_PersonasLabel As System.Windows.Forms.Label
        Dim Precio_SalonLabel As System.Windows.Forms.Label
        Dim Precio_OtrosLabel As System.Windows.Forms.Label
        Dim SADAICLabel As System.Windows.Forms.Label
        Dim AADICAPIFLabel As System.Windows.Forms.Label
        Dim TotalLabel As System.Windows.Forms.Label
        Dim Fecha_CongelamientoLabel As System.Windows.Forms.Label
        Dim SaldoLabel As System.Windows.Forms.Label
        Dim NotaLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ABMEventos))
        Dim Item_OtrosLabel As System.Windows.Forms.Label
        Dim Item_Otros_2Label As System.Windows.Forms.Label
        Dim Item_Otros_3Label As System.Windows.Forms.Label
        Dim Item_Otros_4Label As System.Windows.Forms.Label
        Dim Precio_Otros_4Label As System.Windows.Forms.Label
        Dim Item_Otros_5Label As System.Windows.Forms.Label
        Dim Precio_Otros_5Label As System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.NombreApellido = New System.Windows.Forms.Label()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.EventosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.EventosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.EventosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EventosDataSet = New EventosNet.EventosDataSet()
        Me.EventosTableAdapter = New EventosNet.EventosDataSetTableAdapters.EventosTableAdapter()
        Me.TableAdapterManager = New EventosNet.EventosDataSetTableAdapters.TableAdapterManager()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.FechaEventoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.HoraEventoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Tipo_EventoTextBox = New System.Windows.Forms.TextBox()
        Me.Id_ClienteTextBox = New System.Windows.Forms.TextBox()
        Me.FechaAcuerdoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.FechaVencimientoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EstadoComboBox = New System.Windows.Forms.ComboBox()
        Me.MayoresTextBox = New System.Windows.Forms.TextBox()
        Me.MenoresTextBox = New System.Windows.Forms.TextBox()
        Me.BrindisTextBox = New System.Windows.Forms.TextBox()
        Me.Mayor_BarraTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_MayoresTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_MenoresTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_BrindisTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Mayor_BarraTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Total_PersonasTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_SalonTextBox = New System.Windows.Forms.TextBox()
        Me.Precio_OtrosTextBox = New System.Windows.Forms.TextBox()
        Me.SADAICTextBox = New System.Windows.Forms.TextBox()
        Me.AADICAPIFTextBox = New System.Windows.Forms.TextBox()
        Me.TotalTextBox = New System.Windows.Forms.TextBox()
        Me.Fecha_CongelamientoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SaldoTextBox = New System.Windows.Forms.TextBox()
        Me.NotaTextBox = New System.Windows.Forms.TextBox()
        Me.Buscar = New System.Windows.Forms.TextBox()
        Me.Item_OtrosTextBox = New System.Windows.Forms.TextBox()
        Me.Item_Otros_2TextBox = New System.Windows.Forms.TextBox()
        Me.Item_Otros_3TextBox = New System.Windows.Forms.TextBox()
        Me.Item_Otros_4TextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Otros_4TextBox = New System.Windows.Forms.TextBox()
        Me.Item_Otros_5TextBox = New System.Windows.Forms.TextBox()
        Me.Precio_Otros_5TextBox = New System.Windows.Forms.TextBox()
        Me.EventosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IdLabel = New System.Windows.Forms.Label()
        FechaEventoLabel = New System.Windows.Forms.Label()
        HoraEventoLabel = New System.Windows.Forms.Label()
        Tipo_EventoLabel = New System.Windows.Forms.Label()
        Id_ClienteLabel = New System.Windows.Forms.Label()
        FechaAcuerdoLabel = New System.Windows.Forms.Label()
        FechaVencimientoLabel = New System.Windows.Forms.Label()
        EstadoLabel = New System.Windows.Forms.Label()
        MayoresLabel = New System.Windows.Forms.Label()
        MenoresLabel = New System.Windows.Forms.Label()
        BrindisLabel = New System.Windows.Forms.Label()
        Mayor_BarraLabel = New System.Windows.Forms.Label()
        Precio_MayoresLabel = New System.Windows.Forms.Label()
        Precio_MenoresLabel = New System.Windows.Forms.Label()
        Precio_BrindisLabel = New System.Windows.Forms.Label()
        Precio_Mayor_BarraLabel = New System.Windows.Forms.Label()
        Precio_Total_PersonasLabel = New System.Windows.Forms.Label()
        Precio_SalonLabel = New System.Windows.Forms.Label()
        Precio_OtrosLabel = New System.Windows.Forms.Label()
        SADAICLabel = New System.Windows.Forms.Label()
        AADICAPIFLabel = New System.Windows.Forms.Label()
        TotalLabel = New System.Windows.Forms.Label()
        Fecha_CongelamientoLabel = New System.Windows.Forms.Label()
        SaldoLabel = New System.Windows.Forms.Label()
        NotaLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Item_OtrosLabel = New System.Windows.Forms.Label()
        Item_Otros_2Label = New System.Windows.Forms.Label()
        Item_Otros_3Label = New System.Windows.Forms.Label()
        Item_Otros_4Label = New System.Windows.Forms.Label()
        Precio_Otros_4Label = New System.Windows.Forms.Label()
        Item_Otros_5Label = New System.Windows.Forms.Label()
        Precio_Otros_5Label = New System.Windows.Forms.Label()
        CType(Me.EventosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EventosBindingNavigator.SuspendLayout()
        CType(Me.EventosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(57, 226)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(56, 13)
        IdLabel.TabIndex = 239
        IdLabel.Text = "Id Evento:"
        '
        'FechaEventoLabel
        '
        FechaEventoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        FechaEventoLabel.AutoSize = True
        FechaEventoLabel.Location = New System.Drawing.Point(36, 253)
        FechaEventoLabel.Name = "FechaEventoLabel"
        FechaEventoLabel.Size = New System.Drawing.Size(77, 13)
        FechaEventoLabel.TabIndex = 240
        FechaEventoLabel.Text = "Fecha Evento:"
        '
        'HoraEventoLabel
        '
        HoraEventoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        HoraEventoLabel.AutoSize = True
        HoraEventoLabel.Location = New System.Drawing.Point(43, 279)
        HoraEventoLabel.Name = "HoraEventoLabel"
        HoraEventoLabel.Size = New System.Drawing.Size(70, 13)
        HoraEventoLabel.TabIndex = 241
        HoraEventoLabel.Text = "Hora Evento:"
        '
        'Tipo_EventoLabel
        '
        Tipo_EventoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Tipo_EventoLabel.AutoSize = True
        Tipo_EventoLabel.Location = New System.Drawing.Point(45, 304)
        Tipo_EventoLabel.Name = "Tipo_EventoLabel"
        Tipo_EventoLabel.Size = New System.Drawing.Size(68, 13)
        Tipo_EventoLabel.TabIndex = 242
        Tipo_EventoLabel.Text = "Tipo Evento:"
        '
        'Id_ClienteLabel
        '
        Id_ClienteLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Id_ClienteLabel.AutoSize = True
        Id_ClienteLabel.Location = New System.Drawing.Point(59, 330)
        Id_ClienteLabel.Name = "Id_ClienteLabel"
        Id_ClienteLabel.Size = New System.Drawing.Size(54, 13)
        Id_ClienteLabel.TabIndex = 243
        Id_ClienteLabel.Text = "Id Cliente:"
        '
        'FechaAcuerdoLabel
        '
        FechaAcuerdoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        FechaAcuerdoLabel.AutoSize = True
        FechaAcuerdoLabel.Location = New System.Drawing.Point(30, 357)
        FechaAcuerdoLabel.Name = "FechaAcuerdoLabel"
        FechaAcuerdoLabel.Size = New System.Drawing.Size(83, 13)
        FechaAcuerdoLabel.TabIndex = 244
        FechaAcuerdoLabel.Text = "Fecha Acuerdo:"
        '
        'FechaVencimientoLabel
        '
        FechaVencimientoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        FechaVencimientoLabel.AutoSize = True
        FechaVencimientoLabel.Location = New System.Drawing.Point(12, 383)
        FechaVencimientoLabel.Name = "FechaVencimientoLabel"
        FechaVencimientoLabel.Size = New System.Drawing.Size(101, 13)
        FechaVencimientoLabel.TabIndex = 245
        FechaVencimientoLabel.Text = "Fecha Vencimiento:"
        '
        'EstadoLabel
        '
        EstadoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        EstadoLabel.AutoSize = True
        EstadoLabel.Location = New System.Drawing.Point(70, 408)
        EstadoLabel.Name = "EstadoLabel"
        EstadoLabel.Size = New System.Drawing.Size(43, 13)
        EstadoLabel.TabIndex = 246
        EstadoLabel.Text = "Estado:"
        '
        'MayoresLabel
        '
        MayoresLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        MayoresLabel.AutoSize = True
        MayoresLabel.Location = New System.Drawing.Point(420, 204)
        MayoresLabel.Name = "MayoresLabel"
        MayoresLabel.Size = New System.Drawing.Size(50, 13)
        MayoresLabel.TabIndex = 247
        MayoresLabel.Text = "Mayores:"
        '
        'MenoresLabel
        '
        MenoresLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        MenoresLabel.AutoSize = True
        MenoresLabel.Location = New System.Drawing.Point(419, 230)
        MenoresLabel.Name = "MenoresLabel"
        MenoresLabel.Size = New System.Drawing.Size(51, 13)
        MenoresLabel.TabIndex = 248
        MenoresLabel.Text = "Menores:"
        '
        'BrindisLabel
        '
        BrindisLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        BrindisLabel.AutoSize = True
        BrindisLabel.Location = New System.Drawing.Point(429, 256)
        BrindisLabel.Name = "BrindisLabel"
        BrindisLabel.Size = New System.Drawing.Size(41, 13)
        BrindisLabel.TabIndex = 249
        BrindisLabel.Text = "Brindis:"
        '
        'Mayor_BarraLabel
        '
        Mayor_BarraLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Mayor_BarraLabel.AutoSize = True
        Mayor_BarraLabel.Location = New System.Drawing.Point(412, 282)
        Mayor_BarraLabel.Name = "Mayor_BarraLabel"
        Mayor_BarraLabel.Size = New System.Drawing.Size(58, 13)
        Mayor_BarraLabel.TabIndex = 250
        Mayor_BarraLabel.Text = "Impuestos:"
        '
        'Precio_MayoresLabel
        '
        Precio_MayoresLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_MayoresLabel.AutoSize = True
        Precio_MayoresLabel.Location = New System.Drawing.Point(387, 308)
        Precio_MayoresLabel.Name = "Precio_MayoresLabel"
        Precio_MayoresLabel.Size = New System.Drawing.Size(83, 13)
        Precio_MayoresLabel.TabIndex = 251
        Precio_MayoresLabel.Text = "Precio Mayores:"
        '
        'Precio_MenoresLabel
        '
        Precio_MenoresLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_MenoresLabel.AutoSize = True
        Precio_MenoresLabel.Location = New System.Drawing.Point(386, 334)
        Precio_MenoresLabel.Name = "Precio_MenoresLabel"
        Precio_MenoresLabel.Size = New System.Drawing.Size(84, 13)
        Precio_MenoresLabel.TabIndex = 252
        Precio_MenoresLabel.Text = "Precio Menores:"
        '
        'Precio_BrindisLabel
        '
        Precio_BrindisLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_BrindisLabel.AutoSize = True
        Precio_BrindisLabel.Location = New System.Drawing.Point(396, 360)
        Precio_BrindisLabel.Name = "Precio_BrindisLabel"
        Precio_BrindisLabel.Size = New System.Drawing.Size(74, 13)
        Precio_BrindisLabel.TabIndex = 253
        Precio_BrindisLabel.Text = "Precio Brindis:"
        '
        'Precio_Mayor_BarraLabel
        '
        Precio_Mayor_BarraLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_Mayor_BarraLabel.AutoSize = True
        Precio_Mayor_BarraLabel.Location = New System.Drawing.Point(379, 386)
        Precio_Mayor_BarraLabel.Name = "Precio_Mayor_BarraLabel"
        Precio_Mayor_BarraLabel.Size = New System.Drawing.Size(91, 13)
        Precio_Mayor_BarraLabel.TabIndex = 254
        Precio_Mayor_BarraLabel.Text = "Precio Impuestos:"
        '
        'Precio_Total_PersonasLabel
        '
        Precio_Total_PersonasLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_Total_PersonasLabel.AutoSize = True
        Precio_Total_PersonasLabel.Location = New System.Drawing.Point(356, 412)
        Precio_Total_PersonasLabel.Name = "Precio_Total_PersonasLabel"
        Precio_Total_PersonasLabel.Size = New System.Drawing.Size(114, 13)
        Precio_Total_PersonasLabel.TabIndex = 255
        Precio_Total_PersonasLabel.Text = "Precio Total Personas:"
        '
        'Precio_SalonLabel
        '
        Precio_SalonLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_SalonLabel.AutoSize = True
        Precio_SalonLabel.Location = New System.Drawing.Point(640, 204)
        Precio_SalonLabel.Name = "Precio_SalonLabel"
        Precio_SalonLabel.Size = New System.Drawing.Size(70, 13)
        Precio_SalonLabel.TabIndex = 256
        Precio_SalonLabel.Text = "Precio Salon:"
        '
        'Precio_OtrosLabel
        '
        Precio_OtrosLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_OtrosLabel.AutoSize = True
        Precio_OtrosLabel.Location = New System.Drawing.Point(642, 256)
        Precio_OtrosLabel.Name = "Precio_OtrosLabel"
        Precio_OtrosLabel.Size = New System.Drawing.Size(68, 13)
        Precio_OtrosLabel.TabIndex = 257
        Precio_OtrosLabel.Text = "Precio Otros:"
        '
        'SADAICLabel
        '
        SADAICLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        SADAICLabel.AutoSize = True
        SADAICLabel.Location = New System.Drawing.Point(633, 308)
        SADAICLabel.Name = "SADAICLabel"
        SADAICLabel.Size = New System.Drawing.Size(77, 13)
        SADAICLabel.TabIndex = 258
        SADAICLabel.Text = "Precio Otros 2:"
        '
        'AADICAPIFLabel
        '
        AADICAPIFLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        AADICAPIFLabel.AutoSize = True
        AADICAPIFLabel.Location = New System.Drawing.Point(633, 360)
        AADICAPIFLabel.Name = "AADICAPIFLabel"
        AADICAPIFLabel.Size = New System.Drawing.Size(77, 13)
        AADICAPIFLabel.TabIndex = 259
        AADICAPIFLabel.Text = "Precio Otros 3:"
        '
        'TotalLabel
        '
        TotalLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        TotalLabel.AutoSize = True
        TotalLabel.Location = New System.Drawing.Point(904, 256)
        TotalLabel.Name = "TotalLabel"
        TotalLabel.Size = New System.Drawing.Size(34, 13)
        TotalLabel.TabIndex = 260
        TotalLabel.Text = "Total:"
        '
        'Fecha_CongelamientoLabel
        '
        Fecha_CongelamientoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Fecha_CongelamientoLabel.AutoSize = True
        Fecha_CongelamientoLabel.Location = New System.Drawing.Point(825, 283)
        Fecha_CongelamientoLabel.Name = "Fecha_CongelamientoLabel"
        Fecha_CongelamientoLabel.Size = New System.Drawing.Size(113, 13)
        Fecha_CongelamientoLabel.TabIndex = 261
        Fecha_CongelamientoLabel.Text = "Fecha Congelamiento:"
        '
        'SaldoLabel
        '
        SaldoLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        SaldoLabel.AutoSize = True
        SaldoLabel.Location = New System.Drawing.Point(901, 308)
        SaldoLabel.Name = "SaldoLabel"
        SaldoLabel.Size = New System.Drawing.Size(37, 13)
        SaldoLabel.TabIndex = 262
        SaldoLabel.Text = "Saldo:"
        '
        'NotaLabel
        '
        NotaLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        NotaLabel.AutoSize = True
        NotaLabel.Location = New System.Drawing.Point(905, 337)
        NotaLabel.Name = "NotaLabel"
        NotaLabel.Size = New System.Drawing.Size(33, 13)
        NotaLabel.TabIndex = 263
        NotaLabel.Text = "Nota:"
        '
        'Label6
        '
        Label6.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(63, 200)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(43, 13)
        Label6.TabIndex = 266
        Label6.Text = "Buscar:"
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Location = New System.Drawing.Point(228, 326)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button6.Size = New System.Drawing.Size(35, 21)
        Me.Button6.TabIndex = 206
        Me.Button6.Text = "?"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnBuscar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnBuscar.Location = New System.Drawing.Point(190, 196)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBuscar.Size = New System.Drawing.Size(35, 21)
        Me.BtnBuscar.TabIndex = 207
        Me.BtnBuscar.Text = "?"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'NombreApellido
        '
        Me.NombreApellido.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.NombreApellido.BackColor = System.Drawing.SystemColors.Control
        Me.NombreApellido.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NombreApellido.Cursor = System.Windows.Forms.Cursors.Default
        Me.NombreApellido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreApellido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NombreApellido.Location = New System.Drawing.Point(269, 327)
        Me.NombreApellido.Name = "NombreApellido"
        Me.NombreApellido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NombreApellido.Size = New System.Drawing.Size(111, 19)
        Me.NombreApellido.TabIndex = 239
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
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
        'EventosBindingNavigatorSaveItem
        '
        Me.EventosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EventosBindingNavigatorSaveItem.Image = CType(resources.GetObject("EventosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.EventosBindingNavigatorSaveItem.Name = "EventosBindingNavigatorSaveItem"
        Me.EventosBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.EventosBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'EventosBindingNavigator
        '
        Me.EventosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EventosBindingNavigator.BindingSource = Me.EventosBindingSource
        Me.EventosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EventosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.EventosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EventosBindingNavigatorSaveItem})
        Me.EventosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EventosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EventosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EventosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EventosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EventosBindingNavigator.Name = "EventosBindingNavigator"
        Me.EventosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EventosBindingNavigator.Size = New System.Drawing.Size(1342, 25)
        Me.EventosBindingNavigator.TabIndex = 0
        Me.EventosBindingNavigator.Text = "BindingNavigator1"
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
        'EventosTableAdapter
        '
        Me.EventosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientesTableAdapter = Nothing
        Me.TableAdapterManager.EventosTableAdapter = Me.EventosTableAdapter
        Me.TableAdapterManager.PagosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EventosNet.EventosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'IdTextBox
        '
        Me.IdTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Id Evento", True))
        Me.IdTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdTextBox.Location = New System.Drawing.Point(119, 223)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(100, 22)
        Me.IdTextBox.TabIndex = 240
        '
        'FechaEventoDateTimePicker
        '
        Me.FechaEventoDateTimePicker.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.FechaEventoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.FechaEventoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Evento", True))
        Me.FechaEventoDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaEventoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaEventoDateTimePicker.Location = New System.Drawing.Point(119, 249)
        Me.FechaEventoDateTimePicker.Name = "FechaEventoDateTimePicker"
        Me.FechaEventoDateTimePicker.ShowCheckBox = True
        Me.FechaEventoDateTimePicker.Size = New System.Drawing.Size(214, 22)
        Me.FechaEventoDateTimePicker.TabIndex = 241
        '
        'HoraEventoDateTimePicker
        '
        Me.HoraEventoDateTimePicker.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.HoraEventoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Hora Evento", True))
        Me.HoraEventoDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraEventoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.HoraEventoDateTimePicker.Location = New System.Drawing.Point(119, 275)
        Me.HoraEventoDateTimePicker.Name = "HoraEventoDateTimePicker"
        Me.HoraEventoDateTimePicker.ShowCheckBox = True
        Me.HoraEventoDateTimePicker.ShowUpDown = True
        Me.HoraEventoDateTimePicker.Size = New System.Drawing.Size(100, 22)
        Me.HoraEventoDateTimePicker.TabIndex = 242
        '
        'Tipo_EventoTextBox
        '
        Me.Tipo_EventoTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Tipo_EventoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Tipo Evento", True))
        Me.Tipo_EventoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo_EventoTextBox.Location = New System.Drawing.Point(119, 301)
        Me.Tipo_EventoTextBox.Name = "Tipo_EventoTextBox"
        Me.Tipo_EventoTextBox.Size = New System.Drawing.Size(100, 22)
        Me.Tipo_EventoTextBox.TabIndex = 243
        '
        'Id_ClienteTextBox
        '
        Me.Id_ClienteTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Id_ClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Id Cliente", True))
        Me.Id_ClienteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id_ClienteTextBox.Location = New System.Drawing.Point(119, 327)
        Me.Id_ClienteTextBox.Name = "Id_ClienteTextBox"
        Me.Id_ClienteTextBox.Size = New System.Drawing.Size(100, 22)
        Me.Id_ClienteTextBox.TabIndex = 244
        '
        'FechaAcuerdoDateTimePicker
        '
        Me.FechaAcuerdoDateTimePicker.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.FechaAcuerdoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.FechaAcuerdoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Acuerdo", True))
        Me.FechaAcuerdoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaAcuerdoDateTimePicker.Location = New System.Drawing.Point(119, 353)
        Me.FechaAcuerdoDateTimePicker.Name = "FechaAcuerdoDateTimePicker"
        Me.FechaAcuerdoDateTimePicker.ShowCheckBox = True
        Me.FechaAcuerdoDateTimePicker.Size = New System.Drawing.Size(214, 20)
        Me.FechaAcuerdoDateTimePicker.TabIndex = 245
        '
        'FechaVencimientoDateTimePicker
        '
        Me.FechaVencimientoDateTimePicker.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.FechaVencimientoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.FechaVencimientoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Vencimiento", True))
        Me.FechaVencimientoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaVencimientoDateTimePicker.Location = New System.Drawing.Point(119, 379)
        Me.FechaVencimientoDateTimePicker.Name = "FechaVencimientoDateTimePicker"
        Me.FechaVencimientoDateTimePicker.ShowCheckBox = True
        Me.FechaVencimientoDateTimePicker.Size = New System.Drawing.Size(214, 20)
        Me.FechaVencimientoDateTimePicker.TabIndex = 246
        '
        'EstadoComboBox
        '
        Me.EstadoComboBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.EstadoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Estado", True))
        Me.EstadoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoComboBox.FormattingEnabled = True
        Me.EstadoComboBox.Location = New System.Drawing.Point(119, 405)
        Me.EstadoComboBox.Name = "EstadoComboBox"
        Me.EstadoComboBox.Size = New System.Drawing.Size(121, 24)
        Me.EstadoComboBox.TabIndex = 247
        '
        'MayoresTextBox
        '
        Me.MayoresTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.MayoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Mayores", True))
        Me.MayoresTextBox.Location = New System.Drawing.Point(476, 201)
        Me.MayoresTextBox.Name = "MayoresTextBox"
        Me.MayoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MayoresTextBox.TabIndex = 248
        '
        'MenoresTextBox
        '
        Me.MenoresTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.MenoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Menores", True))
        Me.MenoresTextBox.Location = New System.Drawing.Point(476, 227)
        Me.MenoresTextBox.Name = "MenoresTextBox"
        Me.MenoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MenoresTextBox.TabIndex = 249
        '
        'BrindisTextBox
        '
        Me.BrindisTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.BrindisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Brindis", True))
        Me.BrindisTextBox.Location = New System.Drawing.Point(476, 253)
        Me.BrindisTextBox.Name = "BrindisTextBox"
        Me.BrindisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BrindisTextBox.TabIndex = 250
        '
        'Mayor_BarraTextBox
        '
        Me.Mayor_BarraTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Mayor_BarraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Impuestos", True))
        Me.Mayor_BarraTextBox.Location = New System.Drawing.Point(476, 279)
        Me.Mayor_BarraTextBox.Name = "Mayor_BarraTextBox"
        Me.Mayor_BarraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mayor_BarraTextBox.TabIndex = 251
        '
        'Precio_MayoresTextBox
        '
        Me.Precio_MayoresTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_MayoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Mayores", True))
        Me.Precio_MayoresTextBox.Location = New System.Drawing.Point(476, 305)
        Me.Precio_MayoresTextBox.Name = "Precio_MayoresTextBox"
        Me.Precio_MayoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_MayoresTextBox.TabIndex = 252
        '
        'Precio_MenoresTextBox
        '
        Me.Precio_MenoresTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_MenoresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Menores", True))
        Me.Precio_MenoresTextBox.Location = New System.Drawing.Point(476, 331)
        Me.Precio_MenoresTextBox.Name = "Precio_MenoresTextBox"
        Me.Precio_MenoresTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_MenoresTextBox.TabIndex = 253
        '
        'Precio_BrindisTextBox
        '
        Me.Precio_BrindisTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_BrindisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Brindis", True))
        Me.Precio_BrindisTextBox.Location = New System.Drawing.Point(476, 357)
        Me.Precio_BrindisTextBox.Name = "Precio_BrindisTextBox"
        Me.Precio_BrindisTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_BrindisTextBox.TabIndex = 254
        '
        'Precio_Mayor_BarraTextBox
        '
        Me.Precio_Mayor_BarraTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_Mayor_BarraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Impuestos", True))
        Me.Precio_Mayor_BarraTextBox.Location = New System.Drawing.Point(476, 383)
        Me.Precio_Mayor_BarraTextBox.Name = "Precio_Mayor_BarraTextBox"
        Me.Precio_Mayor_BarraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_Mayor_BarraTextBox.TabIndex = 255
        '
        'Precio_Total_PersonasTextBox
        '
        Me.Precio_Total_PersonasTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_Total_PersonasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Total Personas", True))
        Me.Precio_Total_PersonasTextBox.Location = New System.Drawing.Point(476, 409)
        Me.Precio_Total_PersonasTextBox.Name = "Precio_Total_PersonasTextBox"
        Me.Precio_Total_PersonasTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_Total_PersonasTextBox.TabIndex = 256
        '
        'Precio_SalonTextBox
        '
        Me.Precio_SalonTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_SalonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Salon", True))
        Me.Precio_SalonTextBox.Location = New System.Drawing.Point(716, 201)
        Me.Precio_SalonTextBox.Name = "Precio_SalonTextBox"
        Me.Precio_SalonTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_SalonTextBox.TabIndex = 257
        '
        'Precio_OtrosTextBox
        '
        Me.Precio_OtrosTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_OtrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros", True))
        Me.Precio_OtrosTextBox.Location = New System.Drawing.Point(716, 253)
        Me.Precio_OtrosTextBox.Name = "Precio_OtrosTextBox"
        Me.Precio_OtrosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_OtrosTextBox.TabIndex = 258
        '
        'SADAICTextBox
        '
        Me.SADAICTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.SADAICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 2", True))
        Me.SADAICTextBox.Location = New System.Drawing.Point(716, 305)
        Me.SADAICTextBox.Name = "SADAICTextBox"
        Me.SADAICTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SADAICTextBox.TabIndex = 259
        '
        'AADICAPIFTextBox
        '
        Me.AADICAPIFTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.AADICAPIFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 3", True))
        Me.AADICAPIFTextBox.Location = New System.Drawing.Point(716, 357)
        Me.AADICAPIFTextBox.Name = "AADICAPIFTextBox"
        Me.AADICAPIFTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AADICAPIFTextBox.TabIndex = 260
        '
        'TotalTextBox
        '
        Me.TotalTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Total", True))
        Me.TotalTextBox.Location = New System.Drawing.Point(944, 253)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalTextBox.TabIndex = 261
        '
        'Fecha_CongelamientoDateTimePicker
        '
        Me.Fecha_CongelamientoDateTimePicker.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Fecha_CongelamientoDateTimePicker.CustomFormat = "dddd dd/MM/yyyy"
        Me.Fecha_CongelamientoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EventosBindingSource, "Fecha Congelamiento", True))
        Me.Fecha_CongelamientoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_CongelamientoDateTimePicker.Location = New System.Drawing.Point(944, 279)
        Me.Fecha_CongelamientoDateTimePicker.Name = "Fecha_CongelamientoDateTimePicker"
        Me.Fecha_CongelamientoDateTimePicker.ShowCheckBox = True
        Me.Fecha_CongelamientoDateTimePicker.Size = New System.Drawing.Size(214, 20)
        Me.Fecha_CongelamientoDateTimePicker.TabIndex = 262
        '
        'SaldoTextBox
        '
        Me.SaldoTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.SaldoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Saldo", True))
        Me.SaldoTextBox.Location = New System.Drawing.Point(944, 305)
        Me.SaldoTextBox.Name = "SaldoTextBox"
        Me.SaldoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SaldoTextBox.TabIndex = 263
        '
        'NotaTextBox
        '
        Me.NotaTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.NotaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Nota", True))
        Me.NotaTextBox.Location = New System.Drawing.Point(944, 334)
        Me.NotaTextBox.Multiline = True
        Me.NotaTextBox.Name = "NotaTextBox"
        Me.NotaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.NotaTextBox.Size = New System.Drawing.Size(294, 43)
        Me.NotaTextBox.TabIndex = 264
        '
        'Buscar
        '
        Me.Buscar.AcceptsReturn = True
        Me.Buscar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Buscar.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Buscar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buscar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Buscar.Location = New System.Drawing.Point(119, 197)
        Me.Buscar.MaxLength = 0
        Me.Buscar.Name = "Buscar"
        Me.Buscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buscar.Size = New System.Drawing.Size(65, 20)
        Me.Buscar.TabIndex = 265
        Me.Buscar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Item_OtrosLabel
        '
        Item_OtrosLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Item_OtrosLabel.AutoSize = True
        Item_OtrosLabel.Location = New System.Drawing.Point(652, 230)
        Item_OtrosLabel.Name = "Item_OtrosLabel"
        Item_OtrosLabel.Size = New System.Drawing.Size(58, 13)
        Item_OtrosLabel.TabIndex = 266
        Item_OtrosLabel.Text = "Item Otros:"
        '
        'Item_OtrosTextBox
        '
        Me.Item_OtrosTextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Item_OtrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros", True))
        Me.Item_OtrosTextBox.Location = New System.Drawing.Point(716, 227)
        Me.Item_OtrosTextBox.Name = "Item_OtrosTextBox"
        Me.Item_OtrosTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_OtrosTextBox.TabIndex = 267
        '
        'Item_Otros_2Label
        '
        Item_Otros_2Label.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Item_Otros_2Label.AutoSize = True
        Item_Otros_2Label.Location = New System.Drawing.Point(643, 282)
        Item_Otros_2Label.Name = "Item_Otros_2Label"
        Item_Otros_2Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_2Label.TabIndex = 267
        Item_Otros_2Label.Text = "Item Otros 2:"
        '
        'Item_Otros_2TextBox
        '
        Me.Item_Otros_2TextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Item_Otros_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 2", True))
        Me.Item_Otros_2TextBox.Location = New System.Drawing.Point(716, 279)
        Me.Item_Otros_2TextBox.Name = "Item_Otros_2TextBox"
        Me.Item_Otros_2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_2TextBox.TabIndex = 268
        '
        'Item_Otros_3Label
        '
        Item_Otros_3Label.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Item_Otros_3Label.AutoSize = True
        Item_Otros_3Label.Location = New System.Drawing.Point(643, 334)
        Item_Otros_3Label.Name = "Item_Otros_3Label"
        Item_Otros_3Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_3Label.TabIndex = 268
        Item_Otros_3Label.Text = "Item Otros 3:"
        '
        'Item_Otros_3TextBox
        '
        Me.Item_Otros_3TextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Item_Otros_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 3", True))
        Me.Item_Otros_3TextBox.Location = New System.Drawing.Point(716, 331)
        Me.Item_Otros_3TextBox.Name = "Item_Otros_3TextBox"
        Me.Item_Otros_3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_3TextBox.TabIndex = 269
        '
        'Item_Otros_4Label
        '
        Item_Otros_4Label.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Item_Otros_4Label.AutoSize = True
        Item_Otros_4Label.Location = New System.Drawing.Point(643, 386)
        Item_Otros_4Label.Name = "Item_Otros_4Label"
        Item_Otros_4Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_4Label.TabIndex = 269
        Item_Otros_4Label.Text = "Item Otros 4:"
        '
        'Item_Otros_4TextBox
        '
        Me.Item_Otros_4TextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Item_Otros_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 4", True))
        Me.Item_Otros_4TextBox.Location = New System.Drawing.Point(716, 383)
        Me.Item_Otros_4TextBox.Name = "Item_Otros_4TextBox"
        Me.Item_Otros_4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_4TextBox.TabIndex = 270
        '
        'Precio_Otros_4Label
        '
        Precio_Otros_4Label.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_Otros_4Label.AutoSize = True
        Precio_Otros_4Label.Location = New System.Drawing.Point(633, 412)
        Precio_Otros_4Label.Name = "Precio_Otros_4Label"
        Precio_Otros_4Label.Size = New System.Drawing.Size(77, 13)
        Precio_Otros_4Label.TabIndex = 270
        Precio_Otros_4Label.Text = "Precio Otros 4:"
        '
        'Precio_Otros_4TextBox
        '
        Me.Precio_Otros_4TextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_Otros_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 4", True))
        Me.Precio_Otros_4TextBox.Location = New System.Drawing.Point(716, 409)
        Me.Precio_Otros_4TextBox.Name = "Precio_Otros_4TextBox"
        Me.Precio_Otros_4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_Otros_4TextBox.TabIndex = 271
        '
        'Item_Otros_5Label
        '
        Item_Otros_5Label.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Item_Otros_5Label.AutoSize = True
        Item_Otros_5Label.Location = New System.Drawing.Point(871, 204)
        Item_Otros_5Label.Name = "Item_Otros_5Label"
        Item_Otros_5Label.Size = New System.Drawing.Size(67, 13)
        Item_Otros_5Label.TabIndex = 271
        Item_Otros_5Label.Text = "Item Otros 5:"
        '
        'Item_Otros_5TextBox
        '
        Me.Item_Otros_5TextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Item_Otros_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Item Otros 5", True))
        Me.Item_Otros_5TextBox.Location = New System.Drawing.Point(944, 201)
        Me.Item_Otros_5TextBox.Name = "Item_Otros_5TextBox"
        Me.Item_Otros_5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Item_Otros_5TextBox.TabIndex = 272
        '
        'Precio_Otros_5Label
        '
        Precio_Otros_5Label.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Precio_Otros_5Label.AutoSize = True
        Precio_Otros_5Label.Location = New System.Drawing.Point(861, 230)
        Precio_Otros_5Label.Name = "Precio_Otros_5Label"
        Precio_Otros_5Label.Size = New System.Drawing.Size(77, 13)
        Precio_Otros_5Label.TabIndex = 272
        Precio_Otros_5Label.Text = "Precio Otros 5:"
        '
        'Precio_Otros_5TextBox
        '
        Me.Precio_Otros_5TextBox.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Precio_Otros_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventosBindingSource, "Precio Otros 5", True))
        Me.Precio_Otros_5TextBox.Location = New System.Drawing.Point(944, 227)
        Me.Precio_Otros_5TextBox.Name = "Precio_Otros_5TextBox"
        Me.Precio_Otros_5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Precio_Otros_5TextBox.TabIndex = 273
        '
        'EventosDataGridView
        '
        Me.EventosDataGridView.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.EventosDataGridView.AutoGenerateColumns = False
        Me.EventosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EventosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.EventosDataGridView.DataSource = Me.EventosBindingSource
        Me.EventosDataGridView.Location = New System.Drawing.Point(12, 28)
        Me.EventosDataGridView.Name = "EventosDataGridView"
        Me.EventosDataGridView.Size = New System.Drawing.Size(1318, 167)
        Me.EventosDataGridView.TabIndex = 273
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Id Evento"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Id Evento"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Fecha Evento"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Fecha Evento"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Hora Evento"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Hora Evento"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Tipo Evento"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Tipo Evento"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Id Cliente"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Id Cliente"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Fecha Acuerdo"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Fecha Acuerdo"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Fecha Vencimiento"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Fecha Vencimiento"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Estado"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Mayores"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Mayores"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Menores"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Menores"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Brindis"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Brindis"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Impuestos"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Impuestos"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Precio Mayores"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Precio Mayores"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Precio Menores"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Precio Menores"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Precio Brindis"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Precio Brindis"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Precio Impuestos"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Precio Impuestos"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Precio Total Personas"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Precio Total Personas"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Precio Salon"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Precio Salon"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Item Otros"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Item Otros"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Precio Otros"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Precio Otros"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Item Otros 2"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Item Otros 2"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Precio Otros 2"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Precio Otros 2"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Item Otros 3"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Item Otros 3"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Precio Otros 3"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Precio Otros 3"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Item Otros 4"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Item Otros 4"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Precio Otros 4"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Precio Otros 4"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Item Otros 5"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Item Otros 5"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Precio Otros 5"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Precio Otros 5"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Total"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Fecha Congelamiento"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Fecha Congelamiento"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Saldo"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Saldo"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Nota"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'ABMEventos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1342, 498)
        Me.Controls.Add(Me.EventosDataGridView)
        Me.Controls.Add(Precio_Otros_5Label)
        Me.Controls.Add(Me.Precio_Otros_5TextBox)
        Me.Controls.Add(Item_Otros_5Label)
        Me.Controls.Add(Me.Item_Otros_5TextBox)
        Me.Controls.Add(Precio_Otros_4Label)
        Me.Controls.Add(Me.Precio_Otros_4TextBox)
        Me.Controls.Add(Item_Otros_4Label)
        Me.Controls.Add(Me.Item_Otros_4TextBox)
        Me.Controls.Add(Item_Otros_3Label)
        Me.Controls.Add(Me.Item_Otros_3TextBox)
        Me.Controls.Add(Item_Otros_2Label)
        Me.Controls.Add(Me.Item_Otros_2TextBox)
        Me.Controls.Add(Item_OtrosLabel)
        Me.Controls.Add(Me.Item_OtrosTextBox)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Buscar)
        Me.Controls.Add(NotaLabel)
        Me.Controls.Add(Me.NotaTextBox)
        Me.Controls.Add(SaldoLabel)
        Me.Controls.Add(Me.SaldoTextBox)
        Me.Controls.Add(Fecha_CongelamientoLabel)
        Me.Controls.Add(Me.Fecha_CongelamientoDateTimePicker)
        Me.Controls.Add(TotalLabel)
        Me.Controls.Add(Me.TotalTextBox)
        Me.Controls.Add(AADICAPIFLabel)
        Me.Controls.Add(Me.AADICAPIFTextBox)
        Me.Controls.Add(SADAICLabel)
        Me.Controls.Add(Me.SADAICTextBox)
        Me.Controls.Add(Precio_OtrosLabel)
        Me.Controls.Add(Me.Precio_OtrosTextBox)
        Me.Controls.Add(Precio_SalonLabel)
        Me.Controls.Add(Me.Precio_SalonTextBox)
        Me.Controls.Add(Precio_Total_PersonasLabel)
        Me.Controls.Add(Me.Precio_Total_PersonasTextBox)
        Me.Controls.Add(Precio_Mayor_BarraLabel)
        Me.Controls.Add(Me.Precio_Mayor_BarraTextBox)
        Me.Controls.Add(Precio_BrindisLabel)
        Me.Controls.Add(Me.Precio_BrindisTextBox)
        Me.Controls.Add(Precio_MenoresLabel)
        Me.Controls.Add(Me.Precio_MenoresTextBox)
        Me.Controls.Add(Precio_MayoresLabel)
        Me.Controls.Add(Me.Precio_MayoresTextBox)
        Me.Controls.Add(Mayor_BarraLabel)
        Me.Controls.Add(Me.Mayor_BarraTextBox)
        Me.Controls.Add(BrindisLabel)
        Me.Controls.Add(Me.BrindisTextBox)
        Me.Controls.Add(MenoresLabel)
        Me.Controls.Add(Me.MenoresTextBox)
        Me.Controls.Add(MayoresLabel)
        Me.Controls.Add(Me.MayoresTextBox)
        Me.Controls.Add(EstadoLabel)
        Me.Controls.Add(Me.EstadoComboBox)
        Me.Controls.Add(FechaVencimientoLabel)
        Me.Controls.Add(Me.FechaVencimientoDateTimePicker)
        Me.Controls.Add(FechaAcuerdoLabel)
        Me.Controls.Add(Me.FechaAcuerdoDateTimePicker)
        Me.Controls.Add(Id_ClienteLabel)
        Me.Controls.Add(Me.Id_ClienteTextBox)
        Me.Controls.Add(Tipo_EventoLabel)
        Me.Controls.Add(Me.Tipo_EventoTextBox)
        Me.Controls.Add(HoraEventoLabel)
        Me.Controls.Add(Me.HoraEventoDateTimePicker)
        Me.Controls.Add(FechaEventoLabel)
        Me.Controls.Add(Me.FechaEventoDateTimePicker)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(Me.NombreApellido)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.EventosBindingNavigator)
        Me.Name = "ABMEventos"
        Me.Text = "Eventos"
        CType(Me.EventosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EventosBindingNavigator.ResumeLayout(False)
        Me.EventosBindingNavigator.PerformLayout()
        CType(Me.EventosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn

    Public WithEvents Button6 As System.Windows.Forms.Button

    Public WithEvents BtnBuscar As System.Windows.Forms.Button

    Public WithEvents NombreApellido As System.Windows.Forms.Label

    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator

    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox

    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel

    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator

    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator

    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents EventosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton

    Friend WithEvents EventosBindingNavigator As System.Windows.Forms.BindingNavigator

    Friend WithEvents EventosDataSet As EventosDataSet

    Friend WithEvents EventosBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents EventosTableAdapter As EventosDataSetTableAdapters.EventosTableAdapter

    Friend WithEvents TableAdapterManager As EventosDataSetTableAdapters.TableAdapterManager

    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox

    Friend WithEvents FechaEventoDateTimePicker As System.Windows.Forms.DateTimePicker

    Friend WithEvents HoraEventoDateTimePicker As System.Windows.Forms.DateTimePicker

    Friend WithEvents Tipo_EventoTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Id_ClienteTextBox As System.Windows.Forms.TextBox

    Friend WithEvents FechaAcuerdoDateTimePicker As System.Windows.Forms.DateTimePicker

    Friend WithEvents FechaVencimientoDateTimePicker As System.Windows.Forms.DateTimePicker

    Friend WithEvents EstadoComboBox As System.Windows.Forms.ComboBox

    Friend WithEvents MayoresTextBox As System.Windows.Forms.TextBox

    Friend WithEvents MenoresTextBox As System.Windows.Forms.TextBox

    Friend WithEvents BrindisTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Mayor_BarraTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_MayoresTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_MenoresTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_BrindisTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_Mayor_BarraTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_Total_PersonasTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_SalonTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_OtrosTextBox As System.Windows.Forms.TextBox

    Friend WithEvents SADAICTextBox As System.Windows.Forms.TextBox

    Friend WithEvents AADICAPIFTextBox As System.Windows.Forms.TextBox

    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Fecha_CongelamientoDateTimePicker As System.Windows.Forms.DateTimePicker

    Friend WithEvents SaldoTextBox As System.Windows.Forms.TextBox

    Friend WithEvents NotaTextBox As System.Windows.Forms.TextBox

    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn

    Public WithEvents Buscar As System.Windows.Forms.TextBox

    Friend WithEvents Item_OtrosTextBox As System.Windows.Forms.TextBox

    Friend WithEvents Item_Otros_2TextBox As System.Windows.Forms.TextBox

    Friend WithEvents Item_Otros_3TextBox As System.Windows.Forms.TextBox

    Friend WithEvents Item_Otros_4TextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_Otros_4TextBox As System.Windows.Forms.TextBox

    Friend WithEvents Item_Otros_5TextBox As System.Windows.Forms.TextBox

    Friend WithEvents Precio_Otros_5TextBox As System.Windows.Forms.TextBox

Friend WithEvents EventosDataGridView As System.Windows.Forms.DataGridView
Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
