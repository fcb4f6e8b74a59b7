''' <summary>
''' Splash window that fills its labels from the assembly information on load, then starts Timer1
''' and closes on its first tick or on any key press. If filling the labels fails, the error text is
''' shown in a message box, and the timer never starts.
''' </summary>
Friend Class frmSplash
    Inherits System.Windows.Forms.Form

    Private Sub frmSplash_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Me.Close()
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub frmSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrorHandler

        'TOMA LA INFORMACIÓN DEL ENSAMBLADO PARA LLENAR LOS LABELS DE TEXTO USANDO EL OBJETO MY.APPLICATION
        lblProductName.Text = My.Application.Info.ProductName
        lblVersion.Text = String.Format("Versión {0}", My.Application.Info.Version.ToString)
        Copyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName

        ' The timer is started only after every label is set, so a failure above skips it.
        Timer1.Enabled = True

        Exit Sub

ErrorHandler:
        ' Whichever button the message box returns, Case Else exits.
        Select Case MsgBox(Err.Description)
            Case Else
                Exit Sub
        End Select
    End Sub

    Private Sub Frame1_Click()
        Close()
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Close()
    End Sub

    Private Sub Frame1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Copyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
