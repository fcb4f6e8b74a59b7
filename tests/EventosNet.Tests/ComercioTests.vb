Imports System.Drawing.Printing

Public Class ComercioTests

    ''' <summary>The dark pixels of the first page that one of FormManager's prints draws, from
    ''' the top down to alto.</summary>
    Private Shared Function Oscuros(impresion As Func(Of Global.EventosNet.FormManager, PrintDocument), Optional alto As Integer = 120) As Integer
        Global.EventosNet.inicio.IDEvento = 1
        Using f As New Global.EventosNet.FormManager
            f.Show()
            Dim vista As New PreviewPrintController
            Dim documento = impresion(f)
            documento.PrintController = vista
            documento.Print()
            Dim pagina = CType(vista.GetPreviewPageInfo()(0).Image, Bitmap)
            Dim cuenta = 0
            For x = 0 To pagina.Width \ 2 Step 2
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

    <Fact>
    Public Sub ElLogoGuardadoLlegaAlInforme()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Programa.Sembrar({"Clientes", "Id Cliente", 1, "Apellido", "Lopez"},
                             {"Eventos", "Id Evento", 1, "Id Cliente", 1, "Fecha Evento", Now.Date})
            Dim guardar = Sub(texto As String) p.Usar(Of Global.EventosNet.ConfiguracionComercio)(p.Ventana.ConfiguracionComercioItem,
                                                  Sub(c)
                                                      c.Logo.Text = texto
                                                      c.Button3.PerformClick()
                                                  End Sub)
            guardar("")
            Dim sinLogo = CabeceraDelInforme()
            guardar("Salon Luna")
            Assert.Contains("¡Logo Guardado!", p.Mensajes)
            Assert.Equal("Salon Luna", Global.EventosNet.My.Settings.Logo)
            Assert.True(CabeceraDelInforme() > sinLogo + 50)
            ' The receipt and the kitchen order draw their pages too.
            Assert.True(Oscuros(Function(f) f.ImprimirRecibo, 2000) > 0)
            Assert.True(Oscuros(Function(f) f.ImprimirNota, 2000) > 0)
        End Using
    End Sub
End Class
