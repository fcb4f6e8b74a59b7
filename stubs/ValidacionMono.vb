' Stand-in for what Mono's Windows Forms leaves out, so that the forms' bindings work as on
' Windows:
' - ContainerControl.Validate is not implemented there, and BindingSource.EndEdit does not pull
'   the controls' values into the data source, so a value typed or set in a bound box would not
'   reach the row the forms save. Under Mono, every binding writes its value as soon as it changes.
' - A BindingSource whose DataSource is another BindingSource and whose DataMember names a
'   relation (ClientesEventos, EventosPagos) loses that DataMember when the parent has no rows yet,
'   as when the designer sets it, and then shows the parent's rows. Under Mono the relation is
'   given back to it once the parent has rows, and its bindings read their values again whenever
'   its current row changes.
Friend Module ValidacionMono
    Private ReadOnly Relacionados As New HashSet(Of BindingSource)
    Private ReadOnly Renovados As New HashSet(Of Binding)

    Friend Sub Instalar()
        AddHandler Application.Idle,
            Sub()
                For Each f As Form In Application.OpenForms
                    Ajustar(f)
                Next
            End Sub
    End Sub

    Friend Sub Ajustar(c As Control)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        Recorrer(c, False)
        Recorrer(c, True)
    End Sub

    Private Sub Recorrer(c As Control, renovar As Boolean)
        For Each b As Binding In c.DataBindings.Cast(Of Binding).ToArray()
            Dim fuente As BindingSource = TryCast(b.DataSource, BindingSource)
            If Not renovar Then
                Relacionar(fuente)
            ElseIf Relacionados.Contains(fuente) AndAlso fuente.DataMember <> "" AndAlso Renovados.Add(b) Then
                Try
                    b.ReadValue()
                Catch ex As InvalidCastException
                    ' An empty value, which Mono can't show in the control: it keeps its own.
                End Try
            End If
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        Next
        If TypeOf c Is DataGridView Then Relacionar(TryCast(CType(c, DataGridView).DataSource, BindingSource))
        For Each h As Control In c.Controls
            Recorrer(h, renovar)
        Next
    End Sub

    Private Sub Relacionar(hijo As BindingSource)
        If hijo Is Nothing OrElse Not TypeOf hijo.DataSource Is BindingSource OrElse Not Relacionados.Add(hijo) Then Return
        Dim padre As BindingSource = CType(hijo.DataSource, BindingSource)
        Relacionar(padre)
        ' The parent's table has the one relation that the designers name.
        Dim relaciones As DataRelationCollection = CType(padre.List, DataView).Table.ChildRelations
        If relaciones.Count <> 1 Then Return
        Dim relacion As DataRelation = relaciones(0)
        Dim enlazar As System.ComponentModel.ListChangedEventHandler =
            Sub()
                If hijo.DataMember <> "" OrElse padre.Count = 0 Then Return
                Try
                    hijo.DataMember = relacion.RelationName
                Catch ex As InvalidCastException
                    ' A binding of Mono's own, without formatting, can't show an empty value; the
                    ' form's bindings have read theirs by then.
                End Try
            End Sub
        AddHandler padre.ListChanged, enlazar
        AddHandler hijo.CurrentChanged, Sub() Renovados.RemoveWhere(Function(b) b.DataSource Is hijo)
        enlazar(Nothing, Nothing)
    End Sub
End Module
