''' <summary>
''' Form for editing four connection settings: FTP server, FTP user, FTP password and HTTP server,
''' kept in My.Settings. On load it shows the saved values, or built-in defaults when none are
''' stored. Button4 refills the boxes with those same defaults, and Button3 writes the boxes back to
''' settings and saves them.
''' </summary>
Public Class ConfiguracionServidor
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://api.hostinger.com.ar/redir/1630947")
    End Sub

    ''' <summary>
    ''' Overwrites all four settings at once from the text boxes, then persists them with Save.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        My.Settings.ServidorFTP = servidorftp.Text
        My.Settings.UsuarioFTP = usuarioftp.Text
        My.Settings.ContraseñaFTP = contraseñaftp.Text
        My.Settings.ServidorHTTP = servidorhttp.Text

        My.Settings.Save()
        MsgBox("¡Configuración Guardada!", vbInformation)
    End Sub

    ''' <summary>
    ''' The default password is shared by Button4 and the load fallback, so both fill the same
    ''' value.
    ''' </summary>
    Private ReadOnly password3 As String = "FTP_PASSWORD"

    ''' <summary>
    ''' Only fills the text boxes; settings stay unchanged until Button3 is pressed.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        servidorftp.Text = "ftp.respaldos-nube.example"
        usuarioftp.Text = "usuario.backups"
        contraseñaftp.Text = password3
        servidorhttp.Text = "respaldos-nube.example/BackUps"
    End Sub

    Private Sub ConfiguracionServidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults appear only when all four settings are empty; if just ServidorHTTP is set, for
        ' example, the saved values load and the other three boxes stay blank.
        If My.Settings.ServidorFTP = "" And My.Settings.UsuarioFTP = "" And My.Settings.ContraseñaFTP = "" And My.Settings.ServidorHTTP = "" Then
            servidorftp.Text = "ftp.respaldos-nube.example"
            usuarioftp.Text = "usuario.backups"
            contraseñaftp.Text = password3
            servidorhttp.Text = "respaldos-nube.example/BackUps"
        Else
            servidorftp.Text = My.Settings.ServidorFTP
            usuarioftp.Text = My.Settings.UsuarioFTP
            contraseñaftp.Text = My.Settings.ContraseñaFTP
            servidorhttp.Text = My.Settings.ServidorHTTP
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving, so unsaved edits in the boxes are discarded.
    ''' </summary>
    Private Sub CmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
