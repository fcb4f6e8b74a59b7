' Stand-in for what Mono's Visual Basic runtime lacks: its progress dialog for
' My.Computer.Network's transfers (MyProgressDialog) throws NullReferenceException as it is built,
' so an upload or download asked with its dialog never starts. Under this My.Computer.Network the
' transfer runs as asked, without the progress dialog.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Network As RedSinDialogo
            Get
                Return New RedSinDialogo()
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
