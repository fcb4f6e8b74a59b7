' Lists the clients whose events fall in a date and time range, optionally narrowed to one event
' or one client, and opens a mail message that sends them the current card prices. On load the
' range is set to today, Filtrar fills the grid and Carga puts the saved prices and sender address
' into the text boxes. EnviarMail reads the Email column of the grid, so the mail reaches only the
' clients that the last Filtrar call returned. The item buttons share Sel, Salida and NroItem with
' the ItemSel dialog, and Filtrar builds its query in the module-level Cadena and Cadena2.
Imports System.Data.OleDb

Public Class EnviarInformes
    ReadOnly PagosDeudasClientesdbAdapter As New OleDbDataAdapter
    ReadOnly PagosDeudasClientesdbDataset As New DataSet
    ReadOnly PagosDeudasClientesdbDatatable As New DataTable

    Private Sub EnviarInformes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Hora1.Value = Today
        ' The end time is 23:59:59 so that the default range covers all of today.
        Hora2.Value = Today.Add(New TimeSpan(23, 59, 59))
        Fecha1.Value = Today
        Fecha2.Value = Today
        Filtrar()
        Carga()
    End Sub

    Sub Carga()
        Precio_MayoresTextBox.Text = My.MySettings.Default.Mayores
        Precio_MenoresTextBox.Text = My.MySettings.Default.Menores
        Precio_BrindisTextBox.Text = My.MySettings.Default.Brindis
        Precio_Mayor_BarraTextBox.Text = My.MySettings.Default.Barra
        EmailTextBox.Text = My.MySettings.Default.MiEmail
    End Sub

    Sub Memoriza()
        ' A price that is empty or not a number leaves every setting as it was.
        If Not (IsNumeric(Precio_MayoresTextBox.Text) And IsNumeric(Precio_MenoresTextBox.Text) And IsNumeric(Precio_BrindisTextBox.Text) And IsNumeric(Precio_Mayor_BarraTextBox.Text)) Then
            MsgBox("Ingrese precios válidos", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        My.MySettings.Default.Mayores = CDec(Precio_MayoresTextBox.Text)
        My.MySettings.Default.Menores = CDec(Precio_MenoresTextBox.Text)
        My.MySettings.Default.Brindis = CDec(Precio_BrindisTextBox.Text)
        My.MySettings.Default.Barra = CDec(Precio_Mayor_BarraTextBox.Text)
        My.MySettings.Default.MiEmail = EmailTextBox.Text
        My.MySettings.Default.Save()
        MsgBox("Datos Guardados")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Sel tells ItemSel which list to offer. NroItem is copied into the box only when the
        ' dialog leaves Salida true.
        Sel = 1
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida Then Clientes.Text = NroItem
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Sel = 2
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida Then Eventos.Text = NroItem
    End Sub

    Sub Filtrar()
        CambiarCursor()
        ' Val turns the box text into a number, so text that is not numeric filters on 0. For
        ' example, Eventos "12" with Clientes empty gives " and Eventos.[Id Evento] = 12".
        Cadena = IIf(Eventos.Text = "", "", " and Eventos.[Id Evento] = " & Val(Eventos.Text) & "") + IIf(Clientes.Text = "", "", " and Clientes.[Id Cliente] = " & Val(Clientes.Text) & "")
        ' Access date literals take the #MM/dd/yyyy HH:mm:ss# form. The date comes from a Fecha
        ' picker and the time from a Hora picker. When Fechas is unchecked, the ">=0" condition
        ' keeps the WHERE clause valid so that Cadena's " and ..." text can still follow it.
        Cadena2 = IIf(Fechas.Checked = True, "(Eventos.[Fecha Evento] >=#" & Fecha1.Value.ToString("MM/dd/yyyy") & " " & Hora1.Value.ToString("HH:mm:ss") & "# ) and (Eventos.[Fecha Evento] <=#" & Fecha2.Value.ToString("MM/dd/yyyy") & " " & Hora2.Value.ToString("HH:mm:ss") & "# )", "Eventos.[Fecha Evento]>=0")
        Dim DbCommand As New OleDbCommand("Select Clientes.[Id Cliente], Clientes.[Apellido], Clientes.[Nombre], Clientes.[Email]  from  (Eventos inner join Clientes on Eventos.[Id Cliente]=Clientes.[Id Cliente]) where " & Cadena2 & Cadena & " order by Eventos.[Fecha Evento] desc", dbConnection)
        ' The same table is refilled on every call, so clearing it stops rows from the previous
        ' filter from piling up.
        PagosDeudasClientesdbDatatable.Clear()
        PagosDeudasClientesdbAdapter.SelectCommand = DbCommand
        PagosDeudasClientesdbAdapter.FillSchema(PagosDeudasClientesdbDataset, SchemaType.Source, "Eventos")
        PagosDeudasClientesdbAdapter.Fill(PagosDeudasClientesdbDatatable)
        grdDataGrid.DataSource = PagosDeudasClientesdbDatatable
        grdDataGrid.AutoResizeColumns()
        grdDataGrid.Focus()
        MOk()
    End Sub

    'FILTRAR
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Filtrar()
    End Sub

    Private Sub Command3_Click(sender As Object, e As EventArgs) Handles Command3.Click
        EnviarMail()
    End Sub

    Sub EnviarMail()
        Dim sEmailLink As String = ""
        Dim sEmail As String = ""
        Dim Veces As Integer = 0
        Try
            If grdDataGrid.RowCount = 0 Then Exit Sub
            For J As Integer = 0 To grdDataGrid.RowCount - 1
                ' A null email converts to an empty string, so rows with no address are skipped as
                ' well.
                If grdDataGrid.Rows(J).Cells("Email").Value.ToString = "" Then Continue For
                Dim sSujeto As String = EmailTextBox.Text
                Veces += 1
                sEmail = sEmail & grdDataGrid.Rows(J).Cells("Email").Value.ToString
                ' Veces is at least 1 here, so "; " follows every address, including the last one.
                If Veces >= 1 Then sEmail = sEmail & "; "
                Dim sSubject As String = My.MySettings.Default.Logo & " Informa Ultimos Precios de Tarjetas"
                Dim sBody As String = "Precio Mayores: " & Divisa() & Precio_MayoresTextBox.Text & " - " & "Precio Menores: " & Divisa() & Precio_MenoresTextBox.Text & " - " & "Precio Brindis: " & Divisa() & Precio_BrindisTextBox.Text & " - " & "Precio Impuestos: " & Divisa() & Precio_Mayor_BarraTextBox.Text
                Dim sFiles As String = ""
                ' The link is rebuilt on every pass, and only the last one is used, once all
                ' addresses have gathered in bcc. The visible recipient is the sender's own
                ' address. The subject and body are escaped, but the addresses are not.
                sEmailLink = "mailto:" & sSujeto & _
                                                      " ?bcc=" & sEmail _
                                                            & " &subject=" & Uri.EscapeDataString(sSubject) _
                                                            & " &body=" & Uri.EscapeDataString(sBody) _
                                                   & "&Attachment=" & sFiles
            Next
            ' The mailto link opens in the default mail handler. When no row has an email, Veces
            ' stays 0 and nothing opens. Any error is shown in a message box.
            If Veces > 0 Then Process.Start(sEmailLink)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub CmdClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Memoriza()
    End Sub
End Class
