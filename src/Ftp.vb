' Wraps FTP operations on FtpWebRequest: deleting, timestamp queries, existence checks, creating
' directories, uploading, downloading and listing. Each method builds a new request with a
' NetworkCredential. Some use the class's stored credentials and others take user and pass as
' arguments. Results come back in different ways: an empty string or an exception message, a
' Boolean, a message box, console output, or an exception left to the caller. SubirFichero calls
' ExisteObjeto and then CreaDirectorio before it uploads.
Imports System.IO
Imports System.Net

Public Class Ftp
    ''' <summary>
    ''' EliminarFichero, ExisteObjeto, CreaDirectorio and SubirFichero read these fields; methods
    ''' that take user and pass parameters shadow them.
    ''' </summary>
    Private ReadOnly user As String = "FTP_USER_PLACEHOLDER"
    Private ReadOnly pass As String = "FTP_PASSWORD_PLACEHOLDER"

    ''' <summary>
    ''' Elimina un fichero determinado.
    ''' </summary>
    Public Function EliminarFichero(ByVal fichero As String) As String
        ' New Uri runs before the Try, so a malformed or relative path throws instead of returning
        ' a message.
        Dim request As FtpWebRequest = FtpWebRequest.Create(New Uri(fichero))
        request.Credentials = New NetworkCredential(Me.user, Me.pass)
        request.Method = WebRequestMethods.Ftp.DeleteFile
        '   requerido para que funcione correctamente
        request.UsePassive = False
        Try
            ' ejecutamos la eliminación
            Dim response As FtpWebResponse = request.GetResponse()
            response.Close()
            ' The empty string means success, so callers test the text rather than a Boolean.
            Return String.Empty
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Fecha is assigned only on success and otherwise keeps the caller's value; Nomesage set to
    ''' True suppresses the message box.
    ''' </summary>
    Public Function FechaArchivo(ByVal dir As String, ByVal user As String, ByVal pass As String, ByRef Fecha As Date, ByVal Nomesage As Boolean) As Boolean
        Dim request As FtpWebRequest = FtpWebRequest.Create(New Uri(dir))
        request.Credentials = New NetworkCredential(user, pass)
        request.Method = WebRequestMethods.Ftp.GetDateTimestamp
        ' Passive mode here, whereas EliminarFichero, ExisteObjeto and SubirFichero force active
        ' mode.
        request.UsePassive = True
        Try
            Dim response As FtpWebResponse = CType(request.GetResponse, FtpWebResponse)
            Fecha = response.LastModified
            response.Close()
            Return True
        Catch ex As Exception
            If Not Nomesage Then MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Existence is inferred from a successful timestamp request, so any failure, including login
    ''' or network errors, returns False.
    ''' </summary>
    Public Function ExisteObjeto(ByVal dir As String) As Boolean
        Dim request As FtpWebRequest = FtpWebRequest.Create(New Uri(dir))
        request.Credentials = New NetworkCredential(Me.user, Me.pass)
        request.Method = WebRequestMethods.Ftp.GetDateTimestamp
        request.UsePassive = False
        Try
            Dim response As FtpWebResponse = CType(request.GetResponse, FtpWebResponse)
            response.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' There is no Try, so server or network errors reach the caller; when the function returns at
    ''' all, it returns True. UsePassive keeps its default.
    ''' </summary>
    Public Function FechaArchivo2(ByVal dir As String, ByVal user As String, ByVal pass As String, ByRef Fecha As Date) As Boolean
        Dim request As FtpWebRequest = FtpWebRequest.Create(New Uri(dir))
        request.Credentials = New NetworkCredential(user, pass)
        request.Method = WebRequestMethods.Ftp.GetDateTimestamp

        Dim response As FtpWebResponse = CType(request.GetResponse, FtpWebResponse)
        Fecha = response.LastModified
        response.Close()

        Return True
    End Function

    ''' <summary>
    ''' The request makes a single directory; the server's error text is returned if the parent path
    ''' is missing.
    ''' </summary>
    Public Function CreaDirectorio(ByVal dir As String) As String
        Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create(New System.Uri(dir))
        request.Credentials = New System.Net.NetworkCredential(Me.user, Me.pass)
        request.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try
            ' ejecutamos la creación
            Dim response As System.Net.FtpWebResponse = request.GetResponse()
            response.Close()
            Return String.Empty
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Sube un fichero al FTP
    ''' </summary>
    ''' <param name="fichero">Ruta del fichero en nuestro PC</param>
    ''' <param name="destino">Ruta del fichero en servidor</param>
    Public Function SubirFichero(ByVal fichero As String, ByVal destino As String, ByVal dir As String) As String
        ' FileInfo does not open the file; a missing file first fails at input.Length, outside the
        ' Try.
        Dim input As New System.IO.FileInfo(fichero)
        ' Creation is attempted only when the timestamp check fails, and the result of
        ' CreaDirectorio is ignored, so a failed creation surfaces as the upload's error.
        If Not ExisteObjeto(dir) Then
            Call CreaDirectorio(dir)
        End If

        Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create(New System.Uri(destino))
        request.Credentials = New System.Net.NetworkCredential(Me.user, Me.pass)
        request.KeepAlive = False
        request.UsePassive = False
        request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        request.UseBinary = True
        ' The declared length matches the local file size in bytes.
        request.ContentLength = input.Length
        Dim buffLength As Integer = 2048
        Dim buff(buffLength) As Byte
        'Leemos del fichero
        Dim fs As System.IO.FileStream = input.OpenRead()

        Dim stream As System.IO.Stream = Nothing
        ' Copiamos el fichero en el servidor FTP
        Try
            '   Stream al servidor FTP
            stream = request.GetRequestStream()
            '   Leemos del fichero
            Dim contentLen As Integer = fs.Read(buff, 0, buffLength)
            ' Read returns 0 at end of file, which ends the loop; a 5000-byte file is sent as
            ' 2048, 2048 and 904 bytes.
            Do While (contentLen) <> 0
                stream.Write(buff, 0, contentLen)
                contentLen = fs.Read(buff, 0, buffLength)
            Loop
            ' Closing the request stream finishes sending the data.
            stream.Close()
            fs.Close()
            Return String.Empty
        Catch ex As Exception
            ' The local file is closed on the error path too; the inner Try keeps a failing
            ' stream.Close from replacing the original message.
            fs.Close()
            If stream IsNot Nothing Then
                Try
                    stream.Close()
                Catch
                End Try
            End If
            Return ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Downloads the remote file as text and rewrites it locally with the system's default
    ''' encoding, overwriting any existing file; any error yields False.
    ''' </summary>
    Public Function DescargarFichero(ByVal ficFTP As String, ByVal user As String, ByVal pass As String, ByVal dirLocal As String) As Boolean

        Try

            Dim solicitud As FtpWebRequest = CType(FtpWebRequest.Create(ficFTP), FtpWebRequest)

            Dim credencial As New NetworkCredential(user, pass)
            solicitud.Credentials = credencial

            solicitud.Method = WebRequestMethods.Ftp.DownloadFile

            Dim SR As StreamReader = New StreamReader(solicitud.GetResponse().GetResponseStream())
            Dim contenido As String = SR.ReadToEnd()
            SR.Close()
            Dim ficLocal As String = Path.Combine(dirLocal, Path.GetFileName(ficFTP) & ".txt")

            Dim SW As StreamWriter = New StreamWriter(ficLocal, False, System.Text.Encoding.Default)

            SW.Write(contenido)

            SW.Close()

            Return True

        Catch ex As Exception

            'Error
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Writes the server's detailed listing to the console; errors raised by GetResponse propagate
    ''' to the caller.
    ''' </summary>
    Public Sub ListarFTP(ByVal dir As String, ByVal user As String, ByVal pass As String)

        Dim Solicitud As FtpWebRequest = CType(FtpWebRequest.Create(dir), FtpWebRequest)

        Dim Credencial As NetworkCredential = New NetworkCredential(user, pass)
        Solicitud.Credentials = Credencial

        'Defino el tipo de solicitud como directorio  
        Solicitud.Method = WebRequestMethods.Ftp.ListDirectoryDetails
        Solicitud.Method = WebRequestMethods.Ftp.ListDirectoryDetails

        'Obtengo la respuesta  
        Dim Flujo As StreamReader = New StreamReader(Solicitud.GetResponse().GetResponseStream())

        Try
            'Leo el contenido de la respuesta hasta el final  
            Dim Resultado As String = Flujo.ReadToEnd()
            Console.WriteLine(Resultado)
        Finally
            ' Finally closes the reader even if reading fails partway.
            Flujo.Close()
        End Try

    End Sub
End Class
