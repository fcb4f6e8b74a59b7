' Stand-in for System.Windows.Forms.DataVisualization.Charting, which Mono has only as an empty
' shell (its Chart throws at ChartAreas.Add). Only the members Grafico uses; it draws what it
' holds: the title, and one column per point with its label and axis label, in the point's colour.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum GradientStyle
        None
        HorizontalCenter
    End Enum

    Public Enum BorderSkinStyle
        None
        FrameTitle1
    End Enum

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property SkinStyle As BorderSkinStyle
    End Class

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Title
        Public Property Text As String
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
    End Class

    Public Class DataPoint
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
        Public Property Label As String = ""
        Public Property Color As Color = Color.Empty
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Overloads Function Add(ParamArray y As Double()) As DataPoint
            Dim punto As New DataPoint With {.YValues = y}
            Add(punto)
            Return punto
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public ReadOnly Property Points As New DataPointCollection

        ''' <summary>
        ''' Ignores both arguments, whereas the real Series stores the custom property and uses it
        ''' when drawing.
        ''' </summary>
        Public Sub SetCustomProperty(name As String, value As String)
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)

        Public Overloads Function Add(name As String) As ChartArea
            Dim area As New ChartArea With {.Name = name}
            Add(area)
            Return area
        End Function
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Public Overloads Function Add(name As String) As Series
            Dim serie As New Series With {.Name = name}
            Add(serie)
            Return serie
        End Function
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)

        Public Overloads Function Add(text As String) As Title
            Dim titulo As New Title With {.Text = text}
            Add(titulo)
            Return titulo
        End Function
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' BackGradientStyle and BorderSkin are only stored here; this OnPaint draws neither,
        ''' unlike the real Chart.
        ''' </summary>
        Public Property BackGradientStyle As GradientStyle
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Titles As New TitleCollection

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            Dim arriba As Integer = 10
            For Each titulo As Title In Titles
                g.DrawString(titulo.Text, titulo.Font, Brushes.Black, 10, arriba)
                arriba += CInt(titulo.Font.GetHeight(g)) + 4
            Next
            ' Only the first series is drawn, and ChartAreas and each series' ChartArea are
            ' ignored; the real Chart plots every series in its named area.
            If Series.Count = 0 OrElse Series(0).Points.Count = 0 Then Return
            Dim puntos As DataPointCollection = Series(0).Points
            Dim maximo As Double = Math.Max(puntos.Max(Function(p) p.YValues(0)), 1)
            Dim alto As Integer = Height - arriba - 40
            Dim ancho As Single = CSng((Width - 20) / puntos.Count)
            For i As Integer = 0 To puntos.Count - 1
                Dim p As DataPoint = puntos(i)
                Dim h As Integer = CInt(alto * Math.Max(p.YValues(0), 0) / maximo)
                Dim x As Single = 10 + i * ancho
                Dim columna As New RectangleF(x + ancho * 0.15F, arriba + 15 + alto - h, ancho * 0.7F, h)
                Using pincel As New SolidBrush(If(p.Color.IsEmpty, Color.SteelBlue, p.Color))
                    g.FillRectangle(pincel, columna)
                End Using
                g.DrawString(p.Label, Font, Brushes.Black, x, columna.Top - 15)
                g.DrawString(p.AxisLabel, Font, Brushes.Black, x, Height - 22)
            Next
        End Sub
    End Class
End Namespace
