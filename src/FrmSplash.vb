''' <summary>
''' Splash form that shows the application's assembly info, then closes on the first timer tick or
''' on any key press.
''' </summary>
Friend Class FrmSplash
    Private Sub FrmSplash_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
        ' Any key closes the form; Handled is set only for the null character.
        Me.Close()
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub FrmSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo L0

        Me.lblProductName.Text = My.Application.Info.ProductName
        Me.lblVersion.Text = System.String.Format("Versión {0}", My.Application.Info.Version.ToString)
        Me.Copyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName

        Me.Timer1.Enabled = True
        Exit Sub
L0:
        ' On a load error the timer never starts, so only a key press closes the form.
        MsgBox(Err.Description)
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub
End Class
