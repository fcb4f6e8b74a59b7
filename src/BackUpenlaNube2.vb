''' <summary>
''' Backs up a local Access database to an FTP server and restores it from a web address, all driven
''' from this form. Load fills the shared connection fields on inicio, either from saved settings or
''' from built-in defaults, and proposes upload and download names from the machine. Upload and
''' Download both ask MFTP.FechaArchivo for the remote file's date first, and only then transfer the
''' file and ask the user about overwriting. The values in inicio.servidorftpText, usuarioftpText,
''' contraseñaftpText and servidorhttpText must be set by Load before either transfer runs, because
''' they build every address used here.
''' </summary>
Public Class BackUpenlaNube2
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private ReadOnly usuario3 As String = "ftpuser1"
    Private ReadOnly password3 As String = "<FTP_PASSWORD_1>"
    ''' <summary>
    ''' Built once when the form is created, so a later change to inicio.PathArchivo does not move
    ''' the file that is uploaded or overwritten.
    ''' </summary>
    Private ReadOnly ArchivoLocal As String = inicio.PathArchivo & "\Eventos.accdb"

    Private ReadOnly usuario2 As String = "ftpuser2"
    Private ReadOnly password2 As String = "<FTP_PASSWORD_2>"
    Private ReadOnly DirLocal As String = My.Computer.FileSystem.SpecialDirectories.Desktop
    ''' <summary>
    ''' A restore lands here next to the executable first, and is copied over ArchivoLocal only
    ''' after the user confirms.
    ''' </summary>
    Private ReadOnly ArchivoDestino As String = My.Application.Info.DirectoryPath & "\BackUpEventos.accdb"
    Private WithEvents MFTP As New Ftp
    Private Sub BackUpenlaNube_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Ponemos la Configuración Prederminada
        If My.Settings.ServidorFTP = "" And My.Settings.UsuarioFTP = "" And My.Settings.ContraseñaFTP = "" And My.Settings.ServidorHTTP = "" Then
            inicio.servidorftpText = "ftp.backupserver.example"
            inicio.usuarioftpText = "ftpuser1"
            inicio.contraseñaftpText = password3
            inicio.servidorhttpText = "backupserver.example/BackUps"
            nombrearchup.Text = My.Settings.NombreArchivoUP
            nombrearchdown.Text = My.Settings.NombreArchivoDOWN

        Else
            inicio.servidorftpText = My.Settings.ServidorFTP
            inicio.usuarioftpText = My.Settings.UsuarioFTP
            inicio.contraseñaftpText = My.Settings.ContraseñaFTP
            nombrearchup.Text = My.Settings.NombreArchivoUP
            inicio.servidorhttpText = My.Settings.ServidorHTTP
            nombrearchdown.Text = My.Settings.NombreArchivoDOWN
        End If
        Label5.Text = "Nombre Archivo Local: " & ArchivoLocal
        Label1.Text = "Nombre Archivo Local: " & ArchivoDestino
        Dim ArchivoNombre As String
        inicio.Cadena = ""
        ' The proposed name joins "Eventos", the result of inicio.Vsn("C:\"), a hyphen and the
        ' computer name with each backslash turned into a hyphen, so "PC\A" becomes "PC-A".
        ArchivoNombre = "Eventos" & inicio.Vsn("C:\").ToString
        inicio.Cadena = ArchivoNombre
        inicio.Cadena2 = inicio.Cadena & "-" & My.Computer.Name.Replace("\", "-")
        ' A saved name wins; the generated one fills only a name that was never saved.
        If My.Settings.NombreArchivoUP = "" Then nombrearchup.Text = inicio.Cadena2
        If My.Settings.NombreArchivoDOWN = "" Then nombrearchdown.Text = inicio.Cadena2

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Upload()
    End Sub
    Public Sub Upload()
        Dim start As Integer

        'Aquí comprobaríamos si existe el archivo
        Dim fech As Date
        Try

            subiendo.Visible = True


            ' FechaArchivo fills fech by reference. A False result is treated as "no file on the
            ' server", so the Else branch uploads without asking.
            inicio.Res = MFTP.FechaArchivo("ftp://" + inicio.servidorftpText + "/" + nombrearchup.Text + ".accdb", inicio.usuarioftpText, inicio.contraseñaftpText, fech, True)
            If inicio.Res = True Then
                ' When the lookup succeeds but the date is not after 1 Jan 2000, neither branch
                ' runs and nothing is uploaded.
                If fech > "1/1/2000" Then


                    Dim resultado As Integer
                    resultado = MsgBox("El archivo ya existe. Fecha del Archivo en Servidor: " & fech & " ¿Desea sobreescribirlo?", vbYesNo)
                    If resultado = MsgBoxResult.Yes Then
                        'Cargar archivo
                        start = DateAndTime.Timer
                        subiendo.Visible = True
                        ' Shows the progress dialog and waits up to 10000 ms for the connection;
                        ' the remote name is the upload name plus ".accdb".
                        My.Computer.Network.UploadFile(ArchivoLocal, "ftp://" & inicio.servidorftpText & "/" & nombrearchup.Text & ".accdb", inicio.usuarioftpText, inicio.contraseñaftpText, True, 10000, CType(-1, FileIO.UICancelOption))
                        ' Whole minutes come from integer division by 60 and seconds from Mod 60,
                        ' so 125 elapsed seconds shows "2 min. 5 seg.".
                        MsgBox("Subida completa en: " & Format((DateAndTime.Timer - start) \ 60, "0") & " min. " & Format((DateAndTime.Timer - start) Mod 60, "0") & " seg.")
                        subiendo.Visible = False
                    End If

                End If

            Else
                'Cargar archivo
                start = DateAndTime.Timer
                subiendo.Visible = True
                My.Computer.Network.UploadFile(ArchivoLocal, "ftp://" & inicio.servidorftpText & "/" & nombrearchup.Text & ".accdb", inicio.usuarioftpText, inicio.contraseñaftpText, True, 10000, CType(-1, FileIO.UICancelOption))
                MsgBox("Subida completa en: " & Format((DateAndTime.Timer - start) \ 60, "0") & " min. " & Format((DateAndTime.Timer - start) Mod 60, "0") & " seg.")
                subiendo.Visible = False
            End If

            subiendo.Visible = False

        Catch ex As Exception
            MsgBox(ex.Message)
            subiendo.Visible = False

        End Try
    End Sub
    ''' <summary>
    ''' Existence is checked over FTP using the download name, but the bytes come from the HTTPS
    ''' address the caller builds. The overwrite question is asked after the download, so the copy
    ''' at ArchivoDestino stays even if the user declines.
    ''' </summary>
    Private Sub Download(ByRef archivoHTTP As String)

        Dim start As Integer


        Dim fech1 As Date
        Dim DirDestino As String = DirLocal
        Try

            descargando.Visible = True


            inicio.Res = MFTP.FechaArchivo("ftp://" + inicio.servidorftpText + "/" + nombrearchdown.Text + ".accdb", inicio.usuarioftpText, inicio.contraseñaftpText, fech1, False)
            If inicio.Res Then
                If fech1 > "1/1/2000" Then
                    'guarda datos
                    start = DateAndTime.Timer
                    descargando.Visible = True
                    If DirDestino <> "" Then
                        ' Shows progress, waits up to 500 ms for the connection and overwrites any
                        ' earlier BackUpEventos.accdb.
                        My.Computer.Network.DownloadFile(New Uri(archivoHTTP), ArchivoDestino, "", "", True, 500, True)
                        MsgBox("Descarga completa en: " & Format((DateAndTime.Timer - start) \ 60, "0") & " min. " & Format((DateAndTime.Timer - start) Mod 60, "0") & " seg.")

                        Dim ultimafecha3 As String
                        ultimafecha3 = fech1
                        Dim resultado As Integer
                        resultado = MsgBox("El Archivo Descargado a sido modificado en la fecha: " & ultimafecha3 & " si Continua reemplazará a la base de datos Eventos.accdb ¿continuar?", vbYesNo)
                        If resultado = MsgBoxResult.No Then
                            descargando.Visible = False
                            Exit Sub
                        Else

                            ' Replaces the working database with the downloaded copy; a failure
                            ' here reaches the Catch below.
                            My.Computer.FileSystem.CopyFile(ArchivoDestino, ArchivoLocal, FileIO.UIOption.OnlyErrorDialogs)
                            MsgBox("¡Archivo Restaurado con Éxito!", vbInformation)


                        End If
                    End If
                    descargando.Visible = False
                End If
            Else
                MsgBox("¡No se encontró el archivo!", vbCritical)
            End If

            descargando.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
            descargando.Visible = False

        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only the two file names are saved; server, user and password settings are not written
        ' here.
        My.Settings.NombreArchivoUP = nombrearchup.Text
        My.Settings.NombreArchivoDOWN = nombrearchdown.Text
        My.Settings.Save()
        MsgBox("¡Configuración Guardada!", vbInformation)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://api.hostinger.com.ar/redir/1630947")
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Upload()
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Dim archivoHTTP As String
        archivoHTTP = "https://" & inicio.servidorhttpText & "/" & nombrearchdown.Text & ".accdb"
        Download(archivoHTTP)
    End Sub

    ''' <summary>
    ''' Regenerates both names the same way Load does, overwriting whatever was typed, but does not
    ''' save them until Button3 is pressed.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim ArchivoNombre As String
        inicio.Cadena = ""
        ArchivoNombre = "Eventos" & inicio.Vsn("C:\").ToString
        inicio.Cadena = ArchivoNombre
        inicio.Cadena2 = inicio.Cadena & "-" & My.Computer.Name.Replace("\", "-")
        nombrearchup.Text = inicio.Cadena2
        nombrearchdown.Text = inicio.Cadena2

    End Sub

    Private Sub CmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
