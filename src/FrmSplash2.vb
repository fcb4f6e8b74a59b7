' Splash form filled from the application's assembly information; it closes on any key press, or
' on the first Timer1 tick, which is enabled only while inicio.Fin is false.
Option Strict Off
Option Explicit On

Friend Class FrmSplash2
    Inherits System.Windows.Forms.Form
	
	
	Private Sub FrmSplash2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Close()
		' Writes the key back unchanged; it is marked handled only when its code is zero.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	
	Private Sub FrmSplash2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		lblProductName.Text = My.Application.Info.ProductName
		' Version.ToString gives all four parts, e.g. 1.2.0.0.
		lblVersion.Text = String.Format("Versión {0}", My.Application.Info.Version.ToString)
		Copyright.Text = My.Application.Info.Copyright
		LabelCompanyName.Text = My.Application.Info.CompanyName
        If Not inicio.Fin Then
            Timer1.Enabled = True
        End If
    End Sub
	
	
	Private Sub Frame1_Click()
		Close()
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Close()
	End Sub

    Private Sub Frame1_Enter(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
End Class
