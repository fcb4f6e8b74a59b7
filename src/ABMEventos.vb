''' <summary>
''' Maintains Eventos records through a bound dataset: loading fills it, and saving validates,
''' commits the current edit and writes all changes through TableAdapterManager, reporting success
''' or the error message. Two picker buttons set Sel to 1 or 2, show ItemSel modally, dispose it,
''' and copy NroItem when Salida is true. The value goes into the client id box, or into the search
''' box, which then moves the binding position. A separate OleDb adapter on inicio.dbConnection
''' rereads the table to propose the next event id when the New button is released.
''' </summary>
Public Class ABMEventos
    Dim EventosdbAdapter As New OleDb.OleDbDataAdapter("Select * from Eventos ORDER BY [Id Evento]", inicio.dbConnection)
    Dim EventosdbDataset As New DataSet
    Dim EventosdbDatatable As New DataTable
    Dim EventosdbDataRow As DataRow

    Private Sub EventosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventosBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.EventosBindingSource.EndEdit()
            ' UpdateAll runs only after EndEdit, so the row being edited is included in the write.
            Me.TableAdapterManager.UpdateAll(Me.EventosDataSet)
            MsgBox("Evento Guardado")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ABMEventos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.EventosTableAdapter.Fill(Me.EventosDataSet.Eventos)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Button6.Enabled = False Then Exit Sub
        Sel = 1
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida Then
            Id_ClienteTextBox.Text = NroItem
        End If
        Id_ClienteTextBox.Focus()
    End Sub

    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        If BtnBuscar.Enabled = False Then Exit Sub
        Sel = 2
        ItemSel.ShowDialog()
        ItemSel.Dispose()
        If Salida Then
            Buscar.Text = NroItem
            CargaEventos()
        End If
        Buscar.Focus()
    End Sub

    ''' <summary>
    ''' Leaves the current position unchanged when the search box is empty or no row matches.
    ''' </summary>
    Sub CargaEventos()
        Dim A As Integer
        Try
            CambiarCursor()
            If Buscar.Text <> "" Then
                ' Find returns -1 when nothing matches, hence the check before moving Position.
                A = EventosBindingSource.Find("Id Evento", Buscar.Text)
                If A >= 0 Then EventosBindingSource.Position = A
            End If
            ' MOk runs on both the success and failure paths, after CambiarCursor.
            MOk()
        Catch
            MOk()
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the save handler but without a Try, so any update error reaches the caller.
    ''' </summary>
    Private Sub EventosBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Validate()
        Me.EventosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.EventosDataSet)

    End Sub

    Private Sub Buscar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Buscar.KeyPress
        Dim ch As Integer
        ch = Asc(e.KeyChar)
        ' Character code 13 is Enter, so pressing Enter runs the same search as the picker.
        If ch = 13 Then CargaEventos()
    End Sub

    ''' <summary>
    ''' Returns the first column of the last row in Id Evento order plus one. With ids 1, 2 and 7 it
    ''' returns 8, an empty table gives 1, and any error gives 0 after showing the message.
    ''' </summary>
    Function CalculaIdEventos() As Long
        Dim NF As Long
        Try
            ' Clearing first keeps rows from an earlier call from being merged into this read.
            EventosdbDatatable.Clear()
            EventosdbAdapter.Fill(EventosdbDatatable)
            If EventosdbDatatable.Rows.Count = 0 Then
                CalculaIdEventos = 1
                Exit Function
            End If
            EventosdbDataRow = EventosdbDatatable.Rows(EventosdbDatatable.Rows.Count - 1)
            With EventosdbDataRow
                NF = CLng(.Item(0))
            End With
            CalculaIdEventos = NF + 1
        Catch ex As Exception
            MsgBox(ex.Message)
            CalculaIdEventos = 0
        End Try
    End Function

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click


    End Sub

    Private Sub BindingNavigatorAddNewItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorAddNewItem.MouseUp
        ' Fills the id box when the New button is released, after its click has run.
        IdTextBox.Text = CalculaIdEventos()
    End Sub
End Class
