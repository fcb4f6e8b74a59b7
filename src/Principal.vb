''' <summary>
''' The program's MDI main window. Its Load sets what nothing else sets, runs the licence check and
''' the login, and its menu opens each screen.
''' </summary>
Public Class Principal

    Private Sub Principal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ValidacionMono.Instalar()
        ImpresionMono.Instalar()
        ControlesMono.Instalar()
        ' RegAPISPass keeps the password under "EventosNet", Encriptador under NOMBREPrograma.
        inicio.NOMBREPrograma = "EventosNet"
        inicio.Sigla = "EN"
        inicio.MSDN = "ENCfg"
        ' The cipher tables of Encriptador (index 1 to 10 of each): 0 passwords, 1 serials.
        inicio.PassString(0) = New Integer() {0, 3, 1, 4, 1, 5, 2, 3, 5, 2, 4}
        inicio.PassString(1) = New Integer() {0, 21, 18, 27, 19, 24, 30, 17, 22, 26, 20}
        ' The database folder, found as AboutBox finds it.
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            ' CurrentDeployment throws InvalidOperationException when the application is not
            ' network-deployed, so it is read only inside this branch.
            inicio.PathArchivo = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.DataDirectory
        Else
            inicio.PathArchivo = My.Application.Info.DirectoryPath
        End If
        ' PathArchivo must be set before this line. Replace is literal and case-sensitive, so a
        ' stored string without the exact |DataDirectory| token passes through unchanged.
        inicio.dbConnection.ConnectionString = My.Settings.EventosConnectionString1.Replace("|DataDirectory|", inicio.PathArchivo)
        inicio.Register()
        ' ShowDialog blocks Load until the login closes, and its result is not checked, so Load
        ' goes on whatever the user chose.
        FrmLogin.ShowDialog()
        ' This runs after the login, so it reads ModoAdministrador as it stands then, and only the
        ' Herramientas drop-down is gated. The loop variable requires every item there to be a
        ' ToolStripMenuItem, since a separator would throw InvalidCastException.
        For Each item As ToolStripMenuItem In HerramientasMenu.DropDownItems
            item.Enabled = inicio.ModoAdministrador
        Next
    End Sub

    ''' <summary>Shows a screen as a child window of Principal, its bindings adjusted to Mono before
    ''' its Load fills them.</summary>
    Private Sub Abrir(pantalla As Form)
        ' MdiParent is set before Show so the screen opens inside Principal. Principal must be an
        ' MDI container or this assignment throws, and a screen with MdiParent set cannot be shown
        ' with ShowDialog.
        pantalla.MdiParent = Me
        ValidacionMono.Ajustar(pantalla)
        pantalla.Show()
        ' Show on an already-open screen does not reopen it, so BringToFront is what raises it
        ' above the other children.
        pantalla.BringToFront()
    End Sub

    Private Sub CalendarioAnualItem_Click(sender As Object, e As EventArgs) Handles CalendarioAnualItem.Click
        ' Each menu screen is passed as its default form instance, so a second click reuses the
        ' open window instead of creating another; a closed one is recreated on the next access.
        Abrir(CalendarioAnual)
    End Sub

    Private Sub ABMEventosItem_Click(sender As Object, e As EventArgs) Handles ABMEventosItem.Click
        Abrir(ABMEventos)
    End Sub

    Private Sub ABMPagosItem_Click(sender As Object, e As EventArgs) Handles ABMPagosItem.Click
        Abrir(ABMPagos)
    End Sub

    Private Sub VisorClientesItem_Click(sender As Object, e As EventArgs) Handles VisorClientesItem.Click
        Abrir(VisorClientes)
    End Sub

    Private Sub VisorEventosItem_Click(sender As Object, e As EventArgs) Handles VisorEventosItem.Click
        Abrir(VisorEventos)
    End Sub

    Private Sub VisorPagosItem_Click(sender As Object, e As EventArgs) Handles VisorPagosItem.Click
        Abrir(VisorPagos)
    End Sub

    Private Sub InformeItem_Click(sender As Object, e As EventArgs) Handles InformeItem.Click
        Abrir(Informe)
    End Sub

    Private Sub GraficoItem_Click(sender As Object, e As EventArgs) Handles GraficoItem.Click
        Abrir(Grafico)
    End Sub

    Private Sub EnviarInformesItem_Click(sender As Object, e As EventArgs) Handles EnviarInformesItem.Click
        Abrir(EnviarInformes)
    End Sub

    Private Sub BackItem_Click(sender As Object, e As EventArgs) Handles BackItem.Click
        ' The maintenance and settings screens open modally with ShowDialog instead of through
        ' Abrir, so they are not MDI children and block Principal until closed.
        Back.ShowDialog()
    End Sub

    Private Sub RestItem_Click(sender As Object, e As EventArgs) Handles RestItem.Click
        Rest.ShowDialog()
    End Sub

    Private Sub CompactItem_Click(sender As Object, e As EventArgs) Handles CompactItem.Click
        Compact.ShowDialog()
    End Sub

    Private Sub BackUpenlaNube2Item_Click(sender As Object, e As EventArgs) Handles BackUpenlaNube2Item.Click
        BackUpenlaNube2.ShowDialog()
    End Sub

    Private Sub ConfiguracionServidorItem_Click(sender As Object, e As EventArgs) Handles ConfiguracionServidorItem.Click
        ConfiguracionServidor.ShowDialog()
    End Sub

    Private Sub ConfiguracionComercioItem_Click(sender As Object, e As EventArgs) Handles ConfiguracionComercioItem.Click
        ConfiguracionComercio.ShowDialog()
    End Sub

    Private Sub PassFrmItem_Click(sender As Object, e As EventArgs) Handles PassFrmItem.Click
        PassFrm.ShowDialog()
    End Sub

    Private Sub RegistrarItem_Click(sender As Object, e As EventArgs) Handles RegistrarItem.Click
        Registrar.ShowDialog()
    End Sub

    Private Sub VersionesItem_Click(sender As Object, e As EventArgs) Handles VersionesItem.Click
        Versiones.ShowDialog()
    End Sub

    Private Sub ConsultaItem_Click(sender As Object, e As EventArgs) Handles ConsultaItem.Click
        Consulta.ShowDialog()
    End Sub

    Private Sub AboutBoxItem_Click(sender As Object, e As EventArgs) Handles AboutBoxItem.Click
        AboutBox.ShowDialog()
    End Sub
End Class
