''' <summary>
''' Tests password, registration and trial handling, each test starting from a cleared registry.
''' Entra restarts the program on the kept database with a password and reports whether the login
''' granted administrator mode. That lets one test set, change and remove a password across
''' restarts. An expired trial, forced by writing an older first-run date, is watched as a separate
''' process on the display. AyudaTests covers the about, support and version dialogs, which hand
''' their links to xdg-open.
''' </summary>
Public Class LicenciaTests

    Private Shared Function Entra(clave As String) As Boolean
        ' nuevaBase:=False keeps the earlier run's database. Programa sets ModoAdministrador to
        ' False before its login and cancels any second login, so True here comes only from this
        ' password being accepted.
        Using p As New Programa(clave, nuevaBase:=False)
            Return Global.EventosNet.inicio.ModoAdministrador
        End Using
    End Function

    <Fact>
    Public Sub LaContrasenaSeHabilitaCambiaYDeshabilita()
        Programa.BorrarRegistro()
        Using p As New Programa()
            p.Usar(Of Global.EventosNet.PassFrm)(p.Ventana.PassFrmItem,
                Sub(f)
                    ' With no password set yet, the current-password box is disabled.
                    Assert.False(f.txtPassword0.Enabled)
                    f.txtPassword1.Text = "luna"
                    f.txtPassword2.Text = "luna"
                    f.cmdOK.PerformClick()
                End Sub)
            Assert.Contains("Se ha habilitado la contraseña", p.Mensajes)
        End Using
        Assert.False(Entra("sol"))
        Assert.True(Entra("luna"))
        Using p As New Programa("luna", nuevaBase:=False)
            p.Usar(Of Global.EventosNet.PassFrm)(p.Ventana.PassFrmItem,
                Sub(f)
                    ' A wrong current password is tried first and must be refused before the real
                    ' change to the new one.
                    f.txtPassword0.Text = "sol"
                    f.cmdOK.PerformClick()
                    f.txtPassword0.Text = "luna"
                    f.txtPassword1.Text = "mar"
                    f.txtPassword2.Text = "mar"
                    f.cmdOK.PerformClick()
                End Sub)
            Assert.Contains("La contraseña no es válida. Vuelva a intentarlo", p.Mensajes)
            Assert.Contains("La contraseña se ha cambiado con Éxito", p.Mensajes)
        End Using
        Assert.False(Entra("luna"))
        Using p As New Programa("mar", nuevaBase:=False)
            p.Usar(Of Global.EventosNet.PassFrm)(p.Ventana.PassFrmItem,
                Sub(f)
                    f.txtPassword0.Text = "mar"
                    ' Empty new-password fields with the right current one turn the password off,
                    ' after which an empty login enters.
                    f.txtPassword1.Text = ""
                    f.txtPassword2.Text = ""
                    f.cmdOK.PerformClick()
                End Sub)
            Assert.Contains("Se ha deshabilitado la contraseña", p.Mensajes)
        End Using
        Assert.True(Entra(""))
    End Sub

    <Fact>
    Public Sub RegistrarMuestraElCodigoRechazaUnaSerieInventadaYPideLaSerie()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Dim codigo As String = Nothing
            ' From here on, the program's xdg-open calls land in this file instead of opening
            ' anything.
            Dim enlaces = Programa.Enlaces()
            p.Usar(Of Global.EventosNet.Registrar)(p.Ventana.RegistrarItem,
                Sub(f)
                    codigo = f.Text1.Text
                    ' A serial made up by the test, which the program must reject and leave out of
                    ' the registry.
                    f.Text2.Text = "ABCDEFGHIJ"
                    f.Command1.PerformClick()
                    f.Command3.PerformClick()
                End Sub)
            Assert.NotEqual("", codigo)
            ' The request by mail carries the code.
            p.Esperar(Function() IO.File.Exists(enlaces))
            Assert.StartsWith("mailto:registro@registro-software.example?subject=", IO.File.ReadAllText(enlaces))
            Assert.Contains("&body=Mi número de identificación es: " & codigo, IO.File.ReadAllText(enlaces))
            Assert.Contains("¡El número de serie no es válido!", p.Mensajes)
            Assert.Equal("", GetSetting("EventosNet", "EN", "REG", ""))
        End Using
    End Sub

    <Fact>
    Public Sub LaPruebaVencidaAbreRegistrarYTerminaElPrograma()
        Programa.BorrarRegistro()
        Using p As New Programa()
        End Using
        ' The first run's date, stored as the program stores it, moved 100 days back.
        Dim dia = Now.AddDays(-100)
        ' Two-digit month, last two digits of the year, two-digit day: month 3 and day 5 give 03,
        ' the year's two digits, then 05.
        Dim fecha = Format(dia.Month, "00") & Format(dia.Year, "00").Substring(2, 2) & Format(dia.Day, "00")
        Global.EventosNet.Encriptador.EscribeClave0002(Global.EventosNet.Encriptador.Encript(Global.EventosNet.Encriptador.Encript(fecha, 1), 0))
        ' The expired program runs under mono as its own process rather than through Programa, so
        ' it reads the stored key at start.
        Dim proceso = Programa.Ejecutar("mono", "EventosNet.exe", Programa.Carpeta)
        Try
            Dim ventanas As String = ""
            Dim fin = Now.AddSeconds(30)
            ' Polls every half second for up to 30 seconds. While no REGISTRAR window exists,
            ' Return is sent to dismiss whatever dialog is in front.
            While Now < fin AndAlso Not ventanas.Contains("REGISTRAR")
                Threading.Thread.Sleep(500)
                Dim buscar = Programa.Ejecutar("xdotool", "search --name REGISTRAR getwindowname")
                ventanas = buscar.StandardOutput.ReadToEnd()
                buscar.WaitForExit()
                If Not ventanas.Contains("REGISTRAR") Then Programa.Ejecutar("xdotool", "key Return").WaitForExit()
            End While
            Assert.Contains("REGISTRAR", ventanas)
            Threading.Thread.Sleep(2000)
            ' Salir: Command2's centre, at 526,437 of the dialog's 587 by 519, as the dialog is scaled.
            Dim medida = Programa.Ejecutar("xdotool", "search --onlyvisible --name REGISTRAR getwindowgeometry --shell")
            Dim geometria As String = medida.StandardOutput.ReadToEnd()
            ' xdotool's shell output is KEY=value lines, turned into a dictionary of integers for
            ' WIDTH and HEIGHT.
            Dim valores = geometria.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Split("="c)).ToDictionary(Function(l) l(0), Function(l) CInt(l(1)))
            ' The point is scaled with integer division: a window 1174 wide gives 1174 × 526 \ 587
            ' = 1052.
            Programa.Ejecutar("xdotool", $"search --onlyvisible --name REGISTRAR mousemove --window %1 {valores("WIDTH") * 526 \ 587} {valores("HEIGHT") * 437 \ 519} click 1").WaitForExit()
            ' Clicking the exit button must end the program within 20 seconds; otherwise the
            ' Finally block kills it.
            Assert.True(proceso.WaitForExit(20000))
        Finally
            If Not proceso.HasExited Then proceso.Kill()
        End Try
    End Sub
End Class

Public Class AyudaTests

    <Fact>
    Public Sub AcercaDeMuestraElProgramaYSuAyuda()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Dim descripcion As String = Nothing
            p.Usar(Of Global.EventosNet.AboutBox)(p.Ventana.AboutBoxItem,
                Sub(f)
                    descripcion = f.TextBoxDescription.Text
                    ' Pressing this button raises the message box checked below, whose text
                    ' Programa keeps.
                    f.JrBtnNet2.PerformClick()
                End Sub)
            Assert.Contains("- Dirección Aplicación: " & Programa.Carpeta, descripcion)
            Assert.Contains(p.Mensajes, Function(m) m.StartsWith("Los datos del programa pueden y deben ser cargados"))
        End Using
    End Sub

    <Fact>
    Public Sub ConsultaEscribeAlSoporteYVersionesDaLaDescarga()
        Programa.BorrarRegistro()
        Using p As New Programa()
            Dim enlaces = Programa.Enlaces()
            p.Usar(Of Global.EventosNet.Consulta)(p.Ventana.ConsultaItem,
                Sub(f)
                    f.nombres.Text = "Ana Perez"
                    f.comentario.Text = "Hola"
                    f.Command3.PerformClick()
                End Sub)
            Dim version As String = Nothing
            p.Usar(Of Global.EventosNet.Versiones)(p.Ventana.VersionesItem,
                Sub(f)
                    version = f.LabelVersion.Text
                    f.Button1.PerformClick()
                End Sub)
            ' Waits for at least seven lines: the mail link comes first, and the download link,
            ' with the line feed the script adds, ends the file.
            p.Esperar(Function() IO.File.Exists(enlaces) AndAlso IO.File.ReadAllLines(enlaces).Length >= 7)
            Dim dados = IO.File.ReadAllText(enlaces)
            Assert.StartsWith("mailto:soporte@softwarehouse.example?subject=Consulta%20o%20Comentario&body=", dados)
            Assert.Contains("%20NOMBRE%3A%20Ana%20Perez", dados)
            Assert.EndsWith("http://descargas.example/EventosNet.zip" & vbLf, dados)
            Assert.Equal("Versión Actual: " & Global.EventosNet.My.Application.Info.Version.ToString, version)
            Assert.Empty(p.Mensajes)
        End Using
    End Sub
End Class
