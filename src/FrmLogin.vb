' Login dialog that reports its result only through inicio.LoginSucceeded and
' inicio.ModoAdministrador, so the caller reads them after the form closes. Choosing Empleado
' closes without checking a password. Otherwise the typed text is compared with
' Encriptador.LeeClave(inicio.Sigla).
Option Strict Off
Option Explicit On

Friend Class FrmLogin
	Inherits System.Windows.Forms.Form
    Private Sub CmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        inicio.LoginSucceeded = False
        Me.Close()
    End Sub
    Private Sub CmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        If Empleado.Checked = True Then
            ' Employee mode leaves both flags False, the same as Cancel, and Return skips the
            ' password comparison.
            inicio.LoginSucceeded = False
            inicio.ModoAdministrador = False
            Me.Close()
            Return
        End If
        If txtPassword.Text = Encriptador.LeeClave(inicio.Sigla) Then
            inicio.LoginSucceeded = True
            inicio.ModoAdministrador = True
            Me.Close()
        Else
            MsgBox("La contraseña no es válida. Vuelva a intentarlo", MsgBoxStyle.OkOnly, "Inicio de sesión")
            txtPassword.Focus()
            ' Selects all the typed text so that the next attempt overwrites it.
            System.Windows.Forms.SendKeys.Send("{Home}+{End}")
        End If
    End Sub
    Private Sub Administrador_CheckedChanged(sender As Object, e As EventArgs) Handles Administrador.CheckedChanged
        txtPassword.Enabled = True
    End Sub
    Private Sub Empleado_CheckedChanged(sender As Object, e As EventArgs) Handles Empleado.CheckedChanged
        txtPassword.Enabled = False
    End Sub
End Class
