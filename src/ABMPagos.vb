' Shows and edits payment records bound to the Pagos table of EventosDataSet, filled on load and
' written back with TableAdapterManager.UpdateAll. A payment is found by typing its id in Buscar
' and pressing Enter, or by picking it in the ItemSel dialog. The same dialog fills the event id
' field. The module-level Sel, Salida and NroItem carry the request into the dialog and the choice
' back out. A separate OleDb query proposes the next id for a new payment.
Imports System.Data.OleDb

Public Class ABMPagos
    Dim PagosdbAdapter As New OleDbDataAdapter("Select * from Pagos ORDER BY [Id Pago]", dbConnection)
    Dim PagosdbDataset As New DataSet()
    Dim PagosdbDatatable As New DataTable
    Dim PagosdbDataRow As DataRow

    Private Sub PagosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Validate()
            Me.PagosBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.EventosDataSet)

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub ABMPagos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.PagosTableAdapter.Fill(Me.EventosDataSet.Pagos)

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub PagosBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs) Handles PagosBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' EndEdit commits the row being edited so that UpdateAll includes it. Without it, the
            ' last change could be left unsaved.
            Me.PagosBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.EventosDataSet)
            MsgBox("Pago Guardado")

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        If BtnBuscar.Enabled Then
            ' Sel is set before the dialog opens. Salida and NroItem are read after it closes.
            Sel = 3
            ItemSel.ShowDialog()
            ' Disposing the default instance means the next access creates a new ItemSel form.
            ItemSel.Dispose()
            If Salida Then
                Buscar.Text = NroItem
                Call CargaPagos()
            End If
            Buscar.Focus()
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Button6.Enabled Then
            Sel = 2
            ItemSel.ShowDialog()
            ItemSel.Dispose()
            If Salida Then Id_EventoTextBox.Text = NroItem
            Id_EventoTextBox.Focus()
        End If
    End Sub

    Public Sub CargaPagos()
        Dim IndicePagos As Integer

        Try
            CambiarCursor()
            If Buscar.Text <> "" Then
                ' Find returns -1 when no row's Id Pago equals the text. Otherwise it returns the
                ' row index.
                IndicePagos = PagosBindingSource.Find("Id Pago", Buscar.Text)
                If IndicePagos = -1 Then
                    MOk()
                    MsgBox("Pago no encontrado")
                    Exit Sub
                End If
                ' Moving Position makes every bound control show the found row.
                PagosBindingSource.Position = IndicePagos
            End If
            MOk()
        Catch
            ' MOk also runs on the error path, so it follows CambiarCursor on every exit.
            MOk()
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub Buscar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Buscar.KeyPress
        Dim keyascii As Integer = Asc(e.KeyChar)
        ' 13 is the carriage return sent by Enter.
        If keyascii = 13 Then
            Call CargaPagos()
        End If
    End Sub

    Private Sub Buscar_TextChanged(sender As Object, e As EventArgs) Handles Buscar.TextChanged

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Function CalculaIdPagos() As Long
        ' Calculo el Nro de Id para agregarlo automaticamente en una nueva alta
        Try
            ' Clearing first keeps repeated fills from piling up rows.
            PagosdbDatatable.Clear()
            PagosdbAdapter.Fill(PagosdbDatatable)
            If PagosdbDatatable.Rows.Count = 0 Then
                Return 1
            Else
                ' Because of ORDER BY [Id Pago], the last row holds the largest id, read from
                ' column 0. For example, a last id of 41 gives 42.
                PagosdbDataRow = PagosdbDatatable.Rows(PagosdbDatatable.Rows.Count - 1)
                Dim UltimoId As Long
                With PagosdbDataRow
                    UltimoId = Convert.ToInt64(CDec(PagosdbDatatable.Rows(PagosdbDatatable.Rows.Count - 1)(0)))
                End With

                Return UltimoId + 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
            ' On a query failure, the message is shown and 1 is proposed, as for an empty table.
            Return 1
        End Try
    End Function

    Private Sub BindingNavigatorAddNewItem_MouseUp(sender As Object, e As MouseEventArgs) Handles BindingNavigatorAddNewItem.MouseUp
        IdTextBox.Text = CalculaIdPagos()

    End Sub
End Class
