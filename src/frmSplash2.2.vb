''' <summary>
''' Splash form that fills its labels from the application's assembly info when it loads, then
''' closes on any key press or, when inicio.Fin is False, on the first tick of Timer1.
''' </summary>
Friend Class frmSplash2
	Inherits System.Windows.Forms.Form


	Private Sub frmSplash2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
		' The key code is read before closing and written back unchanged, so only a zero code
		' marks the event as handled.
		Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
		Me.Close()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub


	Private Sub frmSplash2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		lblProductName.Text = My.Application.Info.ProductName
		lblVersion.Text = System.String.Format("Versión {0}", My.Application.Info.Version.ToString)
		Copyright.Text = My.Application.Info.Copyright
		LabelCompanyName.Text = My.Application.Info.CompanyName

		' When inicio.Fin is True the timer never starts, so only a key press closes the form.
		If inicio.Fin = False Then
			Me.Timer1.Enabled = True
		End If

	End Sub

	Private Sub Frame1_Click()
		Me.Close()
	End Sub

	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Me.Close()
	End Sub

    Private Sub Frame1_Enter(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
