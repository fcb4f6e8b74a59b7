Imports System.Drawing.Printing

Public Class ComercioTests

    ''' <summary>The dark pixels of the top band of the first page that FormManager's report draws.</summary>
    Private Shared Function CabeceraDelInforme() As Integer
        Global.EventosNet.inicio.IDEvento = 1
        Using f As New Global.EventosNet.FormManager
            f.Show()
            Dim vista As New PreviewPrintController
            f.ImprimirInforme.PrintController = vista
            f.ImprimirInforme.Print()
            Dim pagina = CType(vista.GetPreviewPageInfo()(0).Image, Bitmap)
            Dim oscuros = 0
            For x = 0 To pagina.Width \ 2 Step 2
                For y = 0 To 120 Step 2
                    If pagina.GetPixel(x, y).GetBrightness() < 0.5 Then oscuros += 1
                Next
            Next
            Return oscuros
        End Using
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
        End Using
    End Sub
End Class
