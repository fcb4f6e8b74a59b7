' Sets, changes or removes the password stored under inicio.Sigla. On load, the form checks
' whether a password exists; if none does, the current-password box is disabled and Nuevo is set.
' OK checks the current password unless Nuevo is set, then deletes, writes or rejects the new one.
Option Strict Off
Option Explicit On

Public Class PassFrm
	''' <summary>
	''' Set only in PassFrm_Load. True when no password is stored, so OK skips the current-password
	''' check.
	''' </summary>
	Dim Nuevo As Boolean
    Private Sub CmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        Me.Close()
    End Sub
	
	Private Sub CmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		Dim Done As Boolean
		
        ' Or does not short-circuit, so LeeClave runs even when Nuevo is true.
        If Nuevo Or txtPassword0.Text = LeeClave(inicio.Sigla) Then
			' Leaving both new-password boxes empty removes the password instead of setting it.
			If txtPassword1.Text = "" And txtPassword2.Text = "" Then
                Done = DelPass(inicio.Sigla)
				If Done Then
					MsgBox("Se ha deshabilitado la contraseña")
				Else
					MsgBox("Se ha producido un error al intentar deshabilitar la contraseña")
				End If
                Me.Close()
            ElseIf txtPassword1.Text = txtPassword2.Text Then
                Done = EscribeClave(txtPassword2.Text, inicio.Sigla)
				If Done Then
					If Nuevo Then
						MsgBox("Se ha habilitado la contraseña")
					Else
						MsgBox("La contraseña se ha cambiado con Éxito")
					End If
                Else
					If Nuevo Then
						MsgBox("Se ha producido un error al intentar habilitar la contraseña")
					Else
						MsgBox("Se ha producido un error al intentar cambiar la contraseña")
					End If
				End If
                Me.Close()
            Else
				' On a mismatch the form stays open and only the new-password boxes are cleared.
				MsgBox("Las nuevas contraseñas no son iguales. Vuelva a intentarlo",  , "Inicio de sesión")
                txtPassword1.Focus()
                txtPassword1.Text = ""
                txtPassword2.Text = ""
				
            End If
        Else
			MsgBox("La contraseña no es válida. Vuelva a intentarlo",  , "Inicio de sesión")
            txtPassword0.Focus()
            txtPassword0.Text = ""
        End If
	End Sub
	
	Private Sub PassFrm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' An empty result from LeePass counts as no password stored.
        If LeePass(inicio.Sigla) = "" Then
            txtPassword0.Enabled = False
            txtPassword0.BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
            Nuevo = True
        Else
            txtPassword0.Enabled = True
            Nuevo = False
        End If
		
	End Sub
	
	Private Sub TxtPassword_KeyPress()
		Dim KeyAscii As Short
		Dim Index As Short
		
		' Each test pairs Enter (13) with a box index from 0 to 2 and picks the next control to
		' focus.
		If KeyAscii = 13 And Index = 0 Then
			txtPassword1.Focus()
		End If
		
		If KeyAscii = 13 And Index = 1 Then
			txtPassword2.Focus()
		End If
		
		If KeyAscii = 13 And Index = 2 Then
			cmdOK.Focus()
		End If
		
	End Sub
End Class
