<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Informe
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Informe))
        Me.JrBtnNet19 = New JRBtnNets.JRBtnNet()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.JrBtnNet37 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet36 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet8 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet7 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet6 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet5 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet4 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet3 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet2 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet1 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet20 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet18 = New JRBtnNets.JRBtnNet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Dia = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Mes = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Año = New System.Windows.Forms.DateTimePicker()
        Me.diario = New System.Windows.Forms.RadioButton()
        Me.mensual = New System.Windows.Forms.RadioButton()
        Me.anual = New System.Windows.Forms.RadioButton()
        Me.ImprimirInforme = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Eventos = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Pagos = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Clientes = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.JrBtnNet19.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'JrBtnNet19
        '
        Me.JrBtnNet19.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Tridimensional
        Me.JrBtnNet19.BordeEsquinaMixto = True
        Me.JrBtnNet19.BotonBisel = CType(1, Short)
        Me.JrBtnNet19.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.Borde
        Me.JrBtnNet19.BotonBordeBisel = CType(2, Short)
        Me.JrBtnNet19.BotonBordeMeseta = CType(1, Short)
        Me.JrBtnNet19.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet19.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet19.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet19.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet19.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet19.BotRedondeo = CType(0, Short)
        Me.JrBtnNet19.Controls.Add(Me.Button9)
        Me.JrBtnNet19.Controls.Add(Me.Button5)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet37)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet36)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet8)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet7)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet6)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet5)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet4)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet3)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet2)
        Me.JrBtnNet19.Controls.Add(Me.JrBtnNet1)
        Me.JrBtnNet19.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet19.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet19.Location = New System.Drawing.Point(349, 62)
        Me.JrBtnNet19.Name = "JrBtnNet19"
        Me.JrBtnNet19.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet19.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet19.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet19.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet19.ShapeAlto = CType(60, Short)
        Me.JrBtnNet19.ShapeAncho = CType(180, Short)
        Me.JrBtnNet19.ShapeBorde = CType(1, Short)
        Me.JrBtnNet19.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet19.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet19.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet19.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet19.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet19.Size = New System.Drawing.Size(650, 204)
        Me.JrBtnNet19.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet19.T3DBisel = CType(20, Short)
        Me.JrBtnNet19.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet19.T3DProfSombra = CType(10, Short)
        Me.JrBtnNet19.T3DSombraColor1 = System.Drawing.Color.Gray
        Me.JrBtnNet19.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet19.TabIndex = 24
        Me.JrBtnNet19.Text = "JrBtnNet19"
        Me.JrBtnNet19.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Left
        Me.JrBtnNet19.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Top
        Me.JrBtnNet19.Texto = "Eventos"
        Me.JrBtnNet19.TextoColor = System.Drawing.Color.Black
        Me.JrBtnNet19.TextoFadeX = CType(0, Short)
        Me.JrBtnNet19.TextoFadeY = CType(0, Short)
        Me.JrBtnNet19.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet19.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet19.TextoOrwide = CType(0, Short)
        Me.JrBtnNet19.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpDown
        Me.JrBtnNet19.Value = False
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Image = Global.EventosNet.My.Resources.Resources.lupa2
        Me.Button9.Location = New System.Drawing.Point(485, 41)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(141, 44)
        Me.Button9.TabIndex = 189
        Me.Button9.Text = "Ver Detalle"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = Global.EventosNet.My.Resources.Resources.lupa2
        Me.Button5.Location = New System.Drawing.Point(485, 95)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(141, 44)
        Me.Button5.TabIndex = 188
        Me.Button5.Text = "Ver Detalle"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = False
        '
        'JrBtnNet37
        '
        Me.JrBtnNet37.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.LED
        Me.JrBtnNet37.BordeEsquinaMixto = True
        Me.JrBtnNet37.BotonBisel = CType(1, Short)
        Me.JrBtnNet37.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.No
        Me.JrBtnNet37.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet37.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet37.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet37.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet37.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet37.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet37.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet37.BotRedondeo = CType(3, Short)
        Me.JrBtnNet37.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet37.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet37.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet37.Location = New System.Drawing.Point(210, 151)
        Me.JrBtnNet37.Name = "JrBtnNet37"
        Me.JrBtnNet37.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet37.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet37.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet37.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet37.ShapeAlto = CType(60, Short)
        Me.JrBtnNet37.ShapeAncho = CType(180, Short)
        Me.JrBtnNet37.ShapeBorde = CType(1, Short)
        Me.JrBtnNet37.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet37.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet37.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet37.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet37.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet37.Size = New System.Drawing.Size(115, 30)
        Me.JrBtnNet37.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet37.T3DBisel = CType(10, Short)
        Me.JrBtnNet37.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet37.T3DProfSombra = CType(6, Short)
        Me.JrBtnNet37.T3DSombraColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.JrBtnNet37.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet37.TabIndex = 65
        Me.JrBtnNet37.Text = "JrBtnNet37"
        Me.JrBtnNet37.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet37.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet37.Texto = "Restan :"
        Me.JrBtnNet37.TextoColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet37.TextoFadeX = CType(0, Short)
        Me.JrBtnNet37.TextoFadeY = CType(0, Short)
        Me.JrBtnNet37.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet37.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet37.TextoOrwide = CType(0, Short)
        Me.JrBtnNet37.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpNo
        Me.JrBtnNet37.Value = False
        '
        'JrBtnNet36
        '
        Me.JrBtnNet36.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Tridimensional
        Me.JrBtnNet36.BordeEsquinaMixto = True
        Me.JrBtnNet36.BotonBisel = CType(2, Short)
        Me.JrBtnNet36.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.On
        Me.JrBtnNet36.BotonBordeBisel = CType(2, Short)
        Me.JrBtnNet36.BotonBordeMeseta = CType(1, Short)
        Me.JrBtnNet36.BotonColor1 = System.Drawing.Color.Red
        Me.JrBtnNet36.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet36.BotonColor3 = System.Drawing.Color.Red
        Me.JrBtnNet36.BotonColorFondo = System.Drawing.Color.Red
        Me.JrBtnNet36.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet36.BotRedondeo = CType(0, Short)
        Me.JrBtnNet36.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet36.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet36.Location = New System.Drawing.Point(339, 151)
        Me.JrBtnNet36.Name = "JrBtnNet36"
        Me.JrBtnNet36.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet36.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet36.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet36.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet36.ShapeAlto = CType(60, Short)
        Me.JrBtnNet36.ShapeAncho = CType(180, Short)
        Me.JrBtnNet36.ShapeBorde = CType(1, Short)
        Me.JrBtnNet36.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet36.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet36.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet36.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet36.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet36.Size = New System.Drawing.Size(140, 28)
        Me.JrBtnNet36.T3D = JRBtnNets.JRBtnNet.TextConstants.NoOutNoHundir
        Me.JrBtnNet36.T3DBisel = CType(10, Short)
        Me.JrBtnNet36.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet36.T3DProfSombra = CType(10, Short)
        Me.JrBtnNet36.T3DSombraColor1 = System.Drawing.Color.Gray
        Me.JrBtnNet36.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet36.TabIndex = 64
        Me.JrBtnNet36.Text = "JrBtnNet36"
        Me.JrBtnNet36.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet36.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet36.Texto = "0"
        Me.JrBtnNet36.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet36.TextoFadeX = CType(0, Short)
        Me.JrBtnNet36.TextoFadeY = CType(0, Short)
        Me.JrBtnNet36.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet36.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet36.TextoOrwide = CType(0, Short)
        Me.JrBtnNet36.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpDown
        Me.JrBtnNet36.Value = False
        '
        'JrBtnNet8
        '
        Me.JrBtnNet8.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Tridimensional
        Me.JrBtnNet8.BordeEsquinaMixto = True
        Me.JrBtnNet8.BotonBisel = CType(2, Short)
        Me.JrBtnNet8.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.On
        Me.JrBtnNet8.BotonBordeBisel = CType(2, Short)
        Me.JrBtnNet8.BotonBordeMeseta = CType(1, Short)
        Me.JrBtnNet8.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet8.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet8.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet8.BotonColorFondo = System.Drawing.Color.DimGray
        Me.JrBtnNet8.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet8.BotRedondeo = CType(0, Short)
        Me.JrBtnNet8.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet8.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet8.Location = New System.Drawing.Point(339, 104)
        Me.JrBtnNet8.Name = "JrBtnNet8"
        Me.JrBtnNet8.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet8.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet8.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet8.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet8.ShapeAlto = CType(60, Short)
        Me.JrBtnNet8.ShapeAncho = CType(180, Short)
        Me.JrBtnNet8.ShapeBorde = CType(1, Short)
        Me.JrBtnNet8.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet8.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet8.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet8.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet8.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet8.Size = New System.Drawing.Size(140, 28)
        Me.JrBtnNet8.T3D = JRBtnNets.JRBtnNet.TextConstants.NoOutNoHundir
        Me.JrBtnNet8.T3DBisel = CType(10, Short)
        Me.JrBtnNet8.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet8.T3DProfSombra = CType(10, Short)
        Me.JrBtnNet8.T3DSombraColor1 = System.Drawing.Color.Gray
        Me.JrBtnNet8.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet8.TabIndex = 47
        Me.JrBtnNet8.Text = "JrBtnNet8"
        Me.JrBtnNet8.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet8.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet8.Texto = "0"
        Me.JrBtnNet8.TextoColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet8.TextoFadeX = CType(0, Short)
        Me.JrBtnNet8.TextoFadeY = CType(0, Short)
        Me.JrBtnNet8.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet8.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet8.TextoOrwide = CType(0, Short)
        Me.JrBtnNet8.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpDown
        Me.JrBtnNet8.Value = False
        '
        'JrBtnNet7
        '
        Me.JrBtnNet7.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Tridimensional
        Me.JrBtnNet7.BordeEsquinaMixto = True
        Me.JrBtnNet7.BotonBisel = CType(2, Short)
        Me.JrBtnNet7.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.On
        Me.JrBtnNet7.BotonBordeBisel = CType(2, Short)
        Me.JrBtnNet7.BotonBordeMeseta = CType(1, Short)
        Me.JrBtnNet7.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet7.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet7.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet7.BotonColorFondo = System.Drawing.Color.DimGray
        Me.JrBtnNet7.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet7.BotRedondeo = CType(0, Short)
        Me.JrBtnNet7.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet7.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet7.Location = New System.Drawing.Point(210, 104)
        Me.JrBtnNet7.Name = "JrBtnNet7"
        Me.JrBtnNet7.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet7.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet7.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet7.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet7.ShapeAlto = CType(60, Short)
        Me.JrBtnNet7.ShapeAncho = CType(180, Short)
        Me.JrBtnNet7.ShapeBorde = CType(1, Short)
        Me.JrBtnNet7.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet7.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet7.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet7.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet7.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet7.Size = New System.Drawing.Size(115, 28)
        Me.JrBtnNet7.T3D = JRBtnNets.JRBtnNet.TextConstants.NoOutNoHundir
        Me.JrBtnNet7.T3DBisel = CType(10, Short)
        Me.JrBtnNet7.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet7.T3DProfSombra = CType(10, Short)
        Me.JrBtnNet7.T3DSombraColor1 = System.Drawing.Color.Gray
        Me.JrBtnNet7.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet7.TabIndex = 46
        Me.JrBtnNet7.Text = "JrBtnNet7"
        Me.JrBtnNet7.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet7.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet7.Texto = "0"
        Me.JrBtnNet7.TextoColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet7.TextoFadeX = CType(0, Short)
        Me.JrBtnNet7.TextoFadeY = CType(0, Short)
        Me.JrBtnNet7.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet7.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet7.TextoOrwide = CType(0, Short)
        Me.JrBtnNet7.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpDown
        Me.JrBtnNet7.Value = False
        '
        'JrBtnNet6
        '
        Me.JrBtnNet6.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.LED
        Me.JrBtnNet6.BordeEsquinaMixto = True
        Me.JrBtnNet6.BotonBisel = CType(1, Short)
        Me.JrBtnNet6.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.No
        Me.JrBtnNet6.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet6.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet6.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet6.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet6.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet6.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet6.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet6.BotRedondeo = CType(3, Short)
        Me.JrBtnNet6.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet6.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet6.Location = New System.Drawing.Point(36, 101)
        Me.JrBtnNet6.Name = "JrBtnNet6"
        Me.JrBtnNet6.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet6.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet6.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet6.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet6.ShapeAlto = CType(60, Short)
        Me.JrBtnNet6.ShapeAncho = CType(180, Short)
        Me.JrBtnNet6.ShapeBorde = CType(1, Short)
        Me.JrBtnNet6.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet6.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet6.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet6.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet6.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet6.Size = New System.Drawing.Size(170, 30)
        Me.JrBtnNet6.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet6.T3DBisel = CType(10, Short)
        Me.JrBtnNet6.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet6.T3DProfSombra = CType(6, Short)
        Me.JrBtnNet6.T3DSombraColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.JrBtnNet6.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet6.TabIndex = 45
        Me.JrBtnNet6.Text = "JrBtnNet6"
        Me.JrBtnNet6.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.left2
        Me.JrBtnNet6.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet6.Texto = "Pagos  :"
        Me.JrBtnNet6.TextoColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet6.TextoFadeX = CType(0, Short)
        Me.JrBtnNet6.TextoFadeY = CType(0, Short)
        Me.JrBtnNet6.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet6.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet6.TextoOrwide = CType(0, Short)
        Me.JrBtnNet6.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpNo
        Me.JrBtnNet6.Value = False
        '
        'JrBtnNet5
        '
        Me.JrBtnNet5.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Tridimensional
        Me.JrBtnNet5.BordeEsquinaMixto = True
        Me.JrBtnNet5.BotonBisel = CType(2, Short)
        Me.JrBtnNet5.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.On
        Me.JrBtnNet5.BotonBordeBisel = CType(2, Short)
        Me.JrBtnNet5.BotonBordeMeseta = CType(1, Short)
        Me.JrBtnNet5.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.JrBtnNet5.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet5.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.JrBtnNet5.BotonColorFondo = System.Drawing.Color.DimGray
        Me.JrBtnNet5.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet5.BotRedondeo = CType(0, Short)
        Me.JrBtnNet5.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet5.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet5.Location = New System.Drawing.Point(339, 52)
        Me.JrBtnNet5.Name = "JrBtnNet5"
        Me.JrBtnNet5.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet5.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet5.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet5.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet5.ShapeAlto = CType(60, Short)
        Me.JrBtnNet5.ShapeAncho = CType(180, Short)
        Me.JrBtnNet5.ShapeBorde = CType(1, Short)
        Me.JrBtnNet5.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet5.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet5.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet5.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet5.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet5.Size = New System.Drawing.Size(140, 28)
        Me.JrBtnNet5.T3D = JRBtnNets.JRBtnNet.TextConstants.NoOutNoHundir
        Me.JrBtnNet5.T3DBisel = CType(10, Short)
        Me.JrBtnNet5.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet5.T3DProfSombra = CType(10, Short)
        Me.JrBtnNet5.T3DSombraColor1 = System.Drawing.Color.Gray
        Me.JrBtnNet5.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet5.TabIndex = 44
        Me.JrBtnNet5.Text = "JrBtnNet5"
        Me.JrBtnNet5.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet5.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet5.Texto = "0"
        Me.JrBtnNet5.TextoColor = System.Drawing.Color.Yellow
        Me.JrBtnNet5.TextoFadeX = CType(0, Short)
        Me.JrBtnNet5.TextoFadeY = CType(0, Short)
        Me.JrBtnNet5.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet5.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet5.TextoOrwide = CType(0, Short)
        Me.JrBtnNet5.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpDown
        Me.JrBtnNet5.Value = False
        '
        'JrBtnNet4
        '
        Me.JrBtnNet4.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.LED
        Me.JrBtnNet4.BordeEsquinaMixto = True
        Me.JrBtnNet4.BotonBisel = CType(1, Short)
        Me.JrBtnNet4.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.No
        Me.JrBtnNet4.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet4.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet4.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet4.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet4.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet4.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet4.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet4.BotRedondeo = CType(3, Short)
        Me.JrBtnNet4.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet4.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet4.Location = New System.Drawing.Point(332, 10)
        Me.JrBtnNet4.Name = "JrBtnNet4"
        Me.JrBtnNet4.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet4.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet4.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet4.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet4.ShapeAlto = CType(60, Short)
        Me.JrBtnNet4.ShapeAncho = CType(180, Short)
        Me.JrBtnNet4.ShapeBorde = CType(1, Short)
        Me.JrBtnNet4.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet4.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet4.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet4.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet4.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet4.Size = New System.Drawing.Size(154, 30)
        Me.JrBtnNet4.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet4.T3DBisel = CType(10, Short)
        Me.JrBtnNet4.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet4.T3DProfSombra = CType(6, Short)
        Me.JrBtnNet4.T3DSombraColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.JrBtnNet4.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet4.TabIndex = 43
        Me.JrBtnNet4.Text = "JrBtnNet4"
        Me.JrBtnNet4.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet4.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet4.Texto = "$"
        Me.JrBtnNet4.TextoColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet4.TextoFadeX = CType(0, Short)
        Me.JrBtnNet4.TextoFadeY = CType(0, Short)
        Me.JrBtnNet4.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet4.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet4.TextoOrwide = CType(0, Short)
        Me.JrBtnNet4.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpNo
        Me.JrBtnNet4.Value = False
        '
        'JrBtnNet3
        '
        Me.JrBtnNet3.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.LED
        Me.JrBtnNet3.BordeEsquinaMixto = True
        Me.JrBtnNet3.BotonBisel = CType(1, Short)
        Me.JrBtnNet3.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.No
        Me.JrBtnNet3.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet3.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet3.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet3.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet3.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet3.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet3.BotRedondeo = CType(3, Short)
        Me.JrBtnNet3.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet3.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet3.Location = New System.Drawing.Point(191, 10)
        Me.JrBtnNet3.Name = "JrBtnNet3"
        Me.JrBtnNet3.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet3.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet3.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet3.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet3.ShapeAlto = CType(60, Short)
        Me.JrBtnNet3.ShapeAncho = CType(180, Short)
        Me.JrBtnNet3.ShapeBorde = CType(1, Short)
        Me.JrBtnNet3.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet3.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet3.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet3.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet3.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet3.Size = New System.Drawing.Size(154, 30)
        Me.JrBtnNet3.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet3.T3DBisel = CType(10, Short)
        Me.JrBtnNet3.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet3.T3DProfSombra = CType(6, Short)
        Me.JrBtnNet3.T3DSombraColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.JrBtnNet3.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.TabIndex = 42
        Me.JrBtnNet3.Text = "JrBtnNet3"
        Me.JrBtnNet3.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet3.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet3.Texto = "Cantidad"
        Me.JrBtnNet3.TextoColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet3.TextoFadeX = CType(0, Short)
        Me.JrBtnNet3.TextoFadeY = CType(0, Short)
        Me.JrBtnNet3.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet3.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet3.TextoOrwide = CType(0, Short)
        Me.JrBtnNet3.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpNo
        Me.JrBtnNet3.Value = False
        '
        'JrBtnNet2
        '
        Me.JrBtnNet2.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Tridimensional
        Me.JrBtnNet2.BordeEsquinaMixto = True
        Me.JrBtnNet2.BotonBisel = CType(2, Short)
        Me.JrBtnNet2.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.On
        Me.JrBtnNet2.BotonBordeBisel = CType(2, Short)
        Me.JrBtnNet2.BotonBordeMeseta = CType(1, Short)
        Me.JrBtnNet2.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet2.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet2.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet2.BotonColorFondo = System.Drawing.Color.DimGray
        Me.JrBtnNet2.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet2.BotRedondeo = CType(0, Short)
        Me.JrBtnNet2.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet2.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet2.Location = New System.Drawing.Point(210, 52)
        Me.JrBtnNet2.Name = "JrBtnNet2"
        Me.JrBtnNet2.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet2.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet2.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet2.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet2.ShapeAlto = CType(60, Short)
        Me.JrBtnNet2.ShapeAncho = CType(180, Short)
        Me.JrBtnNet2.ShapeBorde = CType(1, Short)
        Me.JrBtnNet2.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet2.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet2.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet2.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet2.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet2.Size = New System.Drawing.Size(115, 28)
        Me.JrBtnNet2.T3D = JRBtnNets.JRBtnNet.TextConstants.NoOutNoHundir
        Me.JrBtnNet2.T3DBisel = CType(10, Short)
        Me.JrBtnNet2.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet2.T3DProfSombra = CType(10, Short)
        Me.JrBtnNet2.T3DSombraColor1 = System.Drawing.Color.Gray
        Me.JrBtnNet2.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet2.TabIndex = 41
        Me.JrBtnNet2.Text = "JrBtnNet2"
        Me.JrBtnNet2.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet2.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet2.Texto = "0"
        Me.JrBtnNet2.TextoColor = System.Drawing.Color.Yellow
        Me.JrBtnNet2.TextoFadeX = CType(0, Short)
        Me.JrBtnNet2.TextoFadeY = CType(0, Short)
        Me.JrBtnNet2.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet2.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet2.TextoOrwide = CType(0, Short)
        Me.JrBtnNet2.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpDown
        Me.JrBtnNet2.Value = False
        '
        'JrBtnNet1
        '
        Me.JrBtnNet1.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.LED
        Me.JrBtnNet1.BordeEsquinaMixto = True
        Me.JrBtnNet1.BotonBisel = CType(1, Short)
        Me.JrBtnNet1.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.No
        Me.JrBtnNet1.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet1.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet1.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet1.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet1.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet1.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Ambos
        Me.JrBtnNet1.BotRedondeo = CType(3, Short)
        Me.JrBtnNet1.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.No
        Me.JrBtnNet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet1.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet1.Location = New System.Drawing.Point(10, 49)
        Me.JrBtnNet1.Name = "JrBtnNet1"
        Me.JrBtnNet1.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet1.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet1.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet1.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet1.ShapeAlto = CType(60, Short)
        Me.JrBtnNet1.ShapeAncho = CType(180, Short)
        Me.JrBtnNet1.ShapeBorde = CType(1, Short)
        Me.JrBtnNet1.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet1.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet1.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet1.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet1.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet1.Size = New System.Drawing.Size(196, 30)
        Me.JrBtnNet1.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet1.T3DBisel = CType(10, Short)
        Me.JrBtnNet1.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet1.T3DProfSombra = CType(6, Short)
        Me.JrBtnNet1.T3DSombraColor1 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.JrBtnNet1.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.TabIndex = 40
        Me.JrBtnNet1.Text = "JrBtnNet1"
        Me.JrBtnNet1.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.left2
        Me.JrBtnNet1.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet1.Texto = "Eventos :"
        Me.JrBtnNet1.TextoColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet1.TextoFadeX = CType(0, Short)
        Me.JrBtnNet1.TextoFadeY = CType(0, Short)
        Me.JrBtnNet1.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet1.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet1.TextoOrwide = CType(0, Short)
        Me.JrBtnNet1.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpNo
        Me.JrBtnNet1.Value = False
        '
        'JrBtnNet20
        '
        Me.JrBtnNet20.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Ninguno
        Me.JrBtnNet20.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet20.BordeEsquinaMixto = True
        Me.JrBtnNet20.BotonBisel = CType(1, Short)
        Me.JrBtnNet20.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.No
        Me.JrBtnNet20.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet20.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet20.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet20.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet20.BotonColor3 = System.Drawing.SystemColors.Control
        Me.JrBtnNet20.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet20.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Fondo
        Me.JrBtnNet20.BotRedondeo = CType(0, Short)
        Me.JrBtnNet20.Dock = System.Windows.Forms.DockStyle.Top
        Me.JrBtnNet20.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.Todos
        Me.JrBtnNet20.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet20.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet20.Location = New System.Drawing.Point(0, 0)
        Me.JrBtnNet20.Name = "JrBtnNet20"
        Me.JrBtnNet20.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet20.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet20.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet20.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet20.ShapeAlto = CType(60, Short)
        Me.JrBtnNet20.ShapeAncho = CType(180, Short)
        Me.JrBtnNet20.ShapeBorde = CType(1, Short)
        Me.JrBtnNet20.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet20.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet20.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet20.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet20.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet20.Size = New System.Drawing.Size(1008, 36)
        Me.JrBtnNet20.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet20.T3DBisel = CType(10, Short)
        Me.JrBtnNet20.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet20.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet20.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet20.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet20.TabIndex = 81
        Me.JrBtnNet20.Text = "JrBtnNet20"
        Me.JrBtnNet20.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet20.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet20.Texto = "Informe de Eventos"
        Me.JrBtnNet20.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet20.TextoFadeX = CType(0, Short)
        Me.JrBtnNet20.TextoFadeY = CType(0, Short)
        Me.JrBtnNet20.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet20.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet20.TextoOrwide = CType(0, Short)
        Me.JrBtnNet20.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpNo
        Me.JrBtnNet20.Value = False
        '
        'JrBtnNet18
        '
        Me.JrBtnNet18.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Ninguno
        Me.JrBtnNet18.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet18.BordeEsquinaMixto = True
        Me.JrBtnNet18.BotonBisel = CType(1, Short)
        Me.JrBtnNet18.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.No
        Me.JrBtnNet18.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet18.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet18.BotonColor1 = System.Drawing.SystemColors.Control
        Me.JrBtnNet18.BotonColor2 = System.Drawing.Color.White
        Me.JrBtnNet18.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JrBtnNet18.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet18.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Fondo
        Me.JrBtnNet18.BotRedondeo = CType(0, Short)
        Me.JrBtnNet18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JrBtnNet18.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.Todos
        Me.JrBtnNet18.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet18.Función = JRBtnNets.JRBtnNet.FuncConstants.NoFuncion
        Me.JrBtnNet18.Location = New System.Drawing.Point(0, 399)
        Me.JrBtnNet18.Name = "JrBtnNet18"
        Me.JrBtnNet18.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet18.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet18.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.Derecha
        Me.JrBtnNet18.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.Abajo
        Me.JrBtnNet18.ShapeAlto = CType(60, Short)
        Me.JrBtnNet18.ShapeAncho = CType(180, Short)
        Me.JrBtnNet18.ShapeBorde = CType(1, Short)
        Me.JrBtnNet18.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet18.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solid
        Me.JrBtnNet18.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet18.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Cross
        Me.JrBtnNet18.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.rectangulo
        Me.JrBtnNet18.Size = New System.Drawing.Size(1008, 41)
        Me.JrBtnNet18.T3D = JRBtnNets.JRBtnNet.TextConstants.OutHundir
        Me.JrBtnNet18.T3DBisel = CType(10, Short)
        Me.JrBtnNet18.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet18.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet18.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet18.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet18.TabIndex = 124
        Me.JrBtnNet18.Text = "JrBtnNet18"
        Me.JrBtnNet18.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.Right
        Me.JrBtnNet18.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.Centrar
        Me.JrBtnNet18.Texto = ""
        Me.JrBtnNet18.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet18.TextoFadeX = CType(0, Short)
        Me.JrBtnNet18.TextoFadeY = CType(0, Short)
        Me.JrBtnNet18.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet18.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Subir
        Me.JrBtnNet18.TextoOrwide = CType(0, Short)
        Me.JrBtnNet18.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.UpNo
        Me.JrBtnNet18.Value = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Dia)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Mes)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Año)
        Me.GroupBox1.Controls.Add(Me.diario)
        Me.GroupBox1.Controls.Add(Me.mensual)
        Me.GroupBox1.Controls.Add(Me.anual)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 98)
        Me.GroupBox1.TabIndex = 172
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Período"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(117, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 20)
        Me.Label3.TabIndex = 170
        Me.Label3.Text = "Día :"
        '
        'Dia
        '
        Me.Dia.CustomFormat = " dd MMM y"
        Me.Dia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dia.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dia.Location = New System.Drawing.Point(172, 70)
        Me.Dia.Name = "Dia"
        Me.Dia.Size = New System.Drawing.Size(122, 26)
        Me.Dia.TabIndex = 169
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(117, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 20)
        Me.Label2.TabIndex = 168
        Me.Label2.Text = "Mes :"
        '
        'Mes
        '
        Me.Mes.CustomFormat = "  MMM y"
        Me.Mes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mes.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Mes.Location = New System.Drawing.Point(172, 43)
        Me.Mes.Name = "Mes"
        Me.Mes.ShowUpDown = True
        Me.Mes.Size = New System.Drawing.Size(122, 26)
        Me.Mes.TabIndex = 167
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(115, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 20)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "Año :"
        '
        'Año
        '
        Me.Año.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Año.CustomFormat = "      yyyy"
        Me.Año.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Año.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Año.Location = New System.Drawing.Point(172, 17)
        Me.Año.Name = "Año"
        Me.Año.ShowUpDown = True
        Me.Año.Size = New System.Drawing.Size(122, 26)
        Me.Año.TabIndex = 165
        '
        'diario
        '
        Me.diario.AutoSize = True
        Me.diario.Checked = True
        Me.diario.Location = New System.Drawing.Point(18, 75)
        Me.diario.Name = "diario"
        Me.diario.Size = New System.Drawing.Size(68, 20)
        Me.diario.TabIndex = 161
        Me.diario.TabStop = True
        Me.diario.Text = "Diario"
        Me.diario.UseVisualStyleBackColor = True
        '
        'mensual
        '
        Me.mensual.AutoSize = True
        Me.mensual.Location = New System.Drawing.Point(18, 49)
        Me.mensual.Name = "mensual"
        Me.mensual.Size = New System.Drawing.Size(84, 20)
        Me.mensual.TabIndex = 160
        Me.mensual.Text = "Mensual"
        Me.mensual.UseVisualStyleBackColor = True
        '
        'anual
        '
        Me.anual.AutoSize = True
        Me.anual.Location = New System.Drawing.Point(18, 22)
        Me.anual.Name = "anual"
        Me.anual.Size = New System.Drawing.Size(65, 20)
        Me.anual.TabIndex = 159
        Me.anual.Text = "Anual"
        Me.anual.UseVisualStyleBackColor = True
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
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Image = Global.EventosNet.My.Resources.Resources.preview2
        Me.Button8.Location = New System.Drawing.Point(428, 314)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(159, 73)
        Me.Button8.TabIndex = 185
        Me.Button8.Text = "Vista Previa"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Image = Global.EventosNet.My.Resources.Resources.print24
        Me.Button6.Location = New System.Drawing.Point(602, 314)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(176, 73)
        Me.Button6.TabIndex = 167
        Me.Button6.Text = "Imprimir"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = Global.EventosNet.My.Resources.Resources.exit2
        Me.Button1.Location = New System.Drawing.Point(793, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(176, 73)
        Me.Button1.TabIndex = 166
        Me.Button1.Text = "&Salir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = Global.EventosNet.My.Resources.Resources.cancelfilter23w
        Me.Button4.Location = New System.Drawing.Point(226, 314)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(184, 73)
        Me.Button4.TabIndex = 165
        Me.Button4.Text = "Cancelar Filtros"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Coral
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Image = Global.EventosNet.My.Resources.Resources.filter24
        Me.Button3.Location = New System.Drawing.Point(74, 314)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(137, 73)
        Me.Button3.TabIndex = 164
        Me.Button3.Text = "Filtrar / Calcular"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Eventos)
        Me.GroupBox8.Controls.Add(Me.Button2)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(169, 205)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(146, 49)
        Me.GroupBox8.TabIndex = 188
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Filtrar por Evento"
        '
        'Eventos
        '
        Me.Eventos.Location = New System.Drawing.Point(13, 18)
        Me.Eventos.Name = "Eventos"
        Me.Eventos.Size = New System.Drawing.Size(79, 22)
        Me.Eventos.TabIndex = 3
        Me.Eventos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(99, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(29, 25)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button7)
        Me.GroupBox6.Controls.Add(Me.Pagos)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(170, 251)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(145, 49)
        Me.GroupBox6.TabIndex = 187
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Filtrar por Pago"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(98, 17)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(29, 25)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Pagos
        '
        Me.Pagos.Location = New System.Drawing.Point(14, 18)
        Me.Pagos.Name = "Pagos"
        Me.Pagos.Size = New System.Drawing.Size(79, 22)
        Me.Pagos.TabIndex = 3
        Me.Pagos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Clientes)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(170, 157)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(145, 49)
        Me.GroupBox5.TabIndex = 186
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Filtrar por Cliente"
        '
        'Clientes
        '
        Me.Clientes.Location = New System.Drawing.Point(14, 20)
        Me.Clientes.Name = "Clientes"
        Me.Clientes.Size = New System.Drawing.Size(79, 22)
        Me.Clientes.TabIndex = 3
        Me.Clientes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(99, 18)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(29, 25)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Informe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 440)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.JrBtnNet18)
        Me.Controls.Add(Me.JrBtnNet20)
        Me.Controls.Add(Me.JrBtnNet19)
        Me.Name = "Informe"
        Me.Text = "Informe de Eventos"
        Me.JrBtnNet19.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents JrBtnNet19 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet8 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet7 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet6 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet5 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet4 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet3 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet2 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet1 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet20 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet18 As JRBtnNets.JRBtnNet
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents JrBtnNet37 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet36 As JRBtnNets.JRBtnNet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Dia As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Mes As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Año As System.Windows.Forms.DateTimePicker
    Friend WithEvents diario As System.Windows.Forms.RadioButton
    Friend WithEvents mensual As System.Windows.Forms.RadioButton
    Friend WithEvents anual As System.Windows.Forms.RadioButton
    Friend WithEvents ImprimirInforme As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Eventos As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Pagos As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Clientes As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
