' Login dialog that picks employee or administrator mode and records the result in the shared
' inicio flags before closing. Choosing administrator requires the typed password to equal what
' Encriptador.LeeClave returns for inicio.Sigla.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmLogin
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        inicio.LoginSucceeded = False
		Me.Close()
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' The employee choice leaves LoginSucceeded False, as Cancel does, but also clears
        ' ModoAdministrador.
        If Empleado.Checked = True Then
            inicio.LoginSucceeded = False
            inicio.ModoAdministrador = False
            Me.Close()

        Else

            If Me.txtPassword.Text = Encriptador.LeeClave(inicio.Sigla) Then
                inicio.LoginSucceeded = True
                inicio.ModoAdministrador = True
                Me.Close()
            Else
                MsgBox("La contraseña no es válida. Vuelva a intentarlo", MsgBoxStyle.OkOnly, "Inicio de sesión")
                txtPassword.Focus()
                ' After a rejected password, Home then Shift+End selects the whole entry, so
                ' retyping replaces it.
                SendKeys.Send("{Home}+{End}")
            End If
        End If
	End Sub
	
	Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub

    ''' <summary>
    ''' The password box is usable only while the administrator option is chosen.
    ''' </summary>
    Private Sub Administrador_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Administrador.CheckedChanged
        txtPassword.Enabled = True
    End Sub

    Private Sub Empleado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Empleado.CheckedChanged
        txtPassword.Enabled = False
    End Sub
End Class
