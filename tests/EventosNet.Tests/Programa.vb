Imports System.Reflection
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as its start does, on a blank database, and answers the dialogs it opens:
''' each open modal window is handed to Responder, and message boxes are answered with Respuesta
''' after their text is kept in Mensajes.
''' </summary>
Public Class Programa
    Implements IDisposable

    Public Shared ReadOnly Carpeta As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
    Public ReadOnly Mensajes As New List(Of String)
    Public ReadOnly Errores As New List(Of String)
    Public Property Respuesta As DialogResult = DialogResult.OK
    Public Property Responder As Func(Of Form, Boolean) = Function(f) False
    Public ReadOnly Ventana As Global.EventosNet.Principal
    Private ReadOnly Atendidos As New HashSet(Of Form)
    Private WithEvents Reloj As New Timer With {.Interval = 50}

    ''' <summary>Opens Principal on a blank database with the registry sections cleared, the
    ''' login answered as administrator with the given password.</summary>
    Public Sub New(Optional clave As String = "", Optional nuevaBase As Boolean = True)
        If nuevaBase Then File.Copy(Path.Combine(Carpeta, "Vacia.accdb"), Path.Combine(Carpeta, "Eventos.accdb"), True)
        Reloj.Start()
        Dim intentos As Integer = 0
        
        Responder = Function(f)
                        Dim login = TryCast(f, Global.EventosNet.FrmLogin)
                        If login Is Nothing Then Return False
                        If intentos > 0 Then login.cmdCancel.PerformClick() : Return True
                        intentos += 1
                        login.txtPassword.Text = clave
                        login.cmdOK.PerformClick()
                        Return False
                    End Function
        Global.EventosNet.inicio.ModoAdministrador = False
        Ventana = Global.EventosNet.My.Forms.Principal
        Ventana.Show()
        Application.DoEvents()
        Application.RaiseIdle(EventArgs.Empty)
        Responder = Function(f) False
    End Sub

    Public Shared Sub BorrarRegistro()
        For Each seccion In {"EventosNet", "ENCfg"}
            Try
                DeleteSetting(seccion)
            Catch
            End Try
        Next
        Global.EventosNet.My.Settings.A0001 = ""
        Global.EventosNet.My.Settings.A0002 = ""
        Global.EventosNet.My.Settings.Save()
    End Sub

    Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Mensajes.Add(CStr(campo?.GetValue(f)))
                f.DialogResult = Respuesta
            ElseIf f.Modal AndAlso Atendidos.Add(f) Then
                ' Answered from the message loop, not from this tick, so that the ticks go on
                ' answering what the answer opens.
                f.BeginInvoke(Sub() Atender(f))
            End If
        Next
    End Sub

    ''' <summary>Saves rows through the program's data set and table adapters: each row is the
    ''' table's name followed by column and value pairs.</summary>
    Public Shared Sub Sembrar(ParamArray filas As Object()())
        Dim ds As New Global.EventosNet.EventosDataSet
        For Each fila In filas
            Dim r = ds.Tables(CStr(fila(0))).NewRow()
            For i = 1 To fila.Length - 1 Step 2
                r(CStr(fila(i))) = fila(i + 1)
            Next
            ds.Tables(CStr(fila(0))).Rows.Add(r)
        Next
        Dim m As New Global.EventosNet.EventosDataSetTableAdapters.TableAdapterManager With {
            .ClientesTableAdapter = New Global.EventosNet.EventosDataSetTableAdapters.ClientesTableAdapter,
            .EventosTableAdapter = New Global.EventosNet.EventosDataSetTableAdapters.EventosTableAdapter,
            .PagosTableAdapter = New Global.EventosNet.EventosDataSetTableAdapters.PagosTableAdapter}
        m.UpdateAll(ds)
    End Sub

    ''' <summary>A click on the item as the mouse gives it, Click then MouseUp, without the mouse
    ''' (used where a dialog opened by a click holds the pointer).</summary>
    Public Shared Sub Pulsar(item As ToolStripItem)
        item.PerformClick()
        GetType(ToolStripItem).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    ''' <summary>How many clients the database holds, read through the program's adapter.</summary>
    Public Shared Function Clientes() As Integer
        Dim ds As New Global.EventosNet.EventosDataSet
        Return New Global.EventosNet.EventosDataSetTableAdapters.ClientesTableAdapter().Fill(ds.Clientes)
    End Function

    ''' <summary>Clicks the control at the point with the mouse, as a user would.</summary>
    Public Sub Clic(control As Control, punto As Point)
        Mover(control.PointToScreen(punto))
    End Sub

    ''' <summary>Clicks the item with the mouse, as a user would (xdotool on the display).</summary>
    Public Sub Clic(item As ToolStripItem)
        Mover(item.Owner.PointToScreen(New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2)))
    End Sub

    Private Sub Mover(centro As Point)
        ' The window is drawn and placed before the mouse goes to it.
        Dim listo = Now.AddMilliseconds(300)
        Esperar(Function() Now > listo)
        Teclas($"mousemove {centro.X} {centro.Y} click 1")
    End Sub

    ''' <summary>Runs xdotool on the display, as a user's keys or mouse ("type 2000", "key Up"),
    ''' and lets the program take what it did.</summary>
    Public Sub Teclas(argumentos As String)
        Dim xdotool = Ejecutar("xdotool", argumentos)
        Esperar(Function() xdotool.HasExited)
        For i = 1 To 20
            Application.RaiseIdle(EventArgs.Empty)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Opens the dialog of type T from the menu item and hands it to trabajo; then it
    ''' is closed if trabajo left it open.</summary>
    Public Sub Usar(Of T As Form)(item As ToolStripMenuItem, trabajo As Action(Of T), Optional segundos As Integer = 10)
        Dim hecho = False
        Responder = Function(f)
                        If Not TypeOf f Is T Then Return False
                        trabajo(CType(f, T))
                        If f.Visible Then f.Close()
                        hecho = True
                        Return True
                    End Function
        item.PerformClick()
        Esperar(Function() hecho, segundos)
    End Sub

    ''' <summary>A failure while answering closes the dialog and is kept in Errores.</summary>
    Private Sub Atender(f As Form)
        Try
            AddHandler f.FormClosed, Sub() Atendidos.Remove(f)
            If Not Responder.Invoke(f) Then Atendidos.Remove(f)
        Catch ex As Exception
            Errores.Add(ex.ToString())
            f.Close()
        End Try
    End Sub

    ''' <summary>Waits, answering dialogs, until the condition holds.</summary>
    Public Sub Esperar(condicion As Func(Of Boolean), Optional segundos As Integer = 10)
        Dim fin = Now.AddSeconds(segundos)
        While Not condicion() AndAlso Now < fin
            Application.RaiseIdle(EventArgs.Empty)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Starts a program of this machine. The name Process is the program's own stand-in
    ''' (stubs/Process.vb), so the framework's is reached through ProcessStartInfo's assembly.</summary>
    Public Shared Function Ejecutar(programa As String, argumentos As String, Optional carpeta As String = "") As Object
        Dim arranque As New ProcessStartInfo(programa, argumentos) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True, .WorkingDirectory = carpeta}
        Return GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process").GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {arranque})
    End Function

    ''' <summary>A new empty folder under the temporary folder, its name starting with prefijo.</summary>
    Public Shared Function CarpetaNueva(prefijo As String) As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), prefijo & Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>What the program hands to xdg-open from now on: an xdg-open of the test's own, first
    ''' on PATH, writes each link it is given to the file whose path this returns.</summary>
    Public Shared Function Enlaces() As String
        Dim carpetaXdg = CarpetaNueva("xdg")
        Dim archivo = Path.Combine(carpetaXdg, "enlaces.txt")
        File.WriteAllText(Path.Combine(carpetaXdg, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s\n' ""$1"" >> " & archivo & vbLf)
        Ejecutar("chmod", "+x " & Path.Combine(carpetaXdg, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", carpetaXdg & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return archivo
    End Function

    ''' <summary>How many print jobs CUPS has completed.</summary>
    Public Shared Function Trabajos() As Integer
        Dim lpstat = Ejecutar("lpstat", "-W completed -o")
        Dim salida As String = lpstat.StandardOutput.ReadToEnd()
        lpstat.WaitForExit()
        Return salida.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    ''' <summary>Runs imprimir, accepting the dialogs it opens with a click, and gives back the page of the PDF that
    ''' the README's printer writes of it, as a picture at 50 dots per inch.</summary>
    Public Function Impreso(imprimir As Action, Optional pagina As Integer = 1) As Bitmap
        Dim carpetaPdf = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim previos = If(Directory.Exists(carpetaPdf), Directory.GetFiles(carpetaPdf), {})
        Dim antes = Trabajos()
        Responder = Function(d)
                        Dim aceptar = TryCast(d.AcceptButton, Control)
                        If aceptar Is Nothing Then Return False
                        Clic(aceptar, New Point(5, 5))
                        Return True
                    End Function
        imprimir()
        Esperar(Function() Trabajos() > antes, 30)
        Dim pdf = Directory.GetFiles(carpetaPdf).Except(previos).Single()
        Dim png = Path.Combine(CarpetaNueva("pagina"), "pagina.png")
        Ejecutar("gs", $"-q -dNOPAUSE -dBATCH -sDEVICE=png16m -r50 -dFirstPage={pagina} -dLastPage={pagina} -sOutputFile={png} {pdf}").WaitForExit()
        Return New Bitmap(png)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Reloj.Stop()
        Assert.Equal("", String.Join(vbLf, Errores))
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
            f.Dispose()
        Next
        Global.EventosNet.inicio.dbConnection.Close()
    End Sub
End Class
