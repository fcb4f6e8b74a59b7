''' <summary>
''' Form for choosing the Logo text's font and saving the text and font to application settings,
''' which are restored into Logo on load; choices persist only after the save button is clicked.
''' </summary>
Public Class ConfiguracionComercio
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If FontDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' Only the font family is kept: size is fixed at 28 and style reset to Regular.
        Dim FD1 As New Font(FontDialog1.Font.Name, 28, FontStyle.Regular)
        Logo.Font = FD1
    End Sub

    Private Sub CmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        My.Settings.Logo = Logo.Text
        My.Settings.Fuente = Logo.Font
        ' Writes the settings to storage so they survive a restart.
        My.Settings.Save()
        MsgBox("¡Logo Guardado!")
    End Sub

    Private Sub ConfiguracionComercio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Missing settings leave Logo's designer values in place.
        If (IsNothing(My.Settings.Logo) = False) Then
            Me.Logo.Text = My.Settings.Logo
        End If

        If (IsNothing(My.Settings.Fuente) = False) Then
            Me.Logo.Font = My.Settings.Fuente
        End If
    End Sub
End Class
