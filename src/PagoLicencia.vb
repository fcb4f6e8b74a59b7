''' <summary>
''' The licence payment screen that Registrar's Button1 opens. A plain form: no payment is made or
''' recorded through it, and it changes no licence state.
''' </summary>
Public Class PagoLicencia
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Text = "Pago de Licencia"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(400, 200)
    End Sub
End Class
