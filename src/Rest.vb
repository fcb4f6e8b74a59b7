Public Class Rest

    'NOTA.- Llamar con Shell no es recomendable:
    '       el programa continúa mientras se ejecuta el comando.

    'Solución: crear una función que ejecute el comando y que el programa 
    '          que lo llama espere a la finalización de esta función,
    '          consultando el proceso con llamadas a la API de Windows.

    Private Declare Function OpenProcess Lib "kernel32" (ByVal dwDesiredAccess As Integer, ByVal bInheritHandle As Integer, ByVal dwProcessId As Integer) As Integer
    Private Declare Function GetExitCodeProcess Lib "kernel32" (ByVal hProcess As Integer, ByRef lpExitCode As Integer) As Integer
    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
    Const STILL_ACTIVE As Short = &H103S
    Const PROCESS_QUERY_INFORMATION As Short = &H400S
    Const SYNCHRONIZE = &H100000
    Const WAIT_FAILED As Short = &HFFFFS
    Const WAIT_OBJECT_0 As Short = 0
    Const WAIT_ABANDONED = &H80
    Const WAIT_TIMEOUT = &H102
    Const IGNORE As Short = 0 '  Desentender de la aplicación para hacer otras operaciones

    Const INFINITE As Short = -1& '   Se detendrá el programa hasta que se ejecute el comando


    ' Constantes para la API de Windows
    'ShowWindow
    Const SW_HIDE As Short = 0          '   Oculta la ventana y activa otra ventana.
    Const SW_SHOWNORMAL As Short = 1    '   Activa y muestra una ventana. Se restaura a su tamaño y posición originales.
    Const SW_SHOWMINIMIZED As Short = 2 '   Activa la ventana tal y como aparece en la barra de tareas.
    Const SW_SHOWMAXIMIZED As Short = 3 '   Activar y mostrar una ventana en su tamaño máximo.
    Const SW_SHOWNOACTIVATE As Short = 4 '  Mostrar una ventana en su tamaño y posición más recientes.
    Const SW_SHOW As Short = 5          '   Activa la ventana actual y la muestra en su tamaño y posición actuales.
    Const SW_MINIMIZE As Short = 6      '   Minimiza la ventana especificada y activa la ventana superior siguiente.
    '   En el nivel superior son posiciones en la pantalla.
    Const SW_SHOWMINNOACTIVE As Short = 7         '   Muestra la ventana como un icono. La ventana activa permanece activa.
    Const SW_SHOWNA As Short = 8        '   Muestra la ventana en su estado actual. La ventana activa permanece activa.
    Const SW_RESTORE As Short = 9       '   Activa y muestra una ventana. Restaura si está minimizada
    '   o maximizada para su tamaño y posición originales.
    '   Mover ventanas
    Const WM_CLOSE As Short = &H10
    '   Búsquedas de ventanas
    Const GW_HWNDNEXT As Short = 2
    Const GW_OWNER As Short = 4


    ' Fin constantes API de Windows

    Private ArchivoOrigen As String
    Private ReadOnly ArchivoOrigen2 As String
    Private ArchivoDestino As String
    Private ReadOnly NombreArchivo As String
    Private Archivo As String
    Private ReadOnly Archivo2 As String
    Private ReadOnly Res As Double
    Private Compa As Boolean
    Private Function ShellAndLoop(JobToDo As String, Optional ByRef ExecMode As Object = Nothing) As Integer
        Dim Handle As Integer, RetVal As Integer


        If IsNothing(ExecMode) Then 'si no se ha suministrado ningún valor para encender la ventana llamada, 
            ExecMode = AppWinStyle.MinimizedNoFocus
        Else
            ' Values outside the AppWinStyle range 0 (Hide) to 6 (MinimizedNoFocus) fall back to
            ' MinimizedNoFocus.
            If (ExecMode < AppWinStyle.Hide) Or (ExecMode > AppWinStyle.MinimizedNoFocus) Then
                ExecMode = AppWinStyle.MinimizedNoFocus
            End If
        End If


        On Error Resume Next
        Handle = Shell(JobToDo, ExecMode)
        ' Shell errors return vbObjectError + Err.Number. For example, error 53 gives -2147221451,
        ' which keeps it apart from a normal exit code.
        If Err.Number <> 0 Then ShellAndLoop = vbObjectError + Err.Number : Exit Function ' control de errores de la llamada a Shell()

        On Error GoTo 0 ' borra cualquier error producido por la llamada a shell
        ' Shell returns a process ID, not a handle. OpenProcess turns it into a handle with query
        ' rights, which GetExitCodeProcess needs.
        Handle = OpenProcess(PROCESS_QUERY_INFORMATION, 0, Handle)

        Do ' ejecución repetitiva de un bucle que detecta cuándo el proceso ha finalizado
            Call GetExitCodeProcess(Handle, RetVal)
            ' DoEvents keeps the form painting during the wait. It also lets the user click the
            ' form's buttons again before the tool has finished.
            Application.DoEvents()
            Call Sleep(100) ' conjuntamente con application.doevents() disminuye el tiempo de proceso
        Loop Until RetVal <> STILL_ACTIVE ' cuando la ventana se cierra se sale del bucle repetitivo
        Call CloseHandle(Handle)
        ShellAndLoop = RetVal
    End Function

    Private Sub Command22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command22.Click

        Termina = True
        Close()
    End Sub

    Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click
        Dim Resp As Integer
        ' Resp is declared just above, so it is always 0 here and execution goes on to the Case
        ' Else branch.
        Select Case Resp
            Case MsgBoxResult.No
                Cursor = Cursors.Default
                Exit Sub
            Case Else
                On Error GoTo Error_Renamed
                Cursor = Cursors.WaitCursor
                If Text13.Text = "" Then 'SI NO SE HA SELECCIONADO EL ARCHIVO DE ORIGEN,MENSAJE DE ERROR Y SALE 
                    Cursor = Cursors.Default
                    MsgBox("Seleccione el Archivo a restaurar")
                    Exit Sub
                End If
                ArchivoDestino = PathArchivo + "\Eventos.accdb"
                ArchivoOrigen = Text13.Text

                ' EndsWith ignores case here, so a name ending in ".RAR" also takes the archive
                ' branch.
                Compa = Text13.Text.EndsWith(".rar", StringComparison.OrdinalIgnoreCase)
                ' Dir returns an empty string when no file matches the path.
                Archivo = Dir(Text13.Text)
                Dim x As String
                If Archivo <> "" Then ''SI EXISTE EL ARCHIVO DE ORIGEN,LO COPIA AL DESTINO 
                    Cursor = Cursors.Default
                    ' The last write time of the backup is shown as its date, converted to text
                    ' in the current culture.
                    x = My.Computer.FileSystem.GetFileInfo(ArchivoOrigen).LastWriteTime
                    Resp = MsgBox("La Base de Datos Existente será reemplazada por la copia de seguridad con Fecha: " & x & Chr(13) & "¿Está seguro que desea Reemplazarla?", CType(MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, MsgBoxStyle), "Restaurar Backup")
                    If Resp = MsgBoxResult.No Then Cursor = Cursors.Default : Exit Sub

                Else ''SI NO Existe el archivo de origen, MENSAJE DE ERROR y SALE
                    Cursor = Cursors.Default
                    MsgBox("No se encuentra la Base de Datos en esa ubicación", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "Restaurar Backup")

                    Exit Sub
                End If
                ' This is an exact string comparison, so the same file written with different case
                ' or path form is not detected.
                If ArchivoOrigen = ArchivoDestino Then ''SI ORIGEN=DESTINO No copia y MENSAJE DE ERROR
                    Cursor = Cursors.Default
                    Resp = MsgBox("No se puede copiar el Archivo a su mismo directorio", MsgBoxStyle.Critical, "Backup")
                    Exit Sub


                End If

                Cursor = Cursors.Default
                Dim objFSO As Object
                If Compa Then
                    ' The "e" command extracts without folder paths, and -y answers yes to
                    ' overwrite prompts. The extracted file keeps the name it has inside the
                    ' archive.
                    Dim RetRar As Integer
                    Command25.Enabled = False
                    RetRar = ShellAndLoop(Chr(34) & My.Application.Info.DirectoryPath & "\winrar95" & Chr(34) & " e -y " & Chr(34) & ArchivoOrigen & Chr(34) & " " & Chr(34) & PathArchivo & "\" & Chr(34), AppWinStyle.NormalFocus)
                    Command25.Enabled = True
                    Cursor = Cursors.Default
                    If RetRar <> 0 Then
                        MsgBox("No se pudo restaurar el Archivo", MsgBoxStyle.Critical, "Restaurar Backup")
                        Exit Sub
                    End If
                    MsgBox("Archivo Restaurado")
                Else
                    objFSO = CreateObject("Scripting.FileSystemObject")
                    ' The True argument overwrites the live database. If the copy fails, for
                    ' example because the file is open, execution jumps to Error_Renamed.
                    objFSO.CopyFile(ArchivoOrigen, ArchivoDestino, True)
                    Cursor = Cursors.Default
                    MsgBox("Archivo Restaurado")
                End If
                Cursor = Cursors.WaitCursor


                Cursor = Cursors.Default
                MsgBox("¡¡¡Reinicie la Aplicación!!!")
                Close()
                Exit Sub
' Any runtime error after On Error GoTo in Command25_Click ends here and is shown to the user.
Error_Renamed:
                Cursor = Cursors.Default
                MsgBox(Err.Description, MsgBoxStyle.Critical, "¡Error!")
        End Select

    End Sub

    Private Sub Rest_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Text13.Text = ""
    End Sub

    Private Sub Command1_Click(sender As System.Object, e As System.EventArgs) Handles Command1.Click
        On Error Resume Next
        ' A network-deployed copy starts in the data folder itself. Otherwise the dialog starts in
        ' its Autoback subfolder.
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            OpenFileDialog1.InitialDirectory = PathArchivo
        Else
            OpenFileDialog1.InitialDirectory = PathArchivo & "\Autoback"
        End If
        OpenFileDialog1.Title = "Restaurar Base de Datos"
        OpenFileDialog1.Filter = "Archivos Base de Datos(.accdb)|" & "BackUpEventos.accdb;" & "Eventos.accdb;E-??????.accdb;E-??????.rar;AB??????.accdb;" & "*.accdb|" & "Todos los Archivos (*.*)|*.*"
        OpenFileDialog1.FileName = "" 'para que no aparezca la última selección del usuario
        OpenFileDialog1.ShowDialog()
        ' If the dialog is cancelled, FileName stays empty, so Command25 then asks the user to
        ' pick a file.
        Text13.Text = OpenFileDialog1.FileName

    End Sub
End Class
