' Stand-in for what Mono's Windows Forms leaves out, so that the forms' bindings work as on
' Windows:
' - ContainerControl.Validate is not implemented there, and BindingSource.EndEdit does not pull
'   the controls' values into the data source, so a value typed or set in a bound box would not
'   reach the row the forms save. Under Mono, every binding writes its value as soon as it changes.
' - A BindingSource whose DataSource is another BindingSource and whose DataMember names a
'   relation (ClientesEventos, EventosPagos) shows the parent's rows instead of the related ones.
'   Under Mono it is given the related rows of the parent's current row, and follows it.
Friend Module ValidacionMono
    Private ReadOnly Relacionados As New HashSet(Of BindingSource)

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
        For Each b As Binding In c.DataBindings
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Relacionar(TryCast(b.DataSource, BindingSource))
        Next
        If TypeOf c Is DataGridView Then Relacionar(TryCast(CType(c, DataGridView).DataSource, BindingSource))
        For Each h As Control In c.Controls
            Ajustar(h)
        Next
    End Sub

    Private Sub Relacionar(hijo As BindingSource)
        If hijo Is Nothing OrElse Not TypeOf hijo.DataSource Is BindingSource OrElse Not Relacionados.Add(hijo) Then Return
        Dim padre As BindingSource = CType(hijo.DataSource, BindingSource)
        Relacionar(padre)
        ' Mono drops the relation's name from DataMember when it can't follow it: the parent's
        ' table has the one relation that the designers name.
        Dim relaciones As DataRelationCollection = CType(padre.List, DataView).Table.ChildRelations
        If relaciones.Count <> 1 Then Return
        Dim relacion As DataRelation = relaciones(0)
        Dim fila As DataRow = Nothing, clave As Object = Nothing
        Dim enlazar As EventHandler =
            Sub()
                Dim actual As DataRowView = TryCast(padre.Current, DataRowView)
                Dim valor As Object = If(actual Is Nothing, Nothing, actual.Row(relacion.ParentColumns(0)))
                Dim filaActual As DataRow = If(actual Is Nothing, Nothing, actual.Row)
                If filaActual Is fila AndAlso Equals(valor, clave) AndAlso hijo.DataMember = "" Then Return
                fila = filaActual
                clave = valor
                hijo.DataMember = ""
                hijo.DataSource = If(actual Is Nothing OrElse IsDBNull(valor), New DataView(relacion.ChildTable, "1 = 0", "", DataViewRowState.CurrentRows), actual.CreateChildView(relacion))
            End Sub
        AddHandler padre.CurrentChanged, enlazar
        AddHandler padre.CurrentItemChanged, enlazar
        enlazar(Nothing, EventArgs.Empty)
    End Sub
End Module
