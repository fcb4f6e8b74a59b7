Imports System.Drawing.Printing

Public Class ComercioTests

    ''' <summary>The dark pixels of the first page that one of FormManager's prints draws, from
    ''' the top down to alto, in the left half of the page or, with derecha, the right half.</summary>
    Private Shared Function Oscuros(impresion As Func(Of Global.EventosNet.FormManager, PrintDocument), Optional alto As Integer = 120, Optional derecha As Boolean = False) As Integer
        Global.EventosNet.inicio.IDEvento = 1
        Using f As New Global.EventosNet.FormManager
            f.Show()
            Application.RaiseIdle(EventArgs.Empty)
            Dim vista As New PreviewPrintController
            Dim documento = impresion(f)
            documento.PrintController = vista
            documento.Print()
            Dim pagina = CType(vista.GetPreviewPageInfo()(0).Image, Bitmap)
            Dim cuenta = 0
            For x = If(derecha, pagina.Width \ 2, 0) To If(derecha, pagina.Width - 1, pagina.Width \ 2) Step 2
                For y = 0 To Math.Min(alto, pagina.Height - 1) Step 2
                    If pagina.GetPixel(x, y).GetBrightness() < 0.5 Then cuenta += 1
                Next
            Next
            Return cuenta
        End Using
    End Function

    Private Shared Function CabeceraDelInforme() As Integer
        Return Oscuros(Function(f) f.ImprimirInforme)
    End Function

    ''' <summary>How many print jobs CUPS has completed.</summary>
    Private Shared Function Trabajos() As Integer
        Dim lpstat = Programa.Ejecutar("lpstat", "-W completed -o")
        Dim salida As String = lpstat.StandardOutput.ReadToEnd()
        lpstat.WaitForExit()
        Return salida.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    <Fact>
    Public Sub ConLaConfiguracionNuevaImprimeYElLogoGuardadoLlegaAlInforme()
        Programa.BorrarRegistro()
        Global.EventosNet.My.Settings.Reset()
        Using p As New Programa()
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Lopez"},
                             {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Fecha Evento", Now.Date})
            ' No logo saved yet: the three prints draw their pages, the report its page number at
            ' the right of the printable area.
            Dim sinLogo = CabeceraDelInforme()
            Assert.True(Oscuros(Function(f) f.ImprimirInforme, 120, True) > 0)
            Assert.True(Oscuros(Function(f) f.ImprimirRecibo, 2000) > 0)
            Assert.True(Oscuros(Function(f) f.ImprimirNota, 2000) > 0)
            p.Usar(Of Global.EventosNet.ConfiguracionComercio)(p.Ventana.ConfiguracionComercioItem,
                                                               Sub(c)
                                                                   c.Logo.Text = "Salon Luna"
                                                                   c.Button3.PerformClick()
                                                               End Sub)
            Assert.Contains("¡Logo Guardado!", p.Mensajes)
            Assert.Equal("Salon Luna", Global.EventosNet.My.Settings.Logo)
            Assert.True(CabeceraDelInforme() > sinLogo + 50)

            ' The report's preview, then its print, which reaches the printer.
            Dim antes = Trabajos()
            p.Responder = Function(d)
                              If TypeOf d Is PrintPreviewDialog Then d.Close() : Return True
                              If d.AcceptButton Is Nothing Then Return False
                              d.AcceptButton.PerformClick()
                              Return True
                          End Function
            Using f As New Global.EventosNet.FormManager
                f.Show()
                Application.RaiseIdle(EventArgs.Empty)
                f.Button8.PerformClick()
                f.Button6.PerformClick()
            End Using
            p.Esperar(Function() Trabajos() > antes, 30)
            Assert.Equal(antes + 1, Trabajos())
        End Using
    End Sub
End Class
