<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rest
    Inherits System.Windows.Forms.Form
#Region "Código generado por el Diseñador de Windows Forms "
    Public Sub New()
        MyBase.New()
        'Llamada requerida por el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub
    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Text13 As System.Windows.Forms.TextBox
    Public WithEvents Command25 As System.Windows.Forms.Button
    Public WithEvents Command22 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents JrBtnNet1 As JRBtnNets.JRBtnNet
    Friend WithEvents JrBtnNet14 As JRBtnNets.JRBtnNet
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        ToolTip1 = New ToolTip(components)
        Command1 = New Button()
        Text13 = New TextBox()
        Command25 = New Button()
        Command22 = New Button()
        OpenFileDialog1 = New OpenFileDialog()
        Label1 = New Label()
        JrBtnNet1 = New JRBtnNets.JRBtnNet()
        JrBtnNet14 = New JRBtnNets.JRBtnNet()
        SuspendLayout()
        '
        'Command1
        '
        Command1.BackColor = SystemColors.Control
        Command1.Cursor = Cursors.Default
        Command1.ForeColor = SystemColors.ControlText
        Command1.Location = New Point(30, 119)
        Command1.Name = "Command1"
        Command1.RightToLeft = RightToLeft.No
        Command1.Size = New Size(33, 19)
        Command1.TabIndex = 84
        Command1.Text = "..."
        ToolTip1.SetToolTip(Command1, "Seleccionar Archivo")
        Command1.UseVisualStyleBackColor = False
        '
        'Text13
        '
        Text13.AcceptsReturn = True
        Text13.BackColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Text13.Cursor = Cursors.IBeam
        Text13.ForeColor = SystemColors.WindowText
        Text13.Location = New Point(68, 117)
        Text13.MaxLength = 0
        Text13.Name = "Text13"
        Text13.RightToLeft = RightToLeft.No
        Text13.Size = New Size(419, 20)
        Text13.TabIndex = 85
        '
        'Command25
        '
        Command25.BackColor = SystemColors.Control
        Command25.Cursor = Cursors.Default
        Command25.ForeColor = SystemColors.ControlText
        Command25.Image = My.Resources.Resources.aceptar2
        Command25.Location = New Point(157, 150)
        Command25.Name = "Command25"
        Command25.RightToLeft = RightToLeft.No
        Command25.Size = New Size(100, 46)
        Command25.TabIndex = 83
        Command25.Text = "&Aceptar"
        Command25.TextAlign = ContentAlignment.MiddleRight
        Command25.TextImageRelation = TextImageRelation.ImageBeforeText
        Command25.UseVisualStyleBackColor = False
        '
        'Command22
        '
        Command22.BackColor = SystemColors.Control
        Command22.Cursor = Cursors.Default
        Command22.ForeColor = SystemColors.ControlText
        Command22.Image = My.Resources.Resources.close2
        Command22.Location = New Point(271, 150)
        Command22.Name = "Command22"
        Command22.RightToLeft = RightToLeft.No
        Command22.Size = New Size(93, 46)
        Command22.TabIndex = 82
        Command22.Text = "&Cancelar"
        Command22.TextAlign = ContentAlignment.MiddleRight
        Command22.TextImageRelation = TextImageRelation.ImageBeforeText
        Command22.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Label1.BackColor = Color.Red
        Label1.BorderStyle = BorderStyle.Fixed3D
        Label1.Cursor = Cursors.Default
        Label1.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label1.Location = New Point(6, 50)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(507, 54)
        Label1.TabIndex = 81
        Label1.Text = "Elija la Unidad y el Directorio donde se encuentra la Base de Datos a Restaurar"
        Label1.TextAlign = ContentAlignment.TopCenter
        '
        'JrBtnNet1
        '
        JrBtnNet1.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Plana
        JrBtnNet1.BackColor = SystemColors.Control
        JrBtnNet1.BordeEsquinaMixto = True
        JrBtnNet1.BotonBisel = 1
        JrBtnNet1.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.Recto
        JrBtnNet1.BotonBordeBisel = 0
        JrBtnNet1.BotonBordeMeseta = 0
        JrBtnNet1.BotonColor1 = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        JrBtnNet1.BotonColor2 = Color.White
        JrBtnNet1.BotonColor3 = SystemColors.Control
        JrBtnNet1.BotonColorFondo = SystemColors.Control
        JrBtnNet1.BotonGradiente = JRBtnNets.JRBtnNet.Fade.FormaDiagonal
        JrBtnNet1.BotRedondeo = 0
        JrBtnNet1.Dock = DockStyle.Top
        JrBtnNet1.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.[False]
        JrBtnNet1.Font = New Font("Microsoft Sans Serif", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        JrBtnNet1.Función = JRBtnNets.JRBtnNet.FuncConstants.Ninguna
        JrBtnNet1.Location = New Point(0, 0)
        JrBtnNet1.Name = "JrBtnNet1"
        JrBtnNet1.SelectColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        JrBtnNet1.SelectGrupo = CType(0, Byte)
        JrBtnNet1.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.SCentro
        JrBtnNet1.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.SCentro
        JrBtnNet1.ShapeAlto = CType(60, Short)
        JrBtnNet1.ShapeAncho = CType(180, Short)
        JrBtnNet1.ShapeBorde = CType(1, Short)
        JrBtnNet1.ShapeBordeColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        JrBtnNet1.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solido
        JrBtnNet1.ShapeColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        JrBtnNet1.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.DShdHorizontal
        JrBtnNet1.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Rectangle
        JrBtnNet1.Size = New Size(520, 36)
        JrBtnNet1.T3D = JRBtnNets.JRBtnNet.TextConstants.Hundido2
        JrBtnNet1.T3DBisel = CType(10, Short)
        JrBtnNet1.T3DColorBisel = Color.White
        JrBtnNet1.T3DProfSombra = CType(7, Short)
        JrBtnNet1.T3DSombraColor1 = Color.Black
        JrBtnNet1.T3DSombraColor2 = SystemColors.Control
        JrBtnNet1.TabIndex = 115
        JrBtnNet1.Text = "JrBtnNet13"
        JrBtnNet1.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.SCentro
        JrBtnNet1.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.SCentro
        JrBtnNet1.Texto = "Restaurar Back Up"
        JrBtnNet1.TextoColor = Color.White
        JrBtnNet1.TextoFadeX = CType(0, Short)
        JrBtnNet1.TextoFadeY = CType(0, Short)
        JrBtnNet1.TextoFont = New Font("Microsoft Sans Serif", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        JrBtnNet1.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Exterior
        JrBtnNet1.TextoOrwide = CType(0, Short)
        JrBtnNet1.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.Ninguno
        JrBtnNet1.Value = False
        '
        'JrBtnNet14
        '
        JrBtnNet14.Apariencia = JRBtnNets.JRBtnNet.AparienciaConstants.Plana
        JrBtnNet14.BackColor = SystemColors.Control
        JrBtnNet14.BordeEsquinaMixto = True
        JrBtnNet14.BotonBisel = 1
        JrBtnNet14.BotonBorde = JRBtnNets.JRBtnNet.BorderConstants.Recto
        JrBtnNet14.BotonBordeBisel = 0
        JrBtnNet14.BotonBordeMeseta = 0
        JrBtnNet14.BotonColor1 = SystemColors.Control
        JrBtnNet14.BotonColor2 = Color.White
        JrBtnNet14.BotonColor3 = Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        JrBtnNet14.BotonColorFondo = SystemColors.Control
        JrBtnNet14.BotonGradiente = JRBtnNets.JRBtnNet.Fade.FormaDiagonal
        JrBtnNet14.BotRedondeo = 0
        JrBtnNet14.Dock = DockStyle.Bottom
        JrBtnNet14.DrawFocus = JRBtnNets.JRBtnNet.DrawFocusConst.[False]
        JrBtnNet14.Font = New Font("Microsoft Sans Serif", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        JrBtnNet14.Función = JRBtnNets.JRBtnNet.FuncConstants.Ninguna
        JrBtnNet14.Location = New Point(0, 201)
        JrBtnNet14.Name = "JrBtnNet14"
        JrBtnNet14.SelectColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        JrBtnNet14.SelectGrupo = CType(0, Byte)
        JrBtnNet14.ShapeAlignX = JRBtnNets.JRBtnNet.ShapeXConstants.SCentro
        JrBtnNet14.ShapeAlignY = JRBtnNets.JRBtnNet.ShapeYConstants.SCentro
        JrBtnNet14.ShapeAlto = CType(60, Short)
        JrBtnNet14.ShapeAncho = CType(180, Short)
        JrBtnNet14.ShapeBorde = CType(1, Short)
        JrBtnNet14.ShapeBordeColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        JrBtnNet14.ShapeBordeTipo = JRBtnNets.JRBtnNet.BordeTipo.Solido
        JrBtnNet14.ShapeColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        JrBtnNet14.ShapeHatchTipo = JRBtnNets.JRBtnNet.HatchTipo.DShdHorizontal
        JrBtnNet14.ShapeTipo = JRBtnNets.JRBtnNet.ShapeTipoConstants.Rectangle
        JrBtnNet14.Size = New Size(520, 41)
        JrBtnNet14.T3D = JRBtnNets.JRBtnNet.TextConstants.Hundido2
        JrBtnNet14.T3DBisel = CType(10, Short)
        JrBtnNet14.T3DColorBisel = Color.White
        JrBtnNet14.T3DProfSombra = CType(7, Short)
        JrBtnNet14.T3DSombraColor1 = Color.Black
        JrBtnNet14.T3DSombraColor2 = SystemColors.Control
        JrBtnNet14.TabIndex = 123
        JrBtnNet14.Text = "JrBtnNet14"
        JrBtnNet14.TextAlignX = JRBtnNets.JRBtnNet.TextXConstants.SCentro
        JrBtnNet14.TextAlignY = JRBtnNets.JRBtnNet.TextYConstants.SCentro
        JrBtnNet14.Texto = ""
        JrBtnNet14.TextoColor = Color.White
        JrBtnNet14.TextoFadeX = CType(0, Short)
        JrBtnNet14.TextoFadeY = CType(0, Short)
        JrBtnNet14.TextoFont = New Font("Microsoft Sans Serif", 18.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        JrBtnNet14.TextoOrientado = JRBtnNets.JRBtnNet.TextoOrientacion.Exterior
        JrBtnNet14.TextoOrwide = CType(0, Short)
        JrBtnNet14.UpDownEfect = JRBtnNets.JRBtnNet.UpDownConstants.Ninguno
        JrBtnNet14.Value = False
        '
        'Rest
        '
        AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(520, 242)
        Controls.Add(JrBtnNet14)
        Controls.Add(JrBtnNet1)
        Controls.Add(Text13)
        Controls.Add(Command1)
        Controls.Add(Command25)
        Controls.Add(Command22)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        MinimizeBox = False
        Name = "Rest"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Restaurar Back Up"
        ResumeLayout(False)
        PerformLayout()

    End Sub
#End Region

End Class
