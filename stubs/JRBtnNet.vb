' Stand-in for JRBtnNets.JRBtnNet, the maker's own button control, which can't be had here.
' Written from its callers: the properties and enums the designers set, the text (Texto) painted
' in its font and colour over the button's colours, and Click raised as a button's.
Imports System.ComponentModel

Namespace JRBtnNets
    Public Class JRBtnNet
        Inherits Button

        Public Enum AparienciaConstants
            Boton
            Botón_redondo
            Formulario
            _2D
            nj3D
            Normal_Fix
            Flat1
            Puntero_a_Mano
            OBuranet
            b3D
            Grafico
            jrxawPlanoWindows
            Tridimensional
            LED
            Ninguno
            cFlat
            ebn3D
            Plana
            jnPlano
            jnEstandard
            [Out]
            Flat
            Agua
            Tradicional
        End Enum
        Public Enum BordeTipo
            Solid
            Solido
            Lineal
            nSólido
            BordeDoble
            bSólido
            S2D
            Sólido
            UnaLinea
            TCUAD
            jrxLineaSencilla
            cSolido
            Normal
            BordeContinuo
            eshExtraEdge
            jnLinea
            Diagonal
        End Enum
        Public Enum BorderConstants
            Biselado
            Biselado_externo
            No_Redondeado
            CoordenadasPixel
            nIZQUIERDO_ARRIBA
            nobisel
            MiddleBord
            Bisel_Dos_Colores
            OFlatBorder3D
            JRBorder
            None
            JNoBord
            jrxMeset
            Borde
            No
            [On]
            cNormal
            jrFlat
            BorderSimple
            ebnNoBorder
            Recto
            jnNinguno
            Default_Renamed
            Plano
        End Enum
        Public Enum DrawFocusConst
            DrawFoco_None
            Cuadrado
            Discontinuo
            nSIN_DIBUJO
            DrawInLess3D
            Default_Renamed
            Si
            OTextAndFocus
            NoDrawFocus
            NoCuadrado
            FocusRect
            jrxLineaDiscontinua
            No
            Todos
            cSuavizadoDot
            cLineasSuavizadoDot
            jrShown
            DrawFocusOFF
            ebnNoFocusRect
            [False]
            jnValorPorDefecto
            Inside
            Punteada
        End Enum
        Public Enum Fade
            FULL
            FULL_MESET
            C_Vertical
            Vertical_Down
            nSIN
            ForeColor3
            ClapDown
            Horizontal
            OGradFluente
            FadeLU
            NorteSur
            jBiseladoV
            jrxGardienRectCentro
            Ambos
            Fondo
            cFadeVertical
            cFadeVertical2
            [Nothing]
            Lineal_Vertical1
            ebnFadeToBottom
            FormaDiagonal
            jnRight
            jnNone
            Transp_Vert_Dos_Colores
            Vert_Dos_Colores_n1_reversa
            Rotacion
            Normal
        End Enum
        Public Enum FuncConstants
            Func_None
            Func_Action
            No_UpDown
            Ninguna
            FUNC_NORMAL
            ShapeNormal
            dcNormal
            Presionado_No_Presionado
            OfButton
            BtnNormal
            Ninguno
            Normal
            jrxBoton
            NoFuncion
            cSinFuncion
            jrAcción
            ModoPush
            ebnNone
            jnBoton
            CerrarForm
            Pulsado
        End Enum
        Public Enum HatchTipo
            None
            Diagonal_Arriba_2
            backward_diagonal
            nHueco
            Esferico
            DiagonalBrick
            Diagonal_3
            HBackwardDiagonal
            Diagonal
            Esfera
            HT03
            jrxHatchBigLadrillo1
            Cross
            cBDiagonal
            Sombreado_Diagonal_Grande_Hacia_Adelante
            DiagonalCruz
            eshHatchEllipse
            DShdHorizontal
            jnCross
            BackwardDiagonal
            Dotted_Diamond
        End Enum
        Public Enum ShapeTipoConstants
            Shape_Rect
            Rectangulo
            Rectángulo
            nSin_dibujo
            sRectángulo
            Caja_Zombi
            OVacio
            sNinguno
            SRectang
            jrxRectangulo
            cEsquinasRedondeadas
            Circle
            CuadradoRedondo_Grado
            eshEllipse
            Rectangle
            jnRectangulo
            [Object]
        End Enum
        Public Enum ShapeXConstants
            Shape_Cen
            Centrado
            Centro
            nIZQUIERDA
            ShapeCenter
            Outside
            OAlignCenter
            HCenter
            AlinearTextoShape
            SCenterImg
            jrxCentroX
            Derecha
            cXShapeCenter
            jrOverful
            Centrado_X
            eshCenter
            SCentro
            jnCentro
            [Right]
        End Enum
        Public Enum ShapeYConstants
            Shape_Med
            Centrado
            Centro
            nCENTRO
            ShapeCenter
            Outside
            OAlignMiddle
            VCenter
            AlinearTextoShape
            SCenterImg
            jrxCentroY
            Abajo
            cYShapeCenter
            jrInsideUp
            Centrado_Y
            eshCenter
            SCentro
            jnMedio
            Down
        End Enum
        Public Enum TextConstants
            Text3d_All
            TextoShadowBlancoFondo
            Bisel
            n3D_BLANCO_RAISED
            simetrico3DmasCorto
            SombraBiselConst
            Si_2
            ON_3DRestar
            Profunda
            Plano
            TDelievTF
            jrxNavi3
            OutHundir
            NoOutNoHundir
            cBiselLeve
            cBiselExterior
            jrRaised
            Rebose_Int_Simétrico
            e3D3
            Hundido2
            jn3DTotalConGradiente
            Three_Down_Dos_Colores
            Invertido
        End Enum
        Public Enum TextXConstants
            Cen
            TextXCentrado
            _3Izquierda
            nIZQUIERDA
            TextoCentro
            Centro_a_Centro
            OTxtAlignCenter
            Center
            A_Centro
            XCentrado
            jrxCentroX
            [Left]
            [Right]
            left2
            cCentroX
            jrLeftTextOut
            etxCenter
            SCentro
            jnCentro
            Centro
        End Enum
        Public Enum TextYConstants
            Med
            TextYCentrado
            _3Arriba
            nCENTRO
            TextCentro
            TextoCentro
            Centro_a_Centro
            OTxtAlignMiddle
            Middle
            A_Centro
            YCentrado
            jrxCentroY
            Top
            Centrar
            cCentroY
            jrInsideDown
            etxMiddle
            SCentro
            jnMedio
            Bottom
            Centro
        End Enum
        Public Enum TextoOrientacion
            Horz
            Vert
            APaisaje_0_grados_text
            Normal
            nHORIZONTAL
            Horizontal
            NoOrientado
            Izquierda_a_derecha
            ONormal
            TNORM
            jrxHorizontal
            Subir
            cEnfrentado
            ebnNoOrientated
            Exterior
            jnHorizontal
        End Enum
        Public Enum UpDownConstants
            ApagadoAlPresionar
            Apagado
            Automatico
            Cuadrado_Hundido_14
            DownEfect
            nSHAPE
            BiselDownPic1
            toldUpDn
            UpDown_Test
            OButtonGradientUP3D
            DetOffImg
            Wireframe
            jrDwn
            jrxArribaMoverCapaHaciaAdelante
            UpDown
            UpNo
            cAltoPar
            cHundido
            jrNoAction
            UpDown_FadeDarkness
            ebnNoEffect
            Ninguno
            jnArriba
            jnVariable
            Sin_Efecto
            Up_Down
            Flotando
        End Enum

        Private _texto As String = ""
        Private _textoColor As Color = Color.Black
        Private _textoFont As Font
        Private _botonColor1 As Color = SystemColors.Control

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>The text the button shows; the forms write labels and figures into it.</summary>
        Public Property Texto As String
            Get
                Return _texto
            End Get
            Set(value As String)
                _texto = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property TextoColor As Color
            Get
                Return _textoColor
            End Get
            Set(value As Color)
                _textoColor = value
                Invalidate()
            End Set
        End Property

        Public Property TextoFont As Font
            Get
                Return If(_textoFont, Font)
            End Get
            Set(value As Font)
                _textoFont = value
                Invalidate()
            End Set
        End Property

        Public Property BotonColor1 As Color
            Get
                Return _botonColor1
            End Get
            Set(value As Color)
                _botonColor1 = value
                Invalidate()
            End Set
        End Property

        Public Property BotonColor2 As Color
        Public Property BotonColor3 As Color
        Public Property BotonColorFondo As Color
        Public Property Apariencia As AparienciaConstants
        Public Property BordeEsquinaMixto As Boolean
        Public Property BotRedondeo As Short
        Public Property BotonBisel As Short
        Public Property BotonBorde As BorderConstants
        Public Property BotonBordeBisel As Short
        Public Property BotonBordeMeseta As Short
        Public Property BotonGradiente As Fade
        Public Property DrawFocus As DrawFocusConst
        Public Property Función As FuncConstants
        Public Property SelectColor As Color
        Public Property SelectGrupo As Byte
        Public Property ShapeAlignX As ShapeXConstants
        Public Property ShapeAlignY As ShapeYConstants
        Public Property ShapeAlto As Short
        Public Property ShapeAncho As Short
        Public Property ShapeBorde As Short
        Public Property ShapeBordeColor As Color
        Public Property ShapeBordeTipo As BordeTipo
        Public Property ShapeColor As Color
        Public Property ShapeHatchTipo As HatchTipo
        Public Property ShapeTipo As ShapeTipoConstants
        Public Property T3D As TextConstants
        Public Property T3DBisel As Short
        Public Property T3DColorBisel As Color
        Public Property T3DProfSombra As Short
        Public Property T3DSombraColor1 As Color
        Public Property T3DSombraColor2 As Color
        Public Property TextAlignX As TextXConstants
        Public Property TextAlignY As TextYConstants
        Public Property TextoFadeX As Short
        Public Property TextoFadeY As Short
        Public Property TextoOrientado As TextoOrientacion
        Public Property TextoOrwide As Short
        Public Property UpDownEfect As UpDownConstants
        Public Property Value As Boolean

        ''' <summary>
        ''' Button's own painting is never called, so its Text, Image, FlatStyle look and focus
        ''' rectangle never show. Only Texto is drawn, centred and wrapped, over a plain fill of
        ''' BotonColor1 inside a one-pixel ControlDark border, and in GrayText while the button is
        ''' disabled.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As Rectangle = ClientRectangle
            Using fondo As New SolidBrush(_botonColor1)
                e.Graphics.FillRectangle(fondo, r)
            End Using
            ControlPaint.DrawBorder(e.Graphics, r, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            Dim flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
            TextRenderer.DrawText(e.Graphics, _texto, TextoFont, r, If(Enabled, _textoColor, SystemColors.GrayText), flags)
        End Sub
    End Class
End Namespace
