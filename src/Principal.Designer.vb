<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.EventosMenu = New System.Windows.Forms.ToolStripMenuItem("Eventos")
        Me.CalendarioAnualItem = New System.Windows.Forms.ToolStripMenuItem("Calendario Anual")
        Me.ABMEventosItem = New System.Windows.Forms.ToolStripMenuItem("Eventos")
        Me.ABMPagosItem = New System.Windows.Forms.ToolStripMenuItem("Pagos")
        Me.ConsultasMenu = New System.Windows.Forms.ToolStripMenuItem("Consultas")
        Me.VisorClientesItem = New System.Windows.Forms.ToolStripMenuItem("Clientes")
        Me.VisorEventosItem = New System.Windows.Forms.ToolStripMenuItem("Eventos")
        Me.VisorPagosItem = New System.Windows.Forms.ToolStripMenuItem("Pagos")
        Me.InformeItem = New System.Windows.Forms.ToolStripMenuItem("Informe")
        Me.GraficoItem = New System.Windows.Forms.ToolStripMenuItem("Gráfico")
        Me.EnviarInformesItem = New System.Windows.Forms.ToolStripMenuItem("Enviar Informes")
        Me.HerramientasMenu = New System.Windows.Forms.ToolStripMenuItem("Herramientas")
        Me.BackItem = New System.Windows.Forms.ToolStripMenuItem("Copia de Seguridad")
        Me.RestItem = New System.Windows.Forms.ToolStripMenuItem("Restaurar")
        Me.CompactItem = New System.Windows.Forms.ToolStripMenuItem("Compactar")
        Me.BackUpenlaNube2Item = New System.Windows.Forms.ToolStripMenuItem("Copia en la Nube")
        Me.ConfiguracionServidorItem = New System.Windows.Forms.ToolStripMenuItem("Configuración Servidor")
        Me.ConfiguracionComercioItem = New System.Windows.Forms.ToolStripMenuItem("Configuración Comercio")
        Me.PassFrmItem = New System.Windows.Forms.ToolStripMenuItem("Contraseña")
        Me.AyudaMenu = New System.Windows.Forms.ToolStripMenuItem("Ayuda")
        Me.RegistrarItem = New System.Windows.Forms.ToolStripMenuItem("Registrar")
        Me.VersionesItem = New System.Windows.Forms.ToolStripMenuItem("Versiones")
        Me.ConsultaItem = New System.Windows.Forms.ToolStripMenuItem("Consulta")
        Me.AboutBoxItem = New System.Windows.Forms.ToolStripMenuItem("Acerca de")
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.EventosMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalendarioAnualItem, Me.ABMEventosItem, Me.ABMPagosItem})
        Me.ConsultasMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisorClientesItem, Me.VisorEventosItem, Me.VisorPagosItem, Me.InformeItem, Me.GraficoItem, Me.EnviarInformesItem})
        Me.HerramientasMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackItem, Me.RestItem, Me.CompactItem, Me.BackUpenlaNube2Item, Me.ConfiguracionServidorItem, Me.ConfiguracionComercioItem, Me.PassFrmItem})
        Me.AyudaMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrarItem, Me.VersionesItem, Me.ConsultaItem, Me.AboutBoxItem})
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventosMenu, Me.ConsultasMenu, Me.HerramientasMenu, Me.AyudaMenu})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'Principal
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Principal"
        Me.Text = "EventosNet"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EventosMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalendarioAnualItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABMEventosItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABMPagosItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsultasMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisorClientesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisorEventosItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisorPagosItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformeItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraficoItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnviarInformesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HerramientasMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompactItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackUpenlaNube2Item As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguracionServidorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguracionComercioItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PassFrmItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrarItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsultaItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutBoxItem As System.Windows.Forms.ToolStripMenuItem
End Class
