' A record picker form. Depending on inicio.Sel (1 for Clientes, 2 for Eventos, 3 for Pagos), it
' loads that table from inicio.dbConnection into DataGrid1 and narrows it as the user types. On
' Enter or a cell click it writes the chosen row's id into inicio.NroItem and the row index into
' inicio.NroRow, sets inicio.Salida to True and closes. Load runs CargarGrilla, which binds
' dbDataTable and formats the grid. Each change to Text1 builds wildcard patterns, re-queries
' through FiltrarGrilla and then highlights the first matching row. Option Compare Text makes the
' = and Like comparisons here case-insensitive.
Option Compare Text

Imports System.Windows.Forms

Friend Class ItemSel
	Inherits System.Windows.Forms.Form

	Private ReadOnly dbDataSet As New DataSet()
    ''' <summary>
    ''' The single table that every query fills and the grid binds to; each load or filter clears it
    ''' first, so rows never pile up across searches.
    ''' </summary>
    Private ReadOnly dbDataTable As New DataTable()


    ''' <summary>
    ''' Row count after the last fill, shown in the "Registro: n de m" label.
    ''' </summary>
    Private Totalregistros As Long
    ''' <summary>
    ''' Zero-based index of the current row; labels show it plus one, and it is set to -1 when a
    ''' load returns no rows, so the label reads "0 de 0".
    ''' </summary>
    Private RegistroActual As Long

    ''' <summary>
    ''' Form-level shortcuts: F12 closes, Escape resets the search, F1/F2/F3 toggle the search mode
    ''' check boxes and then reset the search the same way.
    ''' </summary>
    Private Sub ItemSel_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 shifts the modifier bits down, e.g. Shift+A has KeyData
        ' &H10041, giving 1; Ctrl gives 2 and Alt gives 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        ' Lets the Rows(0) access below fail silently when the grid has no rows.
        On Error Resume Next

        ' Closing here leaves inicio.Salida False (set in CargarGrilla), so the caller sees no
        ' selection.
        If KeyCode = System.Windows.Forms.Keys.F12 Then
            Me.Close()
        End If

        ' Clearing Text1 fires Text1_TextChanged, which re-queries with an empty pattern; the red
        ' selection color set on Enter in Text1_KeyPress is restored to the system highlight
        ' before the first cell is reselected.
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.Text1.Text = ""
            Me.DataGrid1.ClearSelection()
            Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
            DataGrid1.Focus()
            Me.DataGrid1.Rows(0).Cells(0).Selected = True
            Me.Text1.Focus()
        End If
        ' CheckBox1 decides whether the first word gets a leading wildcard, i.e. match anywhere
        ' versus match at the start; its own CheckedChanged handler also runs the same reset.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            If CheckBox1.Checked = True Then
                Me.CheckBox1.Checked = False
            Else
                Me.CheckBox1.Checked = True
            End If
            Me.Text1.Text = ""
            Me.DataGrid1.ClearSelection()
            Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
            DataGrid1.Focus()
            Me.DataGrid1.Rows(0).Cells(0).Selected = True
            Me.Text1.Focus()
        End If
        ' Unchecking PorCodigo also unchecks PorDocumento, so both off means searching by name
        ' (clients) or by Tipo Evento / Pago.
        If KeyCode = System.Windows.Forms.Keys.F2 Then
            If PorCodigo.Checked = True Then
                Me.PorCodigo.Checked = False
                Me.PorDocumento.Checked = False
            Else
                Me.PorCodigo.Checked = True
            End If
            Me.Text1.Text = ""
            Me.DataGrid1.ClearSelection()
            Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
            DataGrid1.Focus()
            Me.DataGrid1.Rows(0).Cells(0).Selected = True
            Me.Text1.Focus()
        End If
        ' Document search exists only for clients, matching the PorDocumento visibility set on
        ' load.
        If inicio.Sel = 1 Then
            If KeyCode = System.Windows.Forms.Keys.F3 Then
                If PorDocumento.Checked = True Then
                    Me.PorDocumento.Checked = False
                Else
                    Me.PorDocumento.Checked = True
                    Me.PorCodigo.Checked = False
                End If
                Me.Text1.Text = ""
                Me.DataGrid1.ClearSelection()
                Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
                DataGrid1.Focus()
                Me.DataGrid1.Rows(0).Cells(0).Selected = True
                Me.Text1.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' PorDocumento is shown only for clients because only that query has a Documento column.
    ''' </summary>
    Private Sub ItemSel_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        If inicio.Sel = 1 Then
            PorDocumento.Visible = True
        Else
            PorDocumento.Visible = False
        End If


        ' MOk runs on both paths so the cursor changed by CambiarCursor is restored even when the
        ' query throws; in VB the Catch also fills Err, whose description is shown.
        Try
            inicio.CambiarCursor()
            CargarGrilla()
            inicio.MOk()
        Catch
            inicio.MOk()
            MsgBox(Err.Description)
        End Try

    End Sub
    Sub CargarGrilla()
        dbDataTable.Clear()
        ' Cleared so the unfiltered query appends nothing after the table name.
        inicio.Cadena2 = ""

        If inicio.Sel = 1 Then
            ' The name column is built with Access-style & concatenation as "Apellido Nombre" and
            ' aliased "Apellido y Nombre"; the search scan refers to the column by that alias, and
            ' ordering by name then id keeps rows with equal names in a fixed order.
            Dim Consulta As New OleDb.OleDbDataAdapter("SELECT  (Clientes.Apellido & ' ' & Clientes.Nombre) as [Apellido y Nombre], Clientes.[Id Cliente], Clientes.Documento, Clientes.Direccion  FROM  Clientes " & inicio.Cadena2 & "  order by (Clientes.Apellido & ' ' & Clientes.Nombre), [Id Cliente]", inicio.dbConnection)
            Consulta.FillSchema(dbDataSet, SchemaType.Source, "Clientes")
            Consulta.Fill(dbDataTable)
            Me.Text = "Clientes"
            Me.JrBtnNet1.Texto = "Seleccionar Clientes"
        End If
        If inicio.Sel = 2 Then
            ' Events are listed newest first.
            Dim Consulta As New OleDb.OleDbDataAdapter("SELECT * FROM Eventos " & inicio.Cadena2 & " order by [Fecha Evento] Desc", inicio.dbConnection)
            Consulta.Fill(dbDataTable)
            Me.Text = "Eventos"
            Me.JrBtnNet1.Texto = "Seleccionar Eventos"
        End If
        If inicio.Sel = 3 Then
            ' Payments load ordered by Id Pago, while FiltrarGrilla orders them by Fecha Pago
            ' descending, so the order changes after the first keystroke.
            Dim Consulta As New OleDb.OleDbDataAdapter("SELECT * FROM Pagos " & inicio.Cadena2 & " order by [Id Pago]", inicio.dbConnection)
            Consulta.Fill(dbDataTable)
            Me.Text = "Pagos"
            Me.JrBtnNet1.Texto = "Seleccionar Pagos"
        End If
        DataGrid1.DataSource = dbDataTable
        ' Only Enter in the grid or a cell click set this back to True, which is how the caller
        ' tells a choice from a plain close.
        inicio.Salida = False
        CofigGrid()

        ' Example: 25 rows with RegistroActual 0 gives "Registro: 1 de 25"; no rows gives -1 and
        ' "0 de 0".
        Totalregistros = dbDataTable.Rows.Count
        If Totalregistros = 0 Then RegistroActual = -1
        Me.JrBtnNet17.Texto = "Registro: " & RegistroActual + 1 & " de " & Totalregistros

    End Sub
    ''' <summary>
    ''' Called after binding so that sizing reflects the loaded data.
    ''' </summary>
    Sub CofigGrid()
        DataGrid1.AutoGenerateColumns = True
        DataGrid1.ScrollBars = ScrollBars.Both

        ' Only the last of these three assignments stays on DataGrid1.Font: a bold copy of the
        ' cell style's font.
        Me.DataGrid1.Font = New Font("Microsof Sans Serif", 12)
        DataGrid1.Font = New Font(DataGrid1.DefaultCellStyle.Font.Size, 12)
        DataGrid1.Font = New Font(DataGrid1.DefaultCellStyle.Font, FontStyle.Bold)

        Me.DataGrid1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        If inicio.Sel = 4 Then
        End If
        If inicio.Sel = 2 Then
        End If

        ' Columns and rows are sized to their contents after the font change so the bold text
        ' fits.
        DataGrid1.AutoResizeColumns()
        DataGrid1.AutoResizeRows()

    End Sub
    ''' <summary>
    ''' Re-queries the current entity with a SQL LIKE pattern built by Text1_TextChanged; the column
    ''' searched follows the PorCodigo/PorDocumento check boxes.
    ''' </summary>
    Sub FiltrarGrilla(ByVal Cadena As String)
        ' An empty pattern becomes "%", so LIKE matches every row whose searched column is not
        ' null.
        If Cadena = "" Then Cadena = "%"
        Dim CommandFitrado As OleDb.OleDbCommand = Nothing
        Dim AdaptadorFitrado As New OleDb.OleDbDataAdapter()

        inicio.Cadena2 = ""

        If inicio.Sel = 1 Then
            If PorCodigo.Checked Then
                ' Each query has two positional ? placeholders, filled below with the pattern and
                ' its upper-case form.
                CommandFitrado = _
                New OleDb.OleDbCommand("SELECT   (Clientes.Apellido & ' ' & Clientes.Nombre) as [Apellido y Nombre], Clientes.[Id Cliente], Clientes.[Documento], Clientes.Direccion  From  Clientes  " & _
                "Where ( Clientes.[Id Cliente] like ? or  Clientes.[Id Cliente] like ? )" & inicio.Cadena2 & " order by (Clientes.Apellido & ' ' & Clientes.Nombre), [Id Cliente]", inicio.dbConnection)
            ElseIf PorDocumento.Checked Then
                CommandFitrado = _
                New OleDb.OleDbCommand("SELECT (Clientes.Apellido & ' ' & Clientes.Nombre) as [Apellido y Nombre], Clientes.[Id Cliente], Clientes.[Documento], Clientes.Direccion " & _
                "FROM Clientes  " & _
                "Where ( Clientes.[Documento] like ? or  Clientes.[Documento] like ? )" & inicio.Cadena2 & " order by (Clientes.Apellido & ' ' & Clientes.Nombre), [Id Cliente]", inicio.dbConnection)
            Else
                ' The name filter repeats the same concatenation as the displayed column, so what
                ' is typed matches what is shown.
                CommandFitrado = _
                New OleDb.OleDbCommand("SELECT   (Clientes.Apellido & ' ' & Clientes.Nombre) as [Apellido y Nombre], Clientes.[Id Cliente], Clientes.[Documento], Clientes.Direccion  " & _
                 "From  Clientes  Where ( (Clientes.Apellido & ' ' & Clientes.Nombre) like ? or (Clientes.Apellido & ' ' & Clientes.Nombre) like ? )" & inicio.Cadena2 & " order by (Clientes.Apellido & ' ' & Clientes.Nombre), [Id Cliente]", inicio.dbConnection)
            End If
        End If
        ' Events are searched by Id Evento in code mode, otherwise by Tipo Evento.
        If inicio.Sel = 2 Then
            If PorCodigo.Checked Then
                CommandFitrado = _
                New OleDb.OleDbCommand("SELECT * FROM Eventos  " & _
                "Where ( Eventos.[Id Evento] like ? or  Eventos.[Id Evento] like ? )" & inicio.Cadena2 & " order by [Fecha Evento] Desc", inicio.dbConnection)
            Else
                CommandFitrado = _
                New OleDb.OleDbCommand("SELECT * FROM Eventos  " & _
                "Where ( Eventos.[Tipo Evento] like ? or  Eventos.[Tipo Evento] like ? )" & inicio.Cadena2 & " order by [Fecha Evento] Desc", inicio.dbConnection)

            End If
        End If
        ' Payments are searched by Id Pago in code mode, otherwise by the Pago column.
        If inicio.Sel = 3 Then
            If PorCodigo.Checked Then
                CommandFitrado = _
                New OleDb.OleDbCommand("SELECT  * FROM Pagos " & _
                "Where ( Pagos.[Id Pago] like ? or  Pagos.[Id Pago] like ? )" & inicio.Cadena2 & " order by Pagos.[Fecha Pago] Desc", inicio.dbConnection)
            Else
                CommandFitrado = _
                New OleDb.OleDbCommand("SELECT  * FROM Pagos " & _
                "Where ( Pagos.[Pago] like ? or  Pagos.[Pago] like ? )" & inicio.Cadena2 & " order by Pagos.[Fecha Pago] Desc", inicio.dbConnection)
            End If
        End If
        If CommandFitrado IsNot Nothing Then
            ' OleDb binds parameters by position, not name, so the order of these calls must
            ' follow the ? order; e.g. "pe%" and "PE%".
            CommandFitrado.Parameters.AddWithValue("@Cadena", Cadena)
            CommandFitrado.Parameters.AddWithValue("@CadenaMayusculas", UCase(Cadena))
        End If

        ' RegistroActual is not changed here; Text1_TextChanged sets it after scanning the
        ' refreshed rows.
        dbDataTable.Clear()
        AdaptadorFitrado.SelectCommand = CommandFitrado
        AdaptadorFitrado.Fill(dbDataTable)
        Me.DataGrid1.DataSource = dbDataTable
        Totalregistros = dbDataTable.Rows.Count
        Me.JrBtnNet17.Texto = "Registro: " & RegistroActual + 1 & " de " & Totalregistros

    End Sub


    ''' <summary>
    ''' Builds two patterns from the same words: inicio.Cadena with * for the VB Like scan, and
    ''' inicio.Cadena2 with % for the SQL filter.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        Dim Texto As String
        Dim Palabra As String

        inicio.Cadena = ""
        inicio.Cadena2 = ""
        Texto = Text1.Text

        ' Viene a Buscar Por aca
        Dim separador As String = " ,.:" & Chr(9)
        ' Converting the string to Char() makes each character a separator: space, comma, period,
        ' colon and tab.
        Dim Palabras() As String = Texto.Split(CType(separador, Char()))
        Dim PrimeraVez As Boolean = False

        ' Example with CheckBox1 unchecked: "garcia, ju" splits into "garcia", "" and "ju"; the
        ' empty piece is skipped, giving Cadena "garcia* ju*" and Cadena2 "garcia% ju%". With
        ' CheckBox1 checked a leading wildcard is added: "*garcia* ju*".
        For Each Palabra In Palabras
            If Palabra = "" Then
            Else
                If PrimeraVez Then
                    inicio.Cadena = inicio.Cadena & " "
                    inicio.Cadena2 = inicio.Cadena2 & " "
                Else
                    If CheckBox1.Checked Then
                        inicio.Cadena = "*" & inicio.Cadena
                        inicio.Cadena2 = "%" & inicio.Cadena2
                    End If
                End If
                inicio.Cadena = inicio.Cadena & Palabra & "*"
                inicio.Cadena2 = inicio.Cadena2 & Palabra & "%"
            End If
            PrimeraVez = True
        Next Palabra
        ' The SQL filter narrows the table; the loop below then picks the row to highlight.
        FiltrarGrilla(inicio.Cadena2)

        Dim Fila As Long
        ' Walks the refreshed rows and selects the first cell of the first row whose searched
        ' column matches Cadena; UCase on both sides plus Option Compare Text make the test
        ' case-insensitive. RegistroActual ends at the matched row, at the last row if none
        ' matches, and keeps its old value when there are no rows.
        For Fila = 0 To DataGrid1.RowCount - 1
            DataGrid1.ClearSelection()
            RegistroActual = Fila
            Select Case inicio.Sel
                Case 1
                    If PorCodigo.Checked Then
                        If UCase(DataGrid1.Rows(Fila).Cells("Id Cliente").Value.ToString) Like UCase(inicio.Cadena) Then
                            DataGrid1.Refresh()
                            DataGrid1.Rows(Fila).Cells(0).Selected = True
                            Exit For
                        End If
                    ElseIf PorDocumento.Checked Then
                        If UCase(DataGrid1.Rows(Fila).Cells("Documento").Value.ToString) Like UCase(inicio.Cadena) Then
                            DataGrid1.Refresh()
                            DataGrid1.Rows(Fila).Cells(0).Selected = True
                            Exit For
                        End If
                    Else
                        If UCase(DataGrid1.Rows(Fila).Cells("Apellido y Nombre").Value.ToString) Like UCase(inicio.Cadena) Then
                            DataGrid1.Refresh()
                            DataGrid1.Rows(Fila).Cells(0).Selected = True
                            Exit For
                        End If
                    End If

                Case 2
                    If PorCodigo.Checked Then
                        If UCase(DataGrid1.Rows(Fila).Cells("Id Evento").Value.ToString) Like UCase(inicio.Cadena) Then
                            DataGrid1.Refresh()
                            DataGrid1.Rows(Fila).Cells(0).Selected = True
                            Exit For
                        End If
                    Else
                        If UCase(DataGrid1.Rows(Fila).Cells("Tipo Evento").Value.ToString) Like UCase(inicio.Cadena) Then
                            DataGrid1.Refresh()
                            DataGrid1.Rows(Fila).Cells(0).Selected = True
                            Exit For
                        End If
                    End If
                Case 3
                    If PorCodigo.Checked Then
                        If UCase(DataGrid1.Rows(Fila).Cells("Id Pago").Value.ToString) Like UCase(inicio.Cadena) Then
                            DataGrid1.Refresh()
                            DataGrid1.Rows(Fila).Cells(0).Selected = True
                            Exit For
                        End If
                    Else
                        If UCase(DataGrid1.Rows(Fila).Cells("Pago").Value.ToString) Like UCase(inicio.Cadena) Then
                            DataGrid1.Refresh()
                            DataGrid1.Rows(Fila).Cells(0).Selected = True
                            Exit For
                        End If
                    End If
            End Select
        Next
        Me.JrBtnNet17.Texto = "Registro: " & RegistroActual + 1 & " de " & Totalregistros

    End Sub

    ''' <summary>
    ''' Repeats the form's F12 and Escape handling for when the text box has focus.
    ''' </summary>
    Private Sub Text1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Text1.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.F12 Then
            Me.Close()
        End If
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            ' Covers the Rows(0) access on an empty grid.
            On Error Resume Next
            Me.Text1.Text = ""
            Me.DataGrid1.ClearSelection()
            Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
            DataGrid1.Focus()
            Me.DataGrid1.Rows(0).Cells(0).Selected = True
            Me.Text1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter (13) hands control to the grid: with empty text it first selects the first cell, and
    ''' the red selection color marks that pressing Enter again in the grid will confirm.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        On Error Resume Next
        If KeyAscii = 13 Then
            If Text1.Text = "" Then
                Me.DataGrid1.Rows(0).Cells(0).Selected = True
            End If
            Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.Red
            DataGrid1.Focus()
        End If
        ' KeyChar is written back from KeyAscii; a zero code marks the key handled so the text box
        ' ignores it.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the current row's id column for the active entity into inicio.NroItem as an Integer,
    ''' and its index into inicio.NroRow.
    ''' </summary>
    Sub Seleccion()
        ' If CurrentRow is Nothing or the id can't be converted, the failing assignment is skipped
        ' and the previous value stays.
        On Error Resume Next

        Select Case inicio.Sel
            Case 1
                inicio.NroItem = CType(DataGrid1.CurrentRow.Cells("Id Cliente").Value, Integer)
            Case 2
                inicio.NroItem = CType(DataGrid1.CurrentRow.Cells("Id Evento").Value, Integer)
            Case 3
                inicio.NroItem = CType(DataGrid1.CurrentRow.Cells("Id Pago").Value, Integer)
        End Select
        inicio.NroRow = DataGrid1.CurrentRow.Index


    End Sub

    Private Sub DataGrid1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellClick
        ' Header clicks report RowIndex -1 and are ignored, so only a click on a data row selects
        ' it and closes the form.
        If e.RowIndex < 0 OrElse DataGrid1.CurrentRow Is Nothing Then Exit Sub
        Seleccion()
        inicio.Salida = True
        Me.Close()
    End Sub

    Private Sub DataGrid1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentClick

    End Sub

    ''' <summary>
    ''' Keeps the record label in step as the user moves through the grid, e.g. entering row index 4
    ''' shows "Registro: 5 de …".
    ''' </summary>
    Private Sub DataGrid1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellEnter
        RegistroActual = DataGrid1.CurrentRow.Index
        Me.JrBtnNet17.Texto = "Registro: " & RegistroActual + 1 & " de " & Totalregistros
    End Sub

    ''' <summary>
    ''' Enter confirms the current row; Escape and F12 behave as in the form handler.
    ''' </summary>
    Private Sub DataGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGrid1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Seleccion()
            inicio.Salida = True
            Me.Close()
        End If
        If e.KeyCode = Keys.Escape Then
            On Error Resume Next
            Me.Text1.Text = ""
            Me.DataGrid1.ClearSelection()
            Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
            DataGrid1.Focus()
            Me.DataGrid1.Rows(0).Cells(0).Selected = True
            Me.Text1.Focus()
        End If
        If e.KeyCode = Keys.F12 Then
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' Clearing Text1 re-runs the search under the new leading-wildcard setting.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        On Error Resume Next
        Me.Text1.Text = ""
        Me.DataGrid1.ClearSelection()
        Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
        DataGrid1.Focus()
        Me.DataGrid1.Rows(0).Cells(0).Selected = True
        Me.Text1.Focus()
    End Sub

    ''' <summary>
    ''' Turning code search on unchecks PorDocumento and sorts by the entity's id column; turning it
    ''' off sorts by the first column, which for clients is the name.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PorCodigo.CheckedChanged
        On Error Resume Next
        Me.Text1.Text = ""
        Me.DataGrid1.ClearSelection()
        Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
        DataGrid1.Focus()
        Me.DataGrid1.Rows(0).Cells(0).Selected = True
        If PorCodigo.Checked Then
            Me.PorDocumento.Checked = False
            If inicio.Sel = 1 Then
                DataGrid1.Sort(DataGrid1.Columns("Id Cliente"), System.ComponentModel.ListSortDirection.Ascending)
            Else
                If inicio.Sel = 2 Then
                    DataGrid1.Sort(DataGrid1.Columns("Id Evento"), System.ComponentModel.ListSortDirection.Ascending)
                Else
                    If inicio.Sel = 3 Then
                        DataGrid1.Sort(DataGrid1.Columns("Id Pago"), System.ComponentModel.ListSortDirection.Ascending)
                    End If
                End If
            End If

        Else
            DataGrid1.Sort(DataGrid1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        End If
        Me.Text1.Focus()
    End Sub

    ''' <summary>
    ''' Only for Sel 1 or 8 does this reset and re-sort; turning document search on unchecks
    ''' PorCodigo and, for clients, sorts by Documento.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PorDocumento.CheckedChanged
        On Error Resume Next
        If inicio.Sel = 1 Or inicio.Sel = 8 Then
            Me.Text1.Text = ""
            Me.DataGrid1.ClearSelection()
            Me.DataGrid1.DefaultCellStyle.SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
            DataGrid1.Focus()
            Me.DataGrid1.Rows(0).Cells(0).Selected = True
            If PorDocumento.Checked Then
                Me.PorCodigo.Checked = False
                If inicio.Sel = 1 Then
                    DataGrid1.Sort(DataGrid1.Columns("Documento"), System.ComponentModel.ListSortDirection.Ascending)
                Else
                    If inicio.Sel = 2 Then
                        DataGrid1.Sort(DataGrid1.Columns("Tipo Evento"), System.ComponentModel.ListSortDirection.Ascending)
                    Else
                        If inicio.Sel = 3 Then
                            DataGrid1.Sort(DataGrid1.Columns("Pago"), System.ComponentModel.ListSortDirection.Ascending)
                        End If
                    End If
                End If
            Else

                DataGrid1.Sort(DataGrid1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            End If
        End If
        ' Focus goes back to the text box whatever the Sel value, so typing can continue.
        Me.Text1.Focus()
    End Sub

    Private Sub JrBtnNet17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JrBtnNet17.Click


    End Sub

    Private Sub JrBtnNet1_Click(sender As Object, e As EventArgs) Handles JrBtnNet1.Click

    End Sub
End Class
