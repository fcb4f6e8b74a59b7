Partial Class JRCalendar
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.JrBtnNet7 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet6 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet1 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet5 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet2 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet4 = New JRBtnNets.JRBtnNet()
        Me.JrBtnNet3 = New JRBtnNets.JRBtnNet()
        Me.lblSelDate = New JRBtnNets.JRBtnNet()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me._lblDay_2 = New System.Windows.Forms.Label()
        Me._lblDay_3 = New System.Windows.Forms.Label()
        Me._lblDay_4 = New System.Windows.Forms.Label()
        Me._lblDay_5 = New System.Windows.Forms.Label()
        Me._lblDay_6 = New System.Windows.Forms.Label()
        Me._lblDay_7 = New System.Windows.Forms.Label()
        Me._lblDay_8 = New System.Windows.Forms.Label()
        Me._lblDay_9 = New System.Windows.Forms.Label()
        Me._lblDay_10 = New System.Windows.Forms.Label()
        Me._lblDay_11 = New System.Windows.Forms.Label()
        Me._lblDay_12 = New System.Windows.Forms.Label()
        Me._lblDay_13 = New System.Windows.Forms.Label()
        Me._lblDay_14 = New System.Windows.Forms.Label()
        Me._lblDay_15 = New System.Windows.Forms.Label()
        Me._lblDay_16 = New System.Windows.Forms.Label()
        Me._lblDay_17 = New System.Windows.Forms.Label()
        Me._lblDay_18 = New System.Windows.Forms.Label()
        Me._lblDay_19 = New System.Windows.Forms.Label()
        Me._lblDay_20 = New System.Windows.Forms.Label()
        Me._lblDay_21 = New System.Windows.Forms.Label()
        Me._lblDay_22 = New System.Windows.Forms.Label()
        Me._lblDay_23 = New System.Windows.Forms.Label()
        Me._lblDay_24 = New System.Windows.Forms.Label()
        Me._lblDay_25 = New System.Windows.Forms.Label()
        Me._lblDay_26 = New System.Windows.Forms.Label()
        Me._lblDay_27 = New System.Windows.Forms.Label()
        Me._lblDay_28 = New System.Windows.Forms.Label()
        Me._lblDay_29 = New System.Windows.Forms.Label()
        Me._lblDay_30 = New System.Windows.Forms.Label()
        Me._lblDay_31 = New System.Windows.Forms.Label()
        Me._lblDay_32 = New System.Windows.Forms.Label()
        Me._lblDay_33 = New System.Windows.Forms.Label()
        Me._lblDay_34 = New System.Windows.Forms.Label()
        Me._lblDay_35 = New System.Windows.Forms.Label()
        Me._lblDay_36 = New System.Windows.Forms.Label()
        Me._lblDay_37 = New System.Windows.Forms.Label()
        Me._lblDay_38 = New System.Windows.Forms.Label()
        Me._lblDay_39 = New System.Windows.Forms.Label()
        Me._lblDay_40 = New System.Windows.Forms.Label()
        Me._lblDay_41 = New System.Windows.Forms.Label()
        Me._lblDay_0 = New System.Windows.Forms.Label()
        Me._lblDay_1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'JrBtnNet7
        '
        Me.JrBtnNet7.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.JrBtnNet7.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet7.BordeEsquinaMixto = True
        Me.JrBtnNet7.BotonBisel = CType(1, Short)
        Me.JrBtnNet7.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.JrBtnNet7.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet7.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet7.BotonColor1 = System.Drawing.Color.OrangeRed
        Me.JrBtnNet7.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet7.BotonColor3 = System.Drawing.Color.OrangeRed
        Me.JrBtnNet7.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet7.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.JrBtnNet7.BotRedondeo = CType(0, Short)
        Me.JrBtnNet7.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.JrBtnNet7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet7.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.JrBtnNet7.Location = New System.Drawing.Point(248, 37)
        Me.JrBtnNet7.Name = "JrBtnNet7"
        Me.JrBtnNet7.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet7.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet7.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.JrBtnNet7.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.JrBtnNet7.ShapeAlto = CType(60, Short)
        Me.JrBtnNet7.ShapeAncho = CType(180, Short)
        Me.JrBtnNet7.ShapeBorde = CType(1, Short)
        Me.JrBtnNet7.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet7.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.JrBtnNet7.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet7.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.JrBtnNet7.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.JrBtnNet7.Size = New System.Drawing.Size(40, 22)
        Me.JrBtnNet7.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.JrBtnNet7.T3DBisel = CType(10, Short)
        Me.JrBtnNet7.T3DColorBisel = System.Drawing.Color.Black
        Me.JrBtnNet7.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet7.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet7.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet7.TabIndex = 170
        Me.JrBtnNet7.Text = "JrBtnNet13"
        Me.JrBtnNet7.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.JrBtnNet7.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.JrBtnNet7.Texto = "Sáb"
        Me.JrBtnNet7.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet7.TextoFadeX = CType(0, Short)
        Me.JrBtnNet7.TextoFadeY = CType(0, Short)
        Me.JrBtnNet7.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet7.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.JrBtnNet7.TextoOrwide = CType(0, Short)
        Me.JrBtnNet7.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.JrBtnNet7.Value = False
        '
        'JrBtnNet6
        '
        Me.JrBtnNet6.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.JrBtnNet6.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet6.BordeEsquinaMixto = True
        Me.JrBtnNet6.BotonBisel = CType(1, Short)
        Me.JrBtnNet6.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.JrBtnNet6.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet6.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet6.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet6.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet6.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet6.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet6.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.JrBtnNet6.BotRedondeo = CType(0, Short)
        Me.JrBtnNet6.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.JrBtnNet6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet6.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.JrBtnNet6.Location = New System.Drawing.Point(208, 37)
        Me.JrBtnNet6.Name = "JrBtnNet6"
        Me.JrBtnNet6.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet6.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet6.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.JrBtnNet6.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.JrBtnNet6.ShapeAlto = CType(60, Short)
        Me.JrBtnNet6.ShapeAncho = CType(180, Short)
        Me.JrBtnNet6.ShapeBorde = CType(1, Short)
        Me.JrBtnNet6.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet6.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.JrBtnNet6.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet6.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.JrBtnNet6.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.JrBtnNet6.Size = New System.Drawing.Size(40, 22)
        Me.JrBtnNet6.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.JrBtnNet6.T3DBisel = CType(10, Short)
        Me.JrBtnNet6.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet6.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet6.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet6.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet6.TabIndex = 169
        Me.JrBtnNet6.Text = "JrBtnNet13"
        Me.JrBtnNet6.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.JrBtnNet6.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.JrBtnNet6.Texto = "Vie"
        Me.JrBtnNet6.TextoColor = System.Drawing.Color.Black
        Me.JrBtnNet6.TextoFadeX = CType(0, Short)
        Me.JrBtnNet6.TextoFadeY = CType(0, Short)
        Me.JrBtnNet6.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet6.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.JrBtnNet6.TextoOrwide = CType(0, Short)
        Me.JrBtnNet6.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.JrBtnNet6.Value = False
        '
        'JrBtnNet1
        '
        Me.JrBtnNet1.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.JrBtnNet1.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.BordeEsquinaMixto = True
        Me.JrBtnNet1.BotonBisel = CType(1, Short)
        Me.JrBtnNet1.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.JrBtnNet1.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet1.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet1.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet1.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet1.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet1.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.JrBtnNet1.BotRedondeo = CType(0, Short)
        Me.JrBtnNet1.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.JrBtnNet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet1.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.JrBtnNet1.Location = New System.Drawing.Point(8, 37)
        Me.JrBtnNet1.Name = "JrBtnNet1"
        Me.JrBtnNet1.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet1.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet1.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.JrBtnNet1.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.JrBtnNet1.ShapeAlto = CType(60, Short)
        Me.JrBtnNet1.ShapeAncho = CType(180, Short)
        Me.JrBtnNet1.ShapeBorde = CType(1, Short)
        Me.JrBtnNet1.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet1.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.JrBtnNet1.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet1.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.JrBtnNet1.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.JrBtnNet1.Size = New System.Drawing.Size(40, 22)
        Me.JrBtnNet1.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.JrBtnNet1.T3DBisel = CType(10, Short)
        Me.JrBtnNet1.T3DColorBisel = System.Drawing.Color.Black
        Me.JrBtnNet1.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet1.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet1.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet1.TabIndex = 164
        Me.JrBtnNet1.Text = "JrBtnNet13"
        Me.JrBtnNet1.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.JrBtnNet1.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.JrBtnNet1.Texto = "Dom"
        Me.JrBtnNet1.TextoColor = System.Drawing.Color.White
        Me.JrBtnNet1.TextoFadeX = CType(0, Short)
        Me.JrBtnNet1.TextoFadeY = CType(0, Short)
        Me.JrBtnNet1.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet1.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.JrBtnNet1.TextoOrwide = CType(0, Short)
        Me.JrBtnNet1.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.JrBtnNet1.Value = False
        '
        'JrBtnNet5
        '
        Me.JrBtnNet5.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.JrBtnNet5.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet5.BordeEsquinaMixto = True
        Me.JrBtnNet5.BotonBisel = CType(1, Short)
        Me.JrBtnNet5.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.JrBtnNet5.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet5.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet5.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet5.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet5.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet5.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet5.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.JrBtnNet5.BotRedondeo = CType(0, Short)
        Me.JrBtnNet5.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.JrBtnNet5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet5.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.JrBtnNet5.Location = New System.Drawing.Point(168, 37)
        Me.JrBtnNet5.Name = "JrBtnNet5"
        Me.JrBtnNet5.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet5.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet5.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.JrBtnNet5.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.JrBtnNet5.ShapeAlto = CType(60, Short)
        Me.JrBtnNet5.ShapeAncho = CType(180, Short)
        Me.JrBtnNet5.ShapeBorde = CType(1, Short)
        Me.JrBtnNet5.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet5.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.JrBtnNet5.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet5.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.JrBtnNet5.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.JrBtnNet5.Size = New System.Drawing.Size(40, 22)
        Me.JrBtnNet5.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.JrBtnNet5.T3DBisel = CType(10, Short)
        Me.JrBtnNet5.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet5.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet5.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet5.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet5.TabIndex = 168
        Me.JrBtnNet5.Text = "JrBtnNet13"
        Me.JrBtnNet5.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.JrBtnNet5.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.JrBtnNet5.Texto = "Jue"
        Me.JrBtnNet5.TextoColor = System.Drawing.Color.Black
        Me.JrBtnNet5.TextoFadeX = CType(0, Short)
        Me.JrBtnNet5.TextoFadeY = CType(0, Short)
        Me.JrBtnNet5.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet5.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.JrBtnNet5.TextoOrwide = CType(0, Short)
        Me.JrBtnNet5.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.JrBtnNet5.Value = False
        '
        'JrBtnNet2
        '
        Me.JrBtnNet2.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.JrBtnNet2.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet2.BordeEsquinaMixto = True
        Me.JrBtnNet2.BotonBisel = CType(1, Short)
        Me.JrBtnNet2.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.JrBtnNet2.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet2.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet2.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet2.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet2.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet2.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet2.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.JrBtnNet2.BotRedondeo = CType(0, Short)
        Me.JrBtnNet2.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.JrBtnNet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet2.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.JrBtnNet2.Location = New System.Drawing.Point(48, 37)
        Me.JrBtnNet2.Name = "JrBtnNet2"
        Me.JrBtnNet2.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet2.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet2.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.JrBtnNet2.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.JrBtnNet2.ShapeAlto = CType(60, Short)
        Me.JrBtnNet2.ShapeAncho = CType(180, Short)
        Me.JrBtnNet2.ShapeBorde = CType(1, Short)
        Me.JrBtnNet2.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet2.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.JrBtnNet2.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet2.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.JrBtnNet2.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.JrBtnNet2.Size = New System.Drawing.Size(40, 22)
        Me.JrBtnNet2.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.JrBtnNet2.T3DBisel = CType(10, Short)
        Me.JrBtnNet2.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet2.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet2.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet2.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet2.TabIndex = 165
        Me.JrBtnNet2.Text = "JrBtnNet13"
        Me.JrBtnNet2.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.JrBtnNet2.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.JrBtnNet2.Texto = "Lun"
        Me.JrBtnNet2.TextoColor = System.Drawing.Color.Black
        Me.JrBtnNet2.TextoFadeX = CType(0, Short)
        Me.JrBtnNet2.TextoFadeY = CType(0, Short)
        Me.JrBtnNet2.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet2.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.JrBtnNet2.TextoOrwide = CType(0, Short)
        Me.JrBtnNet2.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.JrBtnNet2.Value = False
        '
        'JrBtnNet4
        '
        Me.JrBtnNet4.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.JrBtnNet4.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet4.BordeEsquinaMixto = True
        Me.JrBtnNet4.BotonBisel = CType(1, Short)
        Me.JrBtnNet4.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.JrBtnNet4.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet4.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet4.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet4.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet4.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet4.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet4.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.JrBtnNet4.BotRedondeo = CType(0, Short)
        Me.JrBtnNet4.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.JrBtnNet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet4.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.JrBtnNet4.Location = New System.Drawing.Point(128, 37)
        Me.JrBtnNet4.Name = "JrBtnNet4"
        Me.JrBtnNet4.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet4.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet4.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.JrBtnNet4.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.JrBtnNet4.ShapeAlto = CType(60, Short)
        Me.JrBtnNet4.ShapeAncho = CType(180, Short)
        Me.JrBtnNet4.ShapeBorde = CType(1, Short)
        Me.JrBtnNet4.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet4.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.JrBtnNet4.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet4.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.JrBtnNet4.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.JrBtnNet4.Size = New System.Drawing.Size(40, 22)
        Me.JrBtnNet4.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.JrBtnNet4.T3DBisel = CType(10, Short)
        Me.JrBtnNet4.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet4.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet4.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet4.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet4.TabIndex = 167
        Me.JrBtnNet4.Text = "JrBtnNet13"
        Me.JrBtnNet4.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.JrBtnNet4.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.JrBtnNet4.Texto = "Mie"
        Me.JrBtnNet4.TextoColor = System.Drawing.Color.Black
        Me.JrBtnNet4.TextoFadeX = CType(0, Short)
        Me.JrBtnNet4.TextoFadeY = CType(0, Short)
        Me.JrBtnNet4.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet4.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.JrBtnNet4.TextoOrwide = CType(0, Short)
        Me.JrBtnNet4.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.JrBtnNet4.Value = False
        '
        'JrBtnNet3
        '
        Me.JrBtnNet3.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.JrBtnNet3.BackColor = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.BordeEsquinaMixto = True
        Me.JrBtnNet3.BotonBisel = CType(1, Short)
        Me.JrBtnNet3.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.JrBtnNet3.BotonBordeBisel = CType(0, Short)
        Me.JrBtnNet3.BotonBordeMeseta = CType(0, Short)
        Me.JrBtnNet3.BotonColor1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet3.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JrBtnNet3.BotonColor3 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet3.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.JrBtnNet3.BotRedondeo = CType(0, Short)
        Me.JrBtnNet3.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.JrBtnNet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet3.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.JrBtnNet3.Location = New System.Drawing.Point(88, 37)
        Me.JrBtnNet3.Name = "JrBtnNet3"
        Me.JrBtnNet3.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.JrBtnNet3.SelectGrupo = CType(0, Byte)
        Me.JrBtnNet3.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.JrBtnNet3.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.JrBtnNet3.ShapeAlto = CType(60, Short)
        Me.JrBtnNet3.ShapeAncho = CType(180, Short)
        Me.JrBtnNet3.ShapeBorde = CType(1, Short)
        Me.JrBtnNet3.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet3.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.JrBtnNet3.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.JrBtnNet3.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.JrBtnNet3.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.JrBtnNet3.Size = New System.Drawing.Size(40, 22)
        Me.JrBtnNet3.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.JrBtnNet3.T3DBisel = CType(10, Short)
        Me.JrBtnNet3.T3DColorBisel = System.Drawing.Color.White
        Me.JrBtnNet3.T3DProfSombra = CType(7, Short)
        Me.JrBtnNet3.T3DSombraColor1 = System.Drawing.Color.Black
        Me.JrBtnNet3.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.JrBtnNet3.TabIndex = 166
        Me.JrBtnNet3.Text = "JrBtnNet13"
        Me.JrBtnNet3.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.JrBtnNet3.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.JrBtnNet3.Texto = "Mar"
        Me.JrBtnNet3.TextoColor = System.Drawing.Color.Black
        Me.JrBtnNet3.TextoFadeX = CType(0, Short)
        Me.JrBtnNet3.TextoFadeY = CType(0, Short)
        Me.JrBtnNet3.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrBtnNet3.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.JrBtnNet3.TextoOrwide = CType(0, Short)
        Me.JrBtnNet3.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.JrBtnNet3.Value = False
        '
        'lblSelDate
        '
        Me.lblSelDate.Apariencia = CType(2, JRBtnNets.JRBtnNet.AparienciaConstants)
        Me.lblSelDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelDate.BordeEsquinaMixto = True
        Me.lblSelDate.BotonBisel = CType(1, Short)
        Me.lblSelDate.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.jrFlat
        Me.lblSelDate.BotonBordeBisel = CType(0, Short)
        Me.lblSelDate.BotonBordeMeseta = CType(0, Short)
        Me.lblSelDate.BotonColor1 = System.Drawing.Color.Navy
        Me.lblSelDate.BotonColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSelDate.BotonColor3 = System.Drawing.Color.Navy
        Me.lblSelDate.BotonColorFondo = System.Drawing.SystemColors.Control
        Me.lblSelDate.BotonGradiente = JRBtnNets.JRBtnNet.Fade.Nothing
        Me.lblSelDate.BotRedondeo = CType(0, Short)
        Me.lblSelDate.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.jrShown
        Me.lblSelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelDate.Función = JRBtnNets.JRBtnNet.FuncConstants.jrAcción
        Me.lblSelDate.Location = New System.Drawing.Point(38, 6)
        Me.lblSelDate.Name = "lblSelDate"
        Me.lblSelDate.SelectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSelDate.SelectGrupo = CType(0, Byte)
        Me.lblSelDate.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.jrOverful
        Me.lblSelDate.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.jrInsideUp
        Me.lblSelDate.ShapeAlto = CType(60, Short)
        Me.lblSelDate.ShapeAncho = CType(180, Short)
        Me.lblSelDate.ShapeBorde = CType(1, Short)
        Me.lblSelDate.ShapeBordeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblSelDate.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Normal
        Me.lblSelDate.ShapeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblSelDate.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.Sombreado_Diagonal_Grande_Hacia_Adelante
        Me.lblSelDate.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Circle
        Me.lblSelDate.Size = New System.Drawing.Size(219, 25)
        Me.lblSelDate.T3D = JRBtnNets.JRBtnNet.TextConstants.jrRaised
        Me.lblSelDate.T3DBisel = CType(10, Short)
        Me.lblSelDate.T3DColorBisel = System.Drawing.Color.Navy
        Me.lblSelDate.T3DProfSombra = CType(7, Short)
        Me.lblSelDate.T3DSombraColor1 = System.Drawing.Color.Black
        Me.lblSelDate.T3DSombraColor2 = System.Drawing.SystemColors.Control
        Me.lblSelDate.TabIndex = 177
        Me.lblSelDate.Text = "JrBtnNet13"
        Me.lblSelDate.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.jrLeftTextOut
        Me.lblSelDate.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.jrInsideDown
        Me.lblSelDate.Texto = "Mayo - 2016"
        Me.lblSelDate.TextoColor = System.Drawing.Color.White
        Me.lblSelDate.TextoFadeX = CType(0, Short)
        Me.lblSelDate.TextoFadeY = CType(0, Short)
        Me.lblSelDate.TextoFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelDate.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Horizontal
        Me.lblSelDate.TextoOrwide = CType(0, Short)
        Me.lblSelDate.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.jrNoAction
        Me.lblSelDate.Value = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNext.Location = New System.Drawing.Point(264, 6)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNext.Size = New System.Drawing.Size(24, 25)
        Me.btnNext.TabIndex = 176
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnPrev
        '
        Me.btnPrev.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrev.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnPrev.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPrev.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrev.Location = New System.Drawing.Point(8, 6)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnPrev.Size = New System.Drawing.Size(24, 25)
        Me.btnPrev.TabIndex = 175
        Me.btnPrev.Text = "<"
        Me.btnPrev.UseVisualStyleBackColor = False
        '
        '_lblDay_2
        '
        Me._lblDay_2.BackColor = System.Drawing.Color.White
        Me._lblDay_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_2.Location = New System.Drawing.Point(88, 62)
        Me._lblDay_2.Name = "_lblDay_2"
        Me._lblDay_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_2.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_2.TabIndex = 178
        Me._lblDay_2.Text = "-"
        Me._lblDay_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_3
        '
        Me._lblDay_3.BackColor = System.Drawing.Color.White
        Me._lblDay_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_3.Location = New System.Drawing.Point(128, 62)
        Me._lblDay_3.Name = "_lblDay_3"
        Me._lblDay_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_3.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_3.TabIndex = 179
        Me._lblDay_3.Text = "-"
        Me._lblDay_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_4
        '
        Me._lblDay_4.BackColor = System.Drawing.Color.White
        Me._lblDay_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_4.Location = New System.Drawing.Point(168, 62)
        Me._lblDay_4.Name = "_lblDay_4"
        Me._lblDay_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_4.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_4.TabIndex = 180
        Me._lblDay_4.Text = "-"
        Me._lblDay_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_5
        '
        Me._lblDay_5.BackColor = System.Drawing.Color.White
        Me._lblDay_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_5.Location = New System.Drawing.Point(208, 62)
        Me._lblDay_5.Name = "_lblDay_5"
        Me._lblDay_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_5.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_5.TabIndex = 181
        Me._lblDay_5.Text = "-"
        Me._lblDay_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_6
        '
        Me._lblDay_6.BackColor = System.Drawing.Color.White
        Me._lblDay_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_6.Location = New System.Drawing.Point(248, 62)
        Me._lblDay_6.Name = "_lblDay_6"
        Me._lblDay_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_6.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_6.TabIndex = 182
        Me._lblDay_6.Text = "-"
        Me._lblDay_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_7
        '
        Me._lblDay_7.BackColor = System.Drawing.Color.White
        Me._lblDay_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_7.Location = New System.Drawing.Point(8, 82)
        Me._lblDay_7.Name = "_lblDay_7"
        Me._lblDay_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_7.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_7.TabIndex = 183
        Me._lblDay_7.Text = "-"
        Me._lblDay_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_8
        '
        Me._lblDay_8.BackColor = System.Drawing.Color.White
        Me._lblDay_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_8.Location = New System.Drawing.Point(48, 82)
        Me._lblDay_8.Name = "_lblDay_8"
        Me._lblDay_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_8.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_8.TabIndex = 184
        Me._lblDay_8.Text = "-"
        Me._lblDay_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_9
        '
        Me._lblDay_9.BackColor = System.Drawing.Color.White
        Me._lblDay_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_9.Location = New System.Drawing.Point(88, 82)
        Me._lblDay_9.Name = "_lblDay_9"
        Me._lblDay_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_9.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_9.TabIndex = 185
        Me._lblDay_9.Text = "-"
        Me._lblDay_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_10
        '
        Me._lblDay_10.BackColor = System.Drawing.Color.White
        Me._lblDay_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_10.Location = New System.Drawing.Point(128, 82)
        Me._lblDay_10.Name = "_lblDay_10"
        Me._lblDay_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_10.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_10.TabIndex = 186
        Me._lblDay_10.Text = "-"
        Me._lblDay_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_11
        '
        Me._lblDay_11.BackColor = System.Drawing.Color.White
        Me._lblDay_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_11.Location = New System.Drawing.Point(168, 82)
        Me._lblDay_11.Name = "_lblDay_11"
        Me._lblDay_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_11.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_11.TabIndex = 187
        Me._lblDay_11.Text = "-"
        Me._lblDay_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_12
        '
        Me._lblDay_12.BackColor = System.Drawing.Color.White
        Me._lblDay_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_12.Location = New System.Drawing.Point(208, 82)
        Me._lblDay_12.Name = "_lblDay_12"
        Me._lblDay_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_12.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_12.TabIndex = 188
        Me._lblDay_12.Text = "-"
        Me._lblDay_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_13
        '
        Me._lblDay_13.BackColor = System.Drawing.Color.White
        Me._lblDay_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_13.Location = New System.Drawing.Point(248, 82)
        Me._lblDay_13.Name = "_lblDay_13"
        Me._lblDay_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_13.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_13.TabIndex = 189
        Me._lblDay_13.Text = "-"
        Me._lblDay_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_14
        '
        Me._lblDay_14.BackColor = System.Drawing.Color.White
        Me._lblDay_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_14.Location = New System.Drawing.Point(8, 102)
        Me._lblDay_14.Name = "_lblDay_14"
        Me._lblDay_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_14.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_14.TabIndex = 190
        Me._lblDay_14.Text = "-"
        Me._lblDay_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_15
        '
        Me._lblDay_15.BackColor = System.Drawing.Color.White
        Me._lblDay_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_15.Location = New System.Drawing.Point(48, 102)
        Me._lblDay_15.Name = "_lblDay_15"
        Me._lblDay_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_15.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_15.TabIndex = 191
        Me._lblDay_15.Text = "-"
        Me._lblDay_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_16
        '
        Me._lblDay_16.BackColor = System.Drawing.Color.White
        Me._lblDay_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_16.Location = New System.Drawing.Point(88, 102)
        Me._lblDay_16.Name = "_lblDay_16"
        Me._lblDay_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_16.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_16.TabIndex = 192
        Me._lblDay_16.Text = "-"
        Me._lblDay_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_17
        '
        Me._lblDay_17.BackColor = System.Drawing.Color.White
        Me._lblDay_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_17.Location = New System.Drawing.Point(128, 102)
        Me._lblDay_17.Name = "_lblDay_17"
        Me._lblDay_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_17.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_17.TabIndex = 193
        Me._lblDay_17.Text = "-"
        Me._lblDay_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_18
        '
        Me._lblDay_18.BackColor = System.Drawing.Color.White
        Me._lblDay_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_18.Location = New System.Drawing.Point(168, 102)
        Me._lblDay_18.Name = "_lblDay_18"
        Me._lblDay_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_18.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_18.TabIndex = 194
        Me._lblDay_18.Text = "-"
        Me._lblDay_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_19
        '
        Me._lblDay_19.BackColor = System.Drawing.Color.White
        Me._lblDay_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_19.Location = New System.Drawing.Point(208, 102)
        Me._lblDay_19.Name = "_lblDay_19"
        Me._lblDay_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_19.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_19.TabIndex = 195
        Me._lblDay_19.Text = "-"
        Me._lblDay_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_20
        '
        Me._lblDay_20.BackColor = System.Drawing.Color.White
        Me._lblDay_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_20.Location = New System.Drawing.Point(248, 102)
        Me._lblDay_20.Name = "_lblDay_20"
        Me._lblDay_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_20.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_20.TabIndex = 196
        Me._lblDay_20.Text = "-"
        Me._lblDay_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_21
        '
        Me._lblDay_21.BackColor = System.Drawing.Color.White
        Me._lblDay_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_21.Location = New System.Drawing.Point(8, 122)
        Me._lblDay_21.Name = "_lblDay_21"
        Me._lblDay_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_21.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_21.TabIndex = 197
        Me._lblDay_21.Text = "-"
        Me._lblDay_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_22
        '
        Me._lblDay_22.BackColor = System.Drawing.Color.White
        Me._lblDay_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_22.Location = New System.Drawing.Point(48, 122)
        Me._lblDay_22.Name = "_lblDay_22"
        Me._lblDay_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_22.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_22.TabIndex = 198
        Me._lblDay_22.Text = "-"
        Me._lblDay_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_23
        '
        Me._lblDay_23.BackColor = System.Drawing.Color.White
        Me._lblDay_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_23.Location = New System.Drawing.Point(88, 122)
        Me._lblDay_23.Name = "_lblDay_23"
        Me._lblDay_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_23.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_23.TabIndex = 199
        Me._lblDay_23.Text = "-"
        Me._lblDay_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_24
        '
        Me._lblDay_24.BackColor = System.Drawing.Color.White
        Me._lblDay_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_24.Location = New System.Drawing.Point(128, 122)
        Me._lblDay_24.Name = "_lblDay_24"
        Me._lblDay_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_24.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_24.TabIndex = 200
        Me._lblDay_24.Text = "-"
        Me._lblDay_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_25
        '
        Me._lblDay_25.BackColor = System.Drawing.Color.White
        Me._lblDay_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_25.Location = New System.Drawing.Point(168, 122)
        Me._lblDay_25.Name = "_lblDay_25"
        Me._lblDay_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_25.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_25.TabIndex = 201
        Me._lblDay_25.Text = "-"
        Me._lblDay_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_26
        '
        Me._lblDay_26.BackColor = System.Drawing.Color.White
        Me._lblDay_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_26.Location = New System.Drawing.Point(208, 122)
        Me._lblDay_26.Name = "_lblDay_26"
        Me._lblDay_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_26.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_26.TabIndex = 202
        Me._lblDay_26.Text = "-"
        Me._lblDay_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_27
        '
        Me._lblDay_27.BackColor = System.Drawing.Color.White
        Me._lblDay_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_27.Location = New System.Drawing.Point(248, 122)
        Me._lblDay_27.Name = "_lblDay_27"
        Me._lblDay_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_27.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_27.TabIndex = 203
        Me._lblDay_27.Text = "-"
        Me._lblDay_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_28
        '
        Me._lblDay_28.BackColor = System.Drawing.Color.White
        Me._lblDay_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_28.Location = New System.Drawing.Point(8, 142)
        Me._lblDay_28.Name = "_lblDay_28"
        Me._lblDay_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_28.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_28.TabIndex = 204
        Me._lblDay_28.Text = "-"
        Me._lblDay_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_29
        '
        Me._lblDay_29.BackColor = System.Drawing.Color.White
        Me._lblDay_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_29.Location = New System.Drawing.Point(48, 142)
        Me._lblDay_29.Name = "_lblDay_29"
        Me._lblDay_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_29.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_29.TabIndex = 205
        Me._lblDay_29.Text = "-"
        Me._lblDay_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_30
        '
        Me._lblDay_30.BackColor = System.Drawing.Color.White
        Me._lblDay_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_30.Location = New System.Drawing.Point(88, 142)
        Me._lblDay_30.Name = "_lblDay_30"
        Me._lblDay_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_30.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_30.TabIndex = 206
        Me._lblDay_30.Text = "-"
        Me._lblDay_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_31
        '
        Me._lblDay_31.BackColor = System.Drawing.Color.White
        Me._lblDay_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_31.Location = New System.Drawing.Point(128, 142)
        Me._lblDay_31.Name = "_lblDay_31"
        Me._lblDay_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_31.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_31.TabIndex = 207
        Me._lblDay_31.Text = "-"
        Me._lblDay_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_32
        '
        Me._lblDay_32.BackColor = System.Drawing.Color.White
        Me._lblDay_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_32.Location = New System.Drawing.Point(168, 142)
        Me._lblDay_32.Name = "_lblDay_32"
        Me._lblDay_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_32.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_32.TabIndex = 208
        Me._lblDay_32.Text = "-"
        Me._lblDay_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_33
        '
        Me._lblDay_33.BackColor = System.Drawing.Color.White
        Me._lblDay_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_33.Location = New System.Drawing.Point(208, 142)
        Me._lblDay_33.Name = "_lblDay_33"
        Me._lblDay_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_33.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_33.TabIndex = 209
        Me._lblDay_33.Text = "-"
        Me._lblDay_33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_34
        '
        Me._lblDay_34.BackColor = System.Drawing.Color.White
        Me._lblDay_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_34.Location = New System.Drawing.Point(248, 142)
        Me._lblDay_34.Name = "_lblDay_34"
        Me._lblDay_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_34.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_34.TabIndex = 210
        Me._lblDay_34.Text = "-"
        Me._lblDay_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_35
        '
        Me._lblDay_35.BackColor = System.Drawing.Color.White
        Me._lblDay_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_35.Location = New System.Drawing.Point(8, 162)
        Me._lblDay_35.Name = "_lblDay_35"
        Me._lblDay_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_35.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_35.TabIndex = 211
        Me._lblDay_35.Text = "-"
        Me._lblDay_35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_36
        '
        Me._lblDay_36.BackColor = System.Drawing.Color.White
        Me._lblDay_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_36.Location = New System.Drawing.Point(48, 162)
        Me._lblDay_36.Name = "_lblDay_36"
        Me._lblDay_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_36.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_36.TabIndex = 212
        Me._lblDay_36.Text = "-"
        Me._lblDay_36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_37
        '
        Me._lblDay_37.BackColor = System.Drawing.Color.White
        Me._lblDay_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_37.Location = New System.Drawing.Point(88, 162)
        Me._lblDay_37.Name = "_lblDay_37"
        Me._lblDay_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_37.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_37.TabIndex = 213
        Me._lblDay_37.Text = "-"
        Me._lblDay_37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_38
        '
        Me._lblDay_38.BackColor = System.Drawing.Color.White
        Me._lblDay_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_38.Location = New System.Drawing.Point(128, 162)
        Me._lblDay_38.Name = "_lblDay_38"
        Me._lblDay_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_38.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_38.TabIndex = 214
        Me._lblDay_38.Text = "-"
        Me._lblDay_38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_39
        '
        Me._lblDay_39.BackColor = System.Drawing.Color.White
        Me._lblDay_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_39.Location = New System.Drawing.Point(168, 162)
        Me._lblDay_39.Name = "_lblDay_39"
        Me._lblDay_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_39.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_39.TabIndex = 215
        Me._lblDay_39.Text = "-"
        Me._lblDay_39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_40
        '
        Me._lblDay_40.BackColor = System.Drawing.Color.White
        Me._lblDay_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_40.Location = New System.Drawing.Point(208, 162)
        Me._lblDay_40.Name = "_lblDay_40"
        Me._lblDay_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_40.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_40.TabIndex = 216
        Me._lblDay_40.Text = "-"
        Me._lblDay_40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_41
        '
        Me._lblDay_41.BackColor = System.Drawing.Color.White
        Me._lblDay_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_41.Location = New System.Drawing.Point(248, 162)
        Me._lblDay_41.Name = "_lblDay_41"
        Me._lblDay_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_41.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_41.TabIndex = 217
        Me._lblDay_41.Text = "-"
        Me._lblDay_41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_0
        '
        Me._lblDay_0.BackColor = System.Drawing.Color.White
        Me._lblDay_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_0.Location = New System.Drawing.Point(8, 62)
        Me._lblDay_0.Name = "_lblDay_0"
        Me._lblDay_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_0.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_0.TabIndex = 218
        Me._lblDay_0.Text = "-"
        Me._lblDay_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblDay_1
        '
        Me._lblDay_1.BackColor = System.Drawing.Color.White
        Me._lblDay_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblDay_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDay_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDay_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._lblDay_1.Location = New System.Drawing.Point(48, 62)
        Me._lblDay_1.Name = "_lblDay_1"
        Me._lblDay_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDay_1.Size = New System.Drawing.Size(40, 20)
        Me._lblDay_1.TabIndex = 219
        Me._lblDay_1.Text = "-"
        Me._lblDay_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JRCalendar
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me._lblDay_1)
        Me.Controls.Add(Me._lblDay_0)
        Me.Controls.Add(Me._lblDay_41)
        Me.Controls.Add(Me._lblDay_40)
        Me.Controls.Add(Me._lblDay_39)
        Me.Controls.Add(Me._lblDay_38)
        Me.Controls.Add(Me._lblDay_37)
        Me.Controls.Add(Me._lblDay_36)
        Me.Controls.Add(Me._lblDay_35)
        Me.Controls.Add(Me._lblDay_34)
        Me.Controls.Add(Me._lblDay_33)
        Me.Controls.Add(Me._lblDay_32)
        Me.Controls.Add(Me._lblDay_31)
        Me.Controls.Add(Me._lblDay_30)
        Me.Controls.Add(Me._lblDay_29)
        Me.Controls.Add(Me._lblDay_28)
        Me.Controls.Add(Me._lblDay_27)
        Me.Controls.Add(Me._lblDay_26)
        Me.Controls.Add(Me._lblDay_25)
        Me.Controls.Add(Me._lblDay_24)
        Me.Controls.Add(Me._lblDay_23)
        Me.Controls.Add(Me._lblDay_22)
        Me.Controls.Add(Me._lblDay_21)
        Me.Controls.Add(Me._lblDay_20)
        Me.Controls.Add(Me._lblDay_19)
        Me.Controls.Add(Me._lblDay_18)
        Me.Controls.Add(Me._lblDay_17)
        Me.Controls.Add(Me._lblDay_16)
        Me.Controls.Add(Me._lblDay_15)
        Me.Controls.Add(Me._lblDay_14)
        Me.Controls.Add(Me._lblDay_13)
        Me.Controls.Add(Me._lblDay_12)
        Me.Controls.Add(Me._lblDay_11)
        Me.Controls.Add(Me._lblDay_10)
        Me.Controls.Add(Me._lblDay_9)
        Me.Controls.Add(Me._lblDay_8)
        Me.Controls.Add(Me._lblDay_7)
        Me.Controls.Add(Me._lblDay_6)
        Me.Controls.Add(Me._lblDay_5)
        Me.Controls.Add(Me._lblDay_4)
        Me.Controls.Add(Me._lblDay_3)
        Me.Controls.Add(Me._lblDay_2)
        Me.Controls.Add(Me.lblSelDate)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.JrBtnNet7)
        Me.Controls.Add(Me.JrBtnNet6)
        Me.Controls.Add(Me.JrBtnNet1)
        Me.Controls.Add(Me.JrBtnNet5)
        Me.Controls.Add(Me.JrBtnNet2)
        Me.Controls.Add(Me.JrBtnNet4)
        Me.Controls.Add(Me.JrBtnNet3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximumSize = New System.Drawing.Size(296, 189)
        Me.MinimumSize = New System.Drawing.Size(296, 189)
        Me.Name = "JRCalendar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size = New System.Drawing.Size(294, 187)
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents JrBtnNet7 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet6 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet1 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet5 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet2 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet4 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet3 As JRBtnNets.JRBtnNet
    Friend WithEvents lblSelDate As JRBtnNets.JRBtnNet
    Public WithEvents btnNext As System.Windows.Forms.Button
    Public WithEvents btnPrev As System.Windows.Forms.Button
    Public WithEvents _lblDay_2 As System.Windows.Forms.Label
    Public WithEvents _lblDay_3 As System.Windows.Forms.Label
    Public WithEvents _lblDay_4 As System.Windows.Forms.Label
    Public WithEvents _lblDay_5 As System.Windows.Forms.Label
    Public WithEvents _lblDay_6 As System.Windows.Forms.Label
    Public WithEvents _lblDay_7 As System.Windows.Forms.Label
    Public WithEvents _lblDay_8 As System.Windows.Forms.Label
    Public WithEvents _lblDay_9 As System.Windows.Forms.Label
    Public WithEvents _lblDay_10 As System.Windows.Forms.Label
    Public WithEvents _lblDay_11 As System.Windows.Forms.Label
    Public WithEvents _lblDay_12 As System.Windows.Forms.Label
    Public WithEvents _lblDay_13 As System.Windows.Forms.Label
    Public WithEvents _lblDay_14 As System.Windows.Forms.Label
    Public WithEvents _lblDay_15 As System.Windows.Forms.Label
    Public WithEvents _lblDay_16 As System.Windows.Forms.Label
    Public WithEvents _lblDay_17 As System.Windows.Forms.Label
    Public WithEvents _lblDay_18 As System.Windows.Forms.Label
    Public WithEvents _lblDay_19 As System.Windows.Forms.Label
    Public WithEvents _lblDay_20 As System.Windows.Forms.Label
    Public WithEvents _lblDay_21 As System.Windows.Forms.Label
    Public WithEvents _lblDay_22 As System.Windows.Forms.Label
    Public WithEvents _lblDay_23 As System.Windows.Forms.Label
    Public WithEvents _lblDay_24 As System.Windows.Forms.Label
    Public WithEvents _lblDay_25 As System.Windows.Forms.Label
    Public WithEvents _lblDay_26 As System.Windows.Forms.Label
    Public WithEvents _lblDay_27 As System.Windows.Forms.Label
    Public WithEvents _lblDay_28 As System.Windows.Forms.Label
    Public WithEvents _lblDay_29 As System.Windows.Forms.Label
    Public WithEvents _lblDay_30 As System.Windows.Forms.Label
    Public WithEvents _lblDay_31 As System.Windows.Forms.Label
    Public WithEvents _lblDay_32 As System.Windows.Forms.Label
    Public WithEvents _lblDay_33 As System.Windows.Forms.Label
    Public WithEvents _lblDay_34 As System.Windows.Forms.Label
    Public WithEvents _lblDay_35 As System.Windows.Forms.Label
    Public WithEvents _lblDay_36 As System.Windows.Forms.Label
    Public WithEvents _lblDay_37 As System.Windows.Forms.Label
    Public WithEvents _lblDay_38 As System.Windows.Forms.Label
    Public WithEvents _lblDay_39 As System.Windows.Forms.Label
    Public WithEvents _lblDay_40 As System.Windows.Forms.Label
    Public WithEvents _lblDay_41 As System.Windows.Forms.Label
    Public WithEvents _lblDay_0 As System.Windows.Forms.Label
    Public WithEvents _lblDay_1 As System.Windows.Forms.Label

End Class
