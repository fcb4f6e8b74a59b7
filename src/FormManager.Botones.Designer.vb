Partial Class FormManager
    Inherits System.Windows.Forms.Form

    Public WithEvents BtnBuscar As System.Windows.Forms.Button
    Public WithEvents cmdRefresh As System.Windows.Forms.Button
    Public WithEvents cmdUpdate As System.Windows.Forms.Button
    Public WithEvents cmdPago As System.Windows.Forms.Button

    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents EtiquetaEvento As System.Windows.Forms.Label
    Public WithEvents EtiquetaCliente As System.Windows.Forms.Label
End Class
