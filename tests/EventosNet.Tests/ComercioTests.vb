Imports System.Drawing.Printing

Public Class ComercioTests

    ''' <summary>The first page that one of FormManager's prints draws for event 1, previewed.</summary>
    Private Shared Function Pagina(impresion As Func(Of Global.EventosNet.FormManager, PrintDocument)) As Bitmap
        ' Set before the form is created and shown, so the prints below are made for event 1.
        Global.EventosNet.inicio.IDEvento = 1
        Using f As New Global.EventosNet.FormManager
            f.Show()
            ' Raising Idle runs the program's idle handlers as a message loop would, before
            ' anything is printed.
            Application.RaiseIdle(EventArgs.Empty)
            ' The preview controller keeps each page as an image instead of sending it to a
            ' printer; the first page's image is returned.
            Dim vista As New PreviewPrintController
            Dim documento = impresion(f)
            documento.PrintController = vista
            documento.Print()
            Return CType(vista.GetPreviewPageInfo()(0).Image, Bitmap)
        End Using
    End Function

    ''' <summary>The dark pixels of the first page that one of FormManager's prints draws, from
    ''' the top down to alto, in the left half of the page or, with derecha, the right half.</summary>
    Private Shared Function Oscuros(impresion As Func(Of Global.EventosNet.FormManager, PrintDocument), Optional alto As Integer = 120, Optional derecha As Boolean = False) As Integer
        Dim hoja = Pagina(impresion)
        Dim cuenta = 0
        ' Samples every second pixel in each direction. On a page 850 wide, the left half takes x
        ' = 0 to 424, which is 213 columns, and alto 120 gives 61 rows; a sample counts when its
        ' brightness is below 0.5.
        For x = If(derecha, hoja.Width \ 2, 0) To If(derecha, hoja.Width - 1, hoja.Width \ 2) Step 2
            For y = 0 To Math.Min(alto, hoja.Height - 1) Step 2
                If hoja.GetPixel(x, y).GetBrightness() < 0.5 Then cuenta += 1
            Next
        Next
        Return cuenta
    End Function

    ''' <summary>The lines of text of the report's first page in the column of the payments' amounts.</summary>
    Private Shared Function RenglonesDePagos() As Integer
        Dim hoja = Pagina(Function(f) f.ImprimirInforme)
        Dim renglones = 0, anterior = False
        For y = 0 To hoja.Height - 1
            Dim fila = y
            ' A row is dark when any of the 45 pixels from x = 495 to 539 is dark; each run of
            ' dark rows that begins after a light one counts as one line of text.
            Dim oscuro = Enumerable.Range(495, 45).Any(Function(x) hoja.GetPixel(x, fila).GetBrightness() < 0.5)
            If oscuro AndAlso Not anterior Then renglones += 1
            anterior = oscuro
        Next
        Return renglones
    End Function

    Private Shared Function CabeceraDelInforme() As Integer
        ' Dark samples in the top 120 rows of the report's left half, which the saved logo must
        ' add to.
        Return Oscuros(Function(f) f.ImprimirInforme)
    End Function

    <Fact>
    Public Sub ConLaConfiguracionNuevaImprimeYElLogoGuardadoLlegaAlInforme()
        Programa.BorrarRegistro()
        ' Reset brings the settings, Logo among them, back to their defaults.
        Global.EventosNet.My.Settings.Reset()
        Using p As New Programa()
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Lopez"},
                             {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Fecha Evento", Now.Date})
            ' No logo saved yet: the three prints draw their pages, the report its page number at
            ' the right of the printable area.
            Dim sinLogo = CabeceraDelInforme()
            ' Right half of the first 120 rows, where the page number is drawn.
            Assert.True(Oscuros(Function(f) f.ImprimirInforme, 120, True) > 0)
            ' Alto 2000 samples far down the page, so any drawing on it counts.
            Assert.True(Oscuros(Function(f) f.ImprimirRecibo, 2000) > 0)
            Assert.True(Oscuros(Function(f) f.ImprimirNota, 2000) > 0)
            p.Usar(Of Global.EventosNet.ConfiguracionComercio)(p.Ventana.ConfiguracionComercioItem,
                                                               Sub(c)
                                                                   c.Logo.Text = "Salon Luna"
                                                                   c.Button3.PerformClick()
                                                               End Sub)
            Assert.Contains("¡Logo Guardado!", p.Mensajes)
            Assert.Equal("Salon Luna", Global.EventosNet.My.Settings.Logo)
            ' The saved text must add more than 50 dark samples to the report's header.
            Assert.True(CabeceraDelInforme() > sinLogo + 50)

            ' The report's preview, then its print, which reaches the printer.
            Dim antes = Programa.Trabajos()
            ' Closes the preview dialog and presses the accept button of any other dialog that has
            ' one; forms without one are left alone.
            p.Responder = Function(d)
                              If TypeOf d Is PrintPreviewDialog Then d.Close() : Return True
                              If d.AcceptButton Is Nothing Then Return False
                              d.AcceptButton.PerformClick()
                              Return True
                          End Function
            Using f As New Global.EventosNet.FormManager
                f.Show()
                Application.RaiseIdle(EventArgs.Empty)
                ' Button8 opens the preview, which the responder closes, and Button6 prints.
                f.Button8.PerformClick()
                f.Button6.PerformClick()
            End Using
            ' Waits, with a limit of 30, for the count of print jobs to rise; exactly one new job
            ' is expected.
            p.Esperar(Function() Programa.Trabajos() > antes, 30)
            Assert.Equal(antes + 1, Programa.Trabajos())

            ' The preview's own print button prints the report from the top of the page.
            Using f As New Global.EventosNet.FormManager
                f.Show()
                Application.RaiseIdle(EventArgs.Empty)
                ' The page that Impreso returns is checked after the preview's first toolbar
                ' button is clicked 5 pixels inside its corner.
                Using hoja = p.Impreso(Sub()
                                           p.Responder = Function(d)
                                                             Dim barra = d.Controls.OfType(Of ToolBar)().First()
                                                             p.Clic(barra, barra.Buttons(0).Rectangle.Location + New Size(5, 5))
                                                             d.Close()
                                                             Return True
                                                         End Function
                                           f.Button8.PerformClick()
                                       End Sub)
                    ' Some pixel in the first 100 rows must be dark, so the print does not start
                    ' lower down the page.
                    Assert.Contains(Enumerable.Range(0, 100), Function(y) Enumerable.Range(0, hoja.Width).Any(Function(x) hoja.GetPixel(x, y).GetBrightness() < 0.5))
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>Client 1, its event 1 today and the event's payment 1 of 500.</summary>
    Private Shared Sub UnEventoConUnPago()
        Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Lopez"},
                         {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Fecha Evento", Now.Date},
                         {"Pagos", "Id Pago", 1, "Id Evento", 1, "Fecha Pago", Now, "Pago", 500D})
    End Sub

    <Fact>
    Public Sub ElInformeListaCadaPagoUnaVez()
        Programa.BorrarRegistro()
        Using p As New Programa()
            UnEventoConUnPago()
            ' A second payment of 700 must add exactly one line to the amounts column.
            Dim conUno = RenglonesDePagos()
            Programa.Sembrar({"Pagos", "Id Pago", 2, "Id Evento", 1, "Fecha Pago", Now, "Pago", 700D})
            Assert.Equal(conUno + 1, RenglonesDePagos())
        End Using
    End Sub

    <Fact>
    Public Sub ElReciboLlegaALaImpresoraConSuLineaRojaDeLadoALado()
        Programa.BorrarRegistro()
        Using p As New Programa()
            UnEventoConUnPago()
            Global.EventosNet.inicio.IDEvento = 1
            Using f As New Global.EventosNet.FormManager, hoja = p.Impreso(
                Sub()
                    f.Show()
                    Application.RaiseIdle(EventArgs.Empty)
                    f.Button1.PerformClick()
                End Sub)
                ' The most red pixels found in any single row, where red means R above 200 with G
                ' and B below 100.
                Dim rojos = Enumerable.Range(0, hoja.Height).Max(Function(y) Enumerable.Range(0, hoja.Width).Count(
                    Function(x)
                        Dim c = hoja.GetPixel(x, y)
                        Return c.R > 200 AndAlso c.G < 100 AndAlso c.B < 100
                    End Function))
                ' On a page 850 wide, one row needs more than 807.5 red pixels, that is at least
                ' 808.
                Assert.True(rojos > hoja.Width * 0.95, $"{rojos} of {hoja.Width}")
            End Using
            ' The last payment, the one the receipt writes in words, has cents.
            Programa.Sembrar({"Pagos", "Id Pago", 2, "Id Evento", 1, "Fecha Pago", Now, "Pago", 1500.5D})
            ' With 1500.5 now the last payment, the receipt must still draw dark pixels at its
            ' top.
            Assert.True(Oscuros(Function(f) f.ImprimirRecibo) > 0)
        End Using
    End Sub
End Class
