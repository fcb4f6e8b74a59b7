' Stand-in for what Mono's Visual Basic runtime lacks in My.Computer:
' - Network: its progress dialog for transfers (MyProgressDialog) throws NullReferenceException as
'   it is built, so an upload or download asked with its dialog never starts. Here the transfer
'   runs as asked, without the progress dialog.
' - FileSystem.CopyFile: it doesn't follow MONO_IOMAP, so a path with backslashes is "not found".
'   Here the copy goes through System.IO, which does. GetFileInfo and SpecialDirectories are
'   Mono's own.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Network As RedSinDialogo
            Get
                Return New RedSinDialogo()
            End Get
        End Property

        Public Shadows ReadOnly Property FileSystem As ArchivosMono
            Get
                Return New ArchivosMono(MyBase.FileSystem)
            End Get
        End Property
    End Class
End Namespace

Public Class RedSinDialogo
    Inherits Microsoft.VisualBasic.Devices.Network

    Public Shadows Sub UploadFile(sourceFileName As String, address As String, userName As String, password As String, showUI As Boolean, connectionTimeout As Integer, onUserCancel As FileIO.UICancelOption)
        MyBase.UploadFile(sourceFileName, address, userName, password, False, connectionTimeout, onUserCancel)
    End Sub

    Public Shadows Sub DownloadFile(address As Uri, destinationFileName As String, userName As String, password As String, showUI As Boolean, connectionTimeout As Integer, overwrite As Boolean)
        MyBase.DownloadFile(address, destinationFileName, userName, password, False, connectionTimeout, overwrite)
    End Sub
End Class

Public Class ArchivosMono
    Private ReadOnly Mono As Microsoft.VisualBasic.MyServices.FileSystemProxy

    Public Sub New(mono As Microsoft.VisualBasic.MyServices.FileSystemProxy)
        Me.Mono = mono
    End Sub

    Public ReadOnly Property SpecialDirectories As Microsoft.VisualBasic.MyServices.SpecialDirectoriesProxy
        Get
            Return Mono.SpecialDirectories
        End Get
    End Property

    Public Function GetFileInfo(file As String) As IO.FileInfo
        Return Mono.GetFileInfo(file)
    End Function

    Public Sub CopyFile(sourceFileName As String, destinationFileName As String, showUI As FileIO.UIOption)
        IO.File.Copy(sourceFileName, destinationFileName, True)
    End Sub
End Class
