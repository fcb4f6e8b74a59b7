' Compacts Eventos.accdb from the inicio.PathArchivo folder into temporal.accdb with the
' inicio.Contraseña password, then swaps the compacted copy in under the original name, closing
' the form on success or showing the error otherwise.
Partial Friend Class Compact
    Inherits System.Windows.Forms.Form

    Private Sub Command22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command22.Click
        Me.Close()
    End Sub

    Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Origen As String = inicio.PathArchivo & "\Eventos.accdb"

            Dim Destino As String = inicio.PathArchivo & "\temporal.accdb"

            ' The compacted output goes to a separate file because the source is still being read.
            AccessDatabase.CompactDataBase(Origen, inicio.Contraseña, Destino, inicio.Contraseña, AccessDatabase.AccessDatabaseTypeEnum.dbVersion120, True)

            ' The original is deleted first because Rename cannot move onto a name that still
            ' exists.
            Kill(Origen)
            Rename(Destino, Origen)
            Me.Cursor = Cursors.Default
            MessageBox.Show("Se ha compactado satisfactoriamente la base de datos.")

            Me.Close()


        Catch ex As Exception
            Me.Cursor = Cursors.Default

            ' When the exception wraps another, the wrapped one's message is shown instead.
            If ex.InnerException Is Nothing Then
                MessageBox.Show(ex.Message)
            Else
                MessageBox.Show(ex.InnerException.Message)
            End If
        End Try


    End Sub

    Private Sub Compact_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
