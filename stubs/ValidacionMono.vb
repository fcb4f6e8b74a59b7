' Stand-in for what Mono's Windows Forms leaves out, so that the forms' bindings work as on
' Windows:
' - ContainerControl.Validate is not implemented there, and BindingSource.EndEdit does not pull
'   the controls' values into the data source, so a value typed or set in a bound box would not
'   reach the row the forms save. Under Mono, every binding writes its value as soon as it changes.
' - A BindingSource whose DataSource is another BindingSource and whose DataMember names a
'   relation (ClientesEventos, EventosPagos) loses that DataMember when the parent has no rows yet,
'   as when the designer sets it, and then shows the parent's rows. Under Mono it shows no rows
'   while the parent has none, the relation is given back to it once the parent has rows, and its
'   bindings read their values again whenever its current row changes.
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
        If hijo Is Nothing OrElse Not TypeOf hijo.DataSource Is BindingSource OrElse Relacionados.Contains(hijo) Then Return
        Relacionados.Add(hijo)
        Dim padre As BindingSource = CType(hijo.DataSource, BindingSource)
        Relacionar(padre)
        Dim relacion As DataRelation = RelacionDe(padre)
        If relacion Is Nothing Then Return
        Dim vacia As New DataView(relacion.ChildTable, "1 = 0", "", DataViewRowState.CurrentRows)
        Dim enlazar As EventHandler =
            Sub()
                If padre.Count = 0 AndAlso hijo.DataSource IsNot vacia Then
                    ' While the parent has no rows the child shows none, and doesn't listen to it.
                    Fijar(Sub() hijo.DataSource = vacia)
                    Fijar(Sub() hijo.DataMember = "")
                ElseIf padre.Count > 0 AndAlso hijo.DataMember = "" Then
                    Fijar(Sub() hijo.DataSource = padre)
                    Fijar(Sub() hijo.DataMember = relacion.RelationName)
                End If
            End Sub
        ' Rows come back on the parent's current change, once its position is set.
        AddHandler padre.CurrentChanged, enlazar
        AddHandler padre.CurrentItemChanged, enlazar
        AddHandler padre.ListChanged, Sub() If padre.Count = 0 Then enlazar(Nothing, EventArgs.Empty)
        AddHandler hijo.CurrentChanged, Sub() Renovados.RemoveWhere(Function(b) b.DataSource Is hijo)
        enlazar(Nothing, EventArgs.Empty)
    End Sub

    Private Sub Fijar(cambio As Action)
        Try
            cambio()
        Catch ex As InvalidCastException
            ' A binding of Mono's own, without formatting, can't show an empty value; the form's
            ' bindings read theirs afterwards.
        End Try
    End Sub

    ''' <summary>The one relation of the table a BindingSource shows, which the designers name.</summary>
    Private Function RelacionDe(fuente As BindingSource) As DataRelation
        Dim tabla As DataTable
        If TypeOf fuente.DataSource Is DataSet Then
            tabla = CType(fuente.DataSource, DataSet).Tables(fuente.DataMember)
        ElseIf TypeOf fuente.DataSource Is BindingSource Then
            tabla = RelacionDe(CType(fuente.DataSource, BindingSource))?.ChildTable
        Else
            Return Nothing
        End If
        Return If(tabla IsNot Nothing AndAlso tabla.ChildRelations.Count = 1, tabla.ChildRelations(0), Nothing)
    End Function
End Module
