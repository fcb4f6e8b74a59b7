Imports System.Drawing.Printing
Imports System.Reflection

' Stand-in for what Mono's printing leaves out, so that the forms' prints come out as on Windows:
' - PageSettings.PrintableArea is never filled ({0,0,0,0}); on Windows it is the page less the
'   printer's unprintable edge, on which the prints centre their lines and break their pages. Each
'   page's settings are given it as the document asks for them.
' - A printer's page draws its text in points whatever its PageUnit and PageScale, and its shapes
'   and images in its PageUnit, where Windows draws all three in hundredths of an inch, the unit of
'   the page's bounds and of Font.GetHeight: no one scale puts them together (the text came out
'   1.39 times too far, or the boxes, lines and pictures at 72 % of their place). Each document
'   prints through Impresora, which has the page drawn as the preview draws it, on a picture in
'   hundredths of an inch at three dots each, and puts the picture on the printer's page.
' - PrintPreviewDialog leaves its own preview controller on the document, so a later Print goes to
'   the preview; on Windows the document gets its controller back.
' - PrintPreviewDialog's print button only writes "do print here"; on Windows it prints the
'   document.
Friend Module ImpresionMono
    Private ReadOnly Vistos As New HashSet(Of Form)
    Private ReadOnly AreaImprimible As FieldInfo = GetType(PageSettings).GetField("printableArea", BindingFlags.NonPublic Or BindingFlags.Instance)

    Friend Sub Instalar()
        ValidacionMono.EnLaEspera(Sub(f) If Vistos.Add(f) Then Ajustar(f))
    End Sub

    ''' <summary>The form's print documents and preview dialogs, held in its fields.</summary>
    Private Sub Ajustar(f As Form)
        For Each campo In f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim valor = campo.GetValue(f)
            Dim documento = TryCast(valor, PrintDocument)
            If documento IsNot Nothing Then
                AddHandler documento.QueryPageSettings, AddressOf Pagina
                documento.PrintController = New Impresora
            End If
            Dim vista = TryCast(valor, PrintPreviewDialog)
            If vista IsNot Nothing Then
                AddHandler vista.FormClosed,
                    Sub()
                        If TypeOf vista.Document?.PrintController Is PrintControllerWithStatusDialog Then vista.Document.PrintController = New Impresora
                    End Sub
                AddHandler vista.Controls.OfType(Of ToolBar)().First().ButtonClick,
                    Sub(barra As Object, boton As ToolBarButtonClickEventArgs)
                        If Not boton.Button.Tag.Equals(0) Then Return
                        vista.Document.PrintController = New Impresora
                        vista.Document.Print()
                    End Sub
            End If
        Next
    End Sub

    Private Sub Pagina(sender As Object, e As QueryPageSettingsEventArgs)
        Dim hoja = e.PageSettings.PaperSize, x = e.PageSettings.HardMarginX, y = e.PageSettings.HardMarginY
        Dim ancho = If(e.PageSettings.Landscape, hoja.Height, hoja.Width), alto = If(e.PageSettings.Landscape, hoja.Width, hoja.Height)
        AreaImprimible.SetValue(e.PageSettings, New RectangleF(x, y, ancho - 2 * x, alto - 2 * y))
    End Sub

    ''' <summary>Mono's printer, its pages drawn on a picture in hundredths of an inch.</summary>
    Private Class Impresora
        Inherits PrintController
        Private ReadOnly Estandar As New StandardPrintController
        Private Hoja As Graphics, Imagen As Bitmap

        Public Overrides Sub OnStartPrint(document As PrintDocument, e As PrintEventArgs)
            Estandar.OnStartPrint(document, e)
        End Sub

        Public Overrides Function OnStartPage(document As PrintDocument, e As PrintPageEventArgs) As Graphics
            Hoja = Estandar.OnStartPage(document, e)
            Imagen = New Bitmap(e.PageBounds.Width * 3, e.PageBounds.Height * 3)
            Dim dibujo = Graphics.FromImage(Imagen)
            dibujo.Clear(Color.White)
            dibujo.ScaleTransform(3, 3)
            Return dibujo
        End Function

        Public Overrides Sub OnEndPage(document As PrintDocument, e As PrintPageEventArgs)
            e.Graphics.Dispose()
            Hoja.DrawImage(Imagen, e.PageBounds)
            Imagen.Dispose()
            Estandar.OnEndPage(document, e)
        End Sub

        Public Overrides Sub OnEndPrint(document As PrintDocument, e As PrintEventArgs)
            Estandar.OnEndPrint(document, e)
        End Sub
    End Class
End Module
