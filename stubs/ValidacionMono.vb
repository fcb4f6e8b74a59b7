' Stand-in for what Mono's Windows Forms leaves out, so that the forms' bindings work as on
' Windows:
' - ContainerControl.Validate is not implemented there, and BindingSource.EndEdit does not pull
'   the controls' values into the data source, so a value typed or set in a bound box would not
'   reach the row the forms save. Under Mono, every binding writes its value as soon as its control
'   changes, without the row showing itself again in the other boxes, where one that the same
'   keystroke changed (FormManager's quantity, whose handler sets the total first) would lose what
'   was typed. A box that a handler changes while bindings are showing a row's values (FormManager's
'   totals, worked out from boxes of the old row and of the new) is written once the move is done,
'   as Windows' EndEdit writes it, not into the new row halfway.
' - A BindingSource whose DataSource is another BindingSource and whose DataMember names a
'   relation (ClientesEventos, EventosPagos) loses that DataMember when the parent has no rows yet,
'   as when the designer sets it, and then shows the parent's rows. Under Mono it is given the
'   related rows of the parent's current row (none while that row has no key yet), follows the
'   parent as it moves, and its bindings read their values again whenever its current row changes.
' - Binding's constructor drops its formattingEnabled argument (True in every designer), so a value
'   that can't be shown or parsed, as an empty number, throws out of the binding: out of a form's
'   Load, where the table's fill swallows it and the grid and the navigator never hear of the rows,
'   or out of a keystroke, ending the program. Formatting is on before a form fills its tables
'   (Principal.Abrir, FormManager's Load): the binding reports such a value and the row keeps its
'   own, and an emptied box stores its DataSourceNullValue (DBNull for a number), as on Windows. A control that can't show its row's
'   value (a date picker on an empty date) keeps its own, which Windows' EndEdit writes into the
'   row: under Mono it is written as soon as the control keeps it.
' - BindingSource.AddNew leaves the current row where it was; on Windows the new row becomes the
'   current one, which the navigator shows and the form's boxes then fill.
' - For a list's first row, or for the rows a table is filled with as its form loads,
'   CurrencyManager raises PositionChanged before ListChanged, so a grid is moved to a row it doesn't
'   hold yet, takes it for its own new row and adds another, and fails. And a saved new row is
'   announced as added again, which the grid showed a second time, blank. Each time the grid binds,
'   it follows the position once it holds the row, and adds no row that it holds.
Friend Module ValidacionMono
    Private ReadOnly Relacionados As New HashSet(Of BindingSource)
    Private ReadOnly Renovados As New HashSet(Of Binding)
    Private ReadOnly Rejillas As New HashSet(Of DataGridView)
    Private ReadOnly Seguidas As New HashSet(Of BindingSource)
    Private ReadOnly Formateados As New HashSet(Of Binding)
    Private ReadOnly PosicionDelGestor As Reflection.FieldInfo = GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    Private ReadOnly AnunciarActual As Reflection.MethodInfo = GetType(CurrencyManager).GetMethod("OnCurrentChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    Private ReadOnly Seguidores As New Dictionary(Of DataGridView, Manejadores)
    Private ReadOnly Mostrando As New Stack(Of Binding)
    Private ReadOnly Pendientes As New List(Of Binding)

    Friend Sub Instalar()
        EnLaEspera(AddressOf Ajustar)
    End Sub

    ''' <summary>Under Mono, hands each open form to ajuste whenever the program waits for input.</summary>
    Friend Sub EnLaEspera(ajuste As Action(Of Form))
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        AddHandler Application.Idle,
            Sub()
                For Each f As Form In Application.OpenForms
                    ajuste(f)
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
                SeguirAltas(fuente)
                If Formateados.Add(b) Then
                    AddHandler b.BindingComplete, AddressOf Completada
                    AddHandler b.Parse, AddressOf Vaciada
                    AddHandler b.Format, Sub() Mostrando.Push(b)
                    ComponentModel.TypeDescriptor.GetEvents(b.Control).Find(b.PropertyName & "Changed", False)?.AddEventHandler(b.Control, New EventHandler(Sub() Cambiada(b)))
                    b.FormattingEnabled = True
                    b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                End If
            ElseIf Relacionados.Contains(fuente) AndAlso Renovados.Add(b) Then
                ' With formatting on, an empty value the control can't show is reported, not thrown.
                b.ReadValue()
            End If
        Next
        Dim rejilla As DataGridView = TryCast(c, DataGridView)
        If rejilla IsNot Nothing Then
            Dim fuente As BindingSource = TryCast(rejilla.DataSource, BindingSource)
            If Not renovar Then
                Relacionar(fuente)
            ElseIf Relacionados.Contains(fuente) AndAlso Rejillas.Add(rejilla) Then
                ' The grid took its columns from the parent's rows: it takes them again.
                rejilla.DataSource = Nothing
                rejilla.DataSource = fuente
            End If
            If renovar AndAlso rejilla.DataSource IsNot Nothing AndAlso Not Seguidores.ContainsKey(rejilla) Then SeguirLista(rejilla)
        End If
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
        ' No rows by their state, as BindingSource gives a list its own Filter and clears a RowFilter.
        Dim vacia As New DataView(relacion.ChildTable, "", "", DataViewRowState.None)
        Dim fila As DataRow = Nothing, clave As Object = Nothing
        Dim enlazar As EventHandler =
            Sub()
                Dim actual As DataRowView = TryCast(padre.Current, DataRowView)
                Dim valor As Object = If(actual Is Nothing, Nothing, actual.Row(relacion.ParentColumns(0)))
                If actual IsNot Nothing AndAlso actual.Row Is fila AndAlso Equals(valor, clave) Then Return
                fila = If(actual Is Nothing, Nothing, actual.Row)
                clave = valor
                Dim lista As DataView = If(actual Is Nothing OrElse IsDBNull(valor), vacia, actual.CreateChildView(relacion))
                ' Mono's CurrencyManager keeps its position when its list is replaced, past the end
                ' of a shorter one; as on Windows, the new list is shown from its first row.
                PosicionDelGestor.SetValue(hijo.CurrencyManager, If(lista.Count > 0, 0, -1))
                Fijar(Sub() hijo.DataSource = lista)
                Fijar(Sub() hijo.DataMember = "")
                AnunciarActual.Invoke(hijo.CurrencyManager, {EventArgs.Empty})
            End Sub
        ' The related rows of the parent's current row, followed as it changes.
        AddHandler padre.CurrentChanged, enlazar
        AddHandler padre.CurrentItemChanged, enlazar
        AddHandler hijo.CurrentChanged, Sub() Renovados.RemoveWhere(Function(b) b.DataSource Is hijo)
        enlazar(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>A value the control can't show leaves it its own, which is written into the row.</summary>
    Private Sub Completada(sender As Object, e As BindingCompleteEventArgs)
        If e.BindingCompleteContext <> BindingCompleteContext.ControlUpdate Then Return
        If e.BindingCompleteState = BindingCompleteState.Exception Then e.Binding.WriteValue()
        Mostrando.Pop()
    End Sub

    ''' <summary>A control's value is written into its row; while bindings are showing a row's
    ''' values, once the program has done with what it is doing (the move that showed them); not
    ''' while its own binding is showing it.</summary>
    Private Sub Cambiada(b As Binding)
        If Mostrando.Count = 0 Then
            Escribir(b)
        ElseIf Mostrando.Peek() IsNot b AndAlso Not Pendientes.Contains(b) Then
            Pendientes.Add(b)
            If Pendientes.Count = 1 Then Threading.SynchronizationContext.Current.Post(AddressOf EscribirPendientes, Nothing)
        End If
    End Sub

    Private Sub EscribirPendientes(estado As Object)
        Do While Pendientes.Count > 0
            Dim b As Binding = Pendientes(0)
            Pendientes.RemoveAt(0)
            Escribir(b)
        Loop
    End Sub

    ''' <summary>The row takes the control's value without its bindings showing it again: a box
    ''' that the same keystroke changed and that is not written yet (FormManager's quantity, whose
    ''' handler sets the total first) keeps what was typed.</summary>
    Private Sub Escribir(b As Binding)
        Dim enlaces As Binding() = b.BindingManagerBase.Bindings.Cast(Of Binding).ToArray()
        For Each x As Binding In enlaces
            x.ControlUpdateMode = ControlUpdateMode.Never
        Next
        Try
            b.WriteValue()
        Finally
            For Each x As Binding In enlaces
                x.ControlUpdateMode = ControlUpdateMode.OnPropertyChanged
            Next
        End Try
    End Sub

    ''' <summary>An emptied box bound to other than text stores the binding's DataSourceNullValue.</summary>
    Private Sub Vaciada(sender As Object, e As ConvertEventArgs)
        If Equals(e.Value, "") AndAlso e.DesiredType IsNot GetType(String) Then e.Value = CType(sender, Binding).DataSourceNullValue
    End Sub

    ''' <summary>The row that AddNew adds, still new (not yet in its table), becomes the current one.</summary>
    Private Sub SeguirAltas(fuente As BindingSource)
        If fuente Is Nothing OrElse Not Seguidas.Add(fuente) Then Return
        AddHandler fuente.ListChanged,
            Sub(o, e)
                If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso e.NewIndex <> fuente.Position AndAlso e.NewIndex < fuente.Count AndAlso
                   TryCast(fuente(e.NewIndex), DataRowView)?.IsNew Then fuente.Position = e.NewIndex
            End Sub
    End Sub

    ''' <summary>The grid's own handlers of its manager's PositionChanged and ListChanged go only
    ''' as far as the grid holds the manager's rows: it moves once it holds the row, and adds no row
    ''' that it holds already.</summary>
    Private Sub SeguirLista(rejilla As DataGridView)
        Dim gestor = CType(rejilla.BindingContext(rejilla.DataSource, rejilla.DataMember), CurrencyManager)
        Dim d As Manejadores = Nothing
        If Not Seguidores.TryGetValue(rejilla, d) Then
            Dim posicion = CType([Delegate].CreateDelegate(GetType(EventHandler), rejilla, "OnListPositionChanged"), EventHandler)
            Dim lista = CType([Delegate].CreateDelegate(GetType(ComponentModel.ListChangedEventHandler), rejilla, "OnListChanged"), ComponentModel.ListChangedEventHandler)
            Dim filas As Func(Of Integer) = Function() rejilla.Rows.Count - If(rejilla.NewRowIndex >= 0, 1, 0)
            d = New Manejadores With {
                .PropioPosicion = posicion, .PropioLista = lista,
                .Posicion = Sub(o, e)
                                If filas() >= CType(o, BindingManagerBase).Count Then
                                    posicion(o, e)
                                ElseIf rejilla.IsHandleCreated Then
                                    rejilla.BeginInvoke(posicion, o, e)
                                End If
                            End Sub,
                .Lista = Sub(o, e)
                             If e.ListChangedType <> ComponentModel.ListChangedType.ItemAdded OrElse filas() < CType(o, BindingManagerBase).Count Then lista(o, e)
                         End Sub}
            Seguidores(rejilla) = d
            ' Each binding of the grid, as when its form is created before its Load, takes its own
            ' handlers again.
            AddHandler rejilla.DataBindingComplete, Sub() SeguirLista(rejilla)
        End If
        RemoveHandler gestor.PositionChanged, d.PropioPosicion
        RemoveHandler gestor.PositionChanged, d.Posicion
        AddHandler gestor.PositionChanged, d.Posicion
        RemoveHandler gestor.ListChanged, d.PropioLista
        RemoveHandler gestor.ListChanged, d.Lista
        AddHandler gestor.ListChanged, d.Lista
    End Sub

    ''' <summary>A grid's own handlers of its manager, and those that run them as far as it holds the rows.</summary>
    Private Class Manejadores
        Public PropioPosicion, Posicion As EventHandler
        Public PropioLista, Lista As ComponentModel.ListChangedEventHandler
    End Class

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
        ElseIf TypeOf fuente.DataSource Is DataView Then
            tabla = CType(fuente.DataSource, DataView).Table
        ElseIf TypeOf fuente.DataSource Is BindingSource Then
            tabla = RelacionDe(CType(fuente.DataSource, BindingSource))?.ChildTable
        Else
            Return Nothing
        End If
        Return If(tabla IsNot Nothing AndAlso tabla.ChildRelations.Count = 1, tabla.ChildRelations(0), Nothing)
    End Function
End Module
