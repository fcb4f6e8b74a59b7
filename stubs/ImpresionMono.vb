Imports System.Drawing.Printing
Imports System.Reflection

' Stand-in for what Mono's printing leaves out, so that the forms' prints come out as on Windows:
' - PageSettings.PrintableArea is never filled ({0,0,0,0}); on Windows it is the page less the
'   printer's unprintable edge, on which the prints centre their lines and break their pages. Each
'   page's settings are given it as the document asks for them.
' - A printer's page is drawn in points whatever its PageUnit and PageScale, where Windows draws it
'   in hundredths of an inch, the unit of the page's bounds and of Font.GetHeight: the page came out
'   1.39 times too large, its right side off the paper. Each document prints through Impresora,
'   which scales the page to that unit; only a transform reaches the drawing, so the text, sized
'   in points, is scaled with it, to 72 % of its size on Windows.
' - PrintPreviewDialog leaves its own preview controller on the document, so a later Print goes to
'   the preview; on Windows the document gets its controller back.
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
            End If
        Next
    End Sub

    Private Sub Pagina(sender As Object, e As QueryPageSettingsEventArgs)
        Dim hoja = e.PageSettings.PaperSize, x = e.PageSettings.HardMarginX, y = e.PageSettings.HardMarginY
        Dim ancho = If(e.PageSettings.Landscape, hoja.Height, hoja.Width), alto = If(e.PageSettings.Landscape, hoja.Width, hoja.Height)
        AreaImprimible.SetValue(e.PageSettings, New RectangleF(x, y, ancho - 2 * x, alto - 2 * y))
    End Sub

    ''' <summary>Mono's printer, its pages in hundredths of an inch.</summary>
    Private Class Impresora
        Inherits PrintController
        Private ReadOnly Estandar As New StandardPrintController

        Public Overrides Sub OnStartPrint(document As PrintDocument, e As PrintEventArgs)
            Estandar.OnStartPrint(document, e)
        End Sub

        Public Overrides Function OnStartPage(document As PrintDocument, e As PrintPageEventArgs) As Graphics
            Dim hoja = Estandar.OnStartPage(document, e)
            hoja.ResetTransform()
            hoja.ScaleTransform(0.72F, 0.72F)
            Return hoja
        End Function

        Public Overrides Sub OnEndPage(document As PrintDocument, e As PrintPageEventArgs)
            Estandar.OnEndPage(document, e)
        End Sub

        Public Overrides Sub OnEndPrint(document As PrintDocument, e As PrintEventArgs)
            Estandar.OnEndPrint(document, e)
        End Sub
    End Class
End Module
