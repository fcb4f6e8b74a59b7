Imports System.Deployment.Application

Public NotInheritable Class AboutBox
    ''' <summary>
    ''' Set only in Load, and read back there to append the data folder to the description.
    ''' </summary>
    Dim ArchivoBD As String

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Establezca el título del formulario.
        Dim ApplicationTitle As String
        ' If the title attribute is empty, use the assembly name without extension so the caption
        ' always has a name.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("Acerca de {0}", ApplicationTitle)
        ' Inicialice todo el texto mostrado en el cuadro de diálogo Acerca de.
        Me.LabelProductName.Text = My.Application.Info.ProductName

        Me.LabelVersion.Text = String.Format("Versión {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName

        ' IsNetworkDeployed must be checked first, because CurrentDeployment throws when the
        ' program was not deployed through ClickOnce.
        If ApplicationDeployment.IsNetworkDeployed Then
            ArchivoBD = ApplicationDeployment.CurrentDeployment.DataDirectory
        Else
            ArchivoBD = My.Application.Info.DirectoryPath
        End If

        ' Set the description first, then append both paths after it, each after a blank line.
        TextBoxDescription.Text = My.Application.Info.Description

        TextBoxDescription.AppendText(vbNewLine & vbNewLine & "- Dirección Aplicación: " & My.Application.Info.DirectoryPath)
        TextBoxDescription.AppendText(vbNewLine & vbNewLine & "- Dirección Base de Datos: " & ArchivoBD)

    End Sub
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LabelVersion_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TableLayoutPanel_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://softwarefactory.example")
    End Sub

    Private Sub TextBoxDescription_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDescription.TextChanged

    End Sub

    Private Sub OKButton_Click_1(sender As Object, e As EventArgs) Handles OKButton.Click

    End Sub

    Private Sub JrBtnNet2_Click(sender As Object, e As EventArgs) Handles JrBtnNet2.Click
        ' Tells the user the required order: save the client before adding an event, and save the
        ' event before adding a payment.
        MsgBox("Los datos del programa pueden y deben ser cargados directamante en 'Form Manager' que se encuentra al dar clic sobre el calendario Anual y luego sobre el calendario Mensual. Los datos se cargan dando clic en el simbolo '+' y luego guardando los datos con el botón 'Guardar datos. antes de de cargar un evento se deben guardar los datos del cliente y antes de hacer un pago se deben guardar los datos del Evento.", MsgBoxStyle.Information)

    End Sub
End Class
