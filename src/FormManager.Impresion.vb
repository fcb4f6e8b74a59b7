' Draws the form's three printed documents with GDI+ and holds a few small button and text-change
' handlers. ImprimirInforme prints a multi-page event report with customer data, prices, totals,
' payments and a signature line, and Button8 opens it in a preview. ImprimirRecibo prints a
' single-page receipt drawn twice, one copy above the other, from Button1. ImprimirNota prints a
' one-page order sheet titled COMANDA from Button2. The PrintPage handlers share the form-level
' counters linea_actual (current line), pagina (page number) and Linea_Pago (next payment row),
' and place each text at y = linea_actual * Altura, so the button handlers reset these counters
' before each print or preview starts.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports JR.Utils.GUI.Forms

Partial Public Class FormManager
    Inherits System.Windows.Forms.Form

#Region "Impresion Informe"

    Private Sub ImprimirInforme_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles ImprimirInforme.PrintPage
        Dim texto As String
        ' Created on every call, and disposed on both exit paths: the page break inside the loop
        ' and the end of the report.
        Dim fuenteTexto As New Font("arial", 12, FontStyle.Bold)
        Dim Altura As Integer
        Dim Linea As Integer
        Dim pfd As New StringFormat

        ' GetHeight returns a Single, and assigning it to an Integer rounds it, so every line step
        ' below is the same whole number of units.
        Altura = fuenteTexto.GetHeight(e.Graphics)

        pfd.Alignment = StringAlignment.Near

        ' linea_actual is not cleared here; page 1 starts from the 0 set by the button handler,
        ' and later pages start from the 0 set at the page break, so this gives a two-line top
        ' margin.
        linea_actual += 2

        ' The logo is drawn as text, in the font stored in My.Settings.Fuente, near the left edge
        ' at x 20.
        texto = My.Settings.Logo
        e.Graphics.DrawString(texto, My.Settings.Fuente, Brushes.Black, 20, linea_actual * Altura, pfd)
        pfd.Alignment = StringAlignment.Far

        'numeracion de paginas
        texto = "Página: " & pagina
        ' With Far alignment the given x is where the text ends. The x is Right minus the
        ' character count, so "Página: 1" (9 characters) ends at Right - 9.
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, e.PageSettings.PrintableArea.Right - texto.Length, linea_actual * Altura, pfd)
        linea_actual += 1

        ' Only the first page carries the header, the price table and the payment headings; later
        ' pages go straight to the remaining payments.
        If pagina = 1 Then
            pfd.Alignment = StringAlignment.Center

            linea_actual += 2
            texto = "Apellido : " & ApellidoTextBox.Text
            ' With Center alignment the x is the middle of the text. Right / 2 minus half the
            ' character count puts a 20-character line at 400 - 10 = 390 when Right is 800.
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
            linea_actual += 1
            texto = " Nombre : " & NombreTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
            linea_actual += 1
            texto = "Evento : " & Tipo_EventoComboBox.Text & "         Fecha : " & FechaEventoDateTimePicker.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
            linea_actual += 1
            texto = "Telefono : " & Telefono_FijoTextBox.Text & "     Celular : " & CelularTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
            linea_actual += 1
            texto = "Dirección : " & DireccionTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
            linea_actual += 1
            texto = "Documento : " & DocumentoTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
            linea_actual += 1
            texto = "Estado : " & EstadoComboBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)

            ' Column headings at x 200, 400 and 600; each row below puts its label at 50 and its
            ' values under these same three x positions.
            linea_actual += 3
            pfd.Alignment = StringAlignment.Near
            texto = "Cantidad"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
            texto = "Precio"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 400, linea_actual * Altura, pfd)
            texto = "SubTotal"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 2


            ' Each of these four rows draws label, quantity, unit price and the value shown under
            ' SubTotal, read straight from the form's controls as text, with no formatting.
            texto = "Mayores"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
            texto = MayoresTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
            texto = Precio_MayoresTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 400, linea_actual * Altura, pfd)
            texto = Mayores.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1

            texto = "Menores"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
            texto = MenoresTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
            texto = Precio_MenoresTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 400, linea_actual * Altura, pfd)
            texto = Menores.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1

            texto = "Brindis"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
            texto = BrindisTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
            texto = Precio_BrindisTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 400, linea_actual * Altura, pfd)
            texto = Brindis.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1

            ' The Impuestos row takes its quantity and price from the Mayor_Barra text boxes and
            ' its amount from the Impuestos control.
            texto = "Impuestos"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
            texto = Mayor_BarraTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
            texto = Precio_Mayor_BarraTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 400, linea_actual * Altura, pfd)
            texto = Impuestos.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 2

            texto = "Precio Total Personas"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = Precio_Total_PersonasTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1
            texto = "Precio Salon"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = Precio_SalonTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1
            ' From here the label column comes from the Item_Otros boxes rather than fixed text.
            ' The second and third rows pair their item with SADAICTextBox and AADICAPIFTextBox as
            ' the amount.
            texto = Item_OtrosTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = Precio_OtrosTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1
            texto = Item_Otros_2TextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = SADAICTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1
            texto = Item_Otros_3TextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = AADICAPIFTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1
            texto = Item_Otros_4TextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = Precio_Otros_4TextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 1
            texto = Item_Otros_5TextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = Precio_Otros_5TextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 2

            texto = "Precio Total"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 300, linea_actual * Altura, pfd)
            texto = TotalTextBox.Text
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 600, linea_actual * Altura, pfd)
            linea_actual += 2

            ' Payment section heading; the rows drawn by the loop below line up under Fecha Pago
            ' (x 200) and Pago (x 500).
            texto = "Pagos"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
            linea_actual += 2

            texto = "Fecha Pago"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
            texto = "Pago"
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 500, linea_actual * Altura, pfd)
            linea_actual += 2

        End If
        pfd.Alignment = StringAlignment.Near
        ' Linea_Pago counts the payments drawn and survives across pages, so the next page resumes
        ' with the payment after the last one drawn. For example, with 3 grid rows this draws rows
        ' 0, 1 and 2, then stops once Linea_Pago reaches 3.
        While Linea_Pago < PagosDataGridView.RowCount
            ' Incremented before drawing and before the page-break check, so the row just drawn
            ' counts as done. For example, if the break comes after row 5 (Linea 5, Linea_Pago 6),
            ' the next page resumes at row 6.
            Linea_Pago += 1
            Linea = Linea_Pago - 1

            ' Grid column 2 supplies the payment date and column 4 the amount, both printed as
            ' their ToString text.
            texto = PagosDataGridView.Item(2, Linea).Value.ToString
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)

            texto = PagosDataGridView.Item(4, Linea).Value.ToString
            e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 500, linea_actual * Altura, pfd)

            ' Only page 1 is checked for space. It breaks once nine more lines would pass the
            ' printable bottom: with Altura 19 and Bottom 1069 that is when (linea_actual + 9) *
            ' 19 > 1069, so at linea_actual 48. Later pages print all remaining payments without a
            ' check.
            If pagina = 1 And ((linea_actual + 9) * Altura > e.PageSettings.PrintableArea.Bottom) Then
                e.HasMorePages = True
                ' pagina is incremented for the next page number and linea_actual restarts at 0,
                ' while Linea_Pago is kept, so the next call continues the same payment list.
                pagina += 1
                linea_actual = 0
                fuenteTexto.Dispose()
                Exit Sub
            End If


            linea_actual += 1


        End While

        If pagina >= 1 Then
            e.HasMorePages = False
        Else
            linea_actual = 0
        End If

        ' The totals follow the last payment on whichever page the loop finished, one line below
        ' it, in the same two columns as the payments.
        linea_actual += 1

        texto = "Pagado"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
        texto = "Saldo"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 500, linea_actual * Altura, pfd)
        linea_actual += 1

        texto = Pagado.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
        texto = SaldoTextBox.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 500, linea_actual * Altura, pfd)
        linea_actual += 3

        ' Dotted signature line, ended at Right minus its 32 characters, like the page number.
        pfd.Alignment = StringAlignment.Far
        texto = "................................"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, e.PageSettings.PrintableArea.Right - texto.Length, linea_actual * Altura, pfd)

        linea_actual += 1
        pfd.Alignment = StringAlignment.Far
        texto = "Firma"
        ' Here the shift is character count times the font's point size: "Firma" is 5 characters
        ' at 12 points, so the text ends at Right - 60.
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, e.PageSettings.PrintableArea.Right - (texto.Length * fuenteTexto.SizeInPoints), linea_actual * Altura, pfd)
        ' The totals and signature mark the end of the report, so no further page is requested,
        ' and the counters go back to the start, so that the next print or preview, such as the
        ' preview's own print button, starts clean.
        e.HasMorePages = False
        linea_actual = 0
        pagina = 1
        Linea_Pago = 0
        fuenteTexto.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the report in a print preview in portrait orientation; the preview raises PrintPage
    ''' page by page until HasMorePages is False.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        ' PrintPage keeps adding to these fields and resets them only when the report ends, so
        ' they are reset here too, in case an earlier run stopped part-way.
        linea_actual = 0
        pagina = 1
        Linea_Pago = 0
        ImprimirInforme.DefaultPageSettings.Landscape = False
        PrintPreviewDialog1.Document = ImprimirInforme
        PrintPreviewDialog1.ShowDialog()
    End Sub


#End Region


    ''' <summary>
    ''' The payment button only calls Pagar; all payment handling lives there.
    ''' </summary>
    Private Sub CmdPago_Click_1(sender As System.Object, e As System.EventArgs) Handles cmdPago.Click
        Call Pagar()
    End Sub

    Private Sub ImprimirRecibo_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles ImprimirRecibo.PrintPage
        Dim texto As String
        Dim Fuente1 As New Font("arial", 50, FontStyle.Regular)
        Dim Fuente2 As New Font("arial", 20, FontStyle.Regular)
        Dim Fuente4 As New Font("arial", 16, FontStyle.Bold)
        Dim Fuente3 As New Font("arial", 14, FontStyle.Bold)
        Dim Altura As Integer
        Dim Linea As Integer
        Dim pfd As New StringFormat
        Dim Pluma_Rojo As New Pen(Brushes.Red, 6)

        ' Lines are spaced by the 16-point font, even for the 50-point X and the 20-point amount;
        ' the extra line steps after those texts leave room for their taller glyphs.
        Altura = Fuente4.GetHeight(e.Graphics)

        ' Linea serves only as the copy counter here.
        For Linea = 1 To 2

            pfd.Alignment = StringAlignment.Near
            Dim texto1 As String
            linea_actual += 2

            texto1 = My.Settings.Logo
            e.Graphics.DrawString(texto1, My.Settings.Fuente, Brushes.Black, 20, linea_actual * Altura, pfd)
            pfd.Alignment = StringAlignment.Center

            texto = "X"
            e.Graphics.DrawString(texto, Fuente1, Brushes.Black, ((e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2)), linea_actual * Altura, pfd)
            ' Red box around the X: with one character at 50 points it starts 25 left of Width / 2
            ' and is 60 wide and one Fuente1 line high. It uses Width, while the X itself is
            ' placed from Right.
            e.Graphics.DrawRectangle(Pluma_Rojo, (e.PageSettings.PrintableArea.Width / 2) - (texto.Length * Fuente1.SizeInPoints / 2), (linea_actual * Altura), (texto.Length * Fuente1.SizeInPoints) + 10, Fuente1.Height)


            pfd.Alignment = StringAlignment.Far

            ' Now() is concatenated in the current culture's date and time format and is the
            ' moment of printing, not the event date.
            texto = "Fecha: " & Now()
            e.Graphics.DrawString(texto, Fuente4, Brushes.Black, e.PageSettings.PrintableArea.Right - texto.Length, linea_actual * Altura, pfd)


            linea_actual += 4


            pfd.Alignment = StringAlignment.Center

            texto = "D.N.V.C.F."
            e.Graphics.DrawString(texto, Fuente4, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
            linea_actual += 1

            pfd.Alignment = StringAlignment.Near

            texto = "Recibí de: " & ApellidoTextBox.Text & " " & NombreTextBox.Text
            e.Graphics.DrawString(texto, Fuente4, Brushes.Black, 20, linea_actual * Altura, pfd)
            linea_actual += 2

            pfd.Alignment = StringAlignment.Near
            ' Both the amount in words and the boxed amount come from column 4 of the grid's last
            ' row. With no rows, 0 is used. The value is converted with CDbl and passed to
            ' inicio.Num2Text, and " PESOS." is then appended.
            If PagosDataGridView.Rows.Count > 0 Then
                texto = "Monto en letras: " & inicio.Num2Text(CDbl(PagosDataGridView.Rows(PagosDataGridView.RowCount - 1).Cells(4).Value))
            Else
                texto = "Monto en letras: " & inicio.Num2Text(0)
            End If

            texto &= " PESOS."
            e.Graphics.DrawString(texto, Fuente3, Brushes.Black, 20, linea_actual * Altura, pfd)
            linea_actual += 2

            texto = "En concepto de pago por Evento."
            e.Graphics.DrawString(texto, Fuente4, Brushes.Black, 20, linea_actual * Altura, pfd)

            linea_actual += 2

            texto = "Fecha Evento: " & FechaEventoDateTimePicker.Text
            e.Graphics.DrawString(texto, Fuente4, Brushes.Black, 20, linea_actual * Altura, pfd)
            linea_actual += 4

            pfd.Alignment = StringAlignment.Near

            If PagosDataGridView.Rows.Count > 0 Then
                ' Formatted with "C2", the current culture's currency format with two decimals.
                ' The red box below is sized from the character count: a 10-character amount gives
                ' 10 * 20 + 5 = 205 wide.
                texto = Format(PagosDataGridView.Rows(PagosDataGridView.RowCount - 1).Cells(4).Value, "C2")
            Else
                texto = Format(0, "C2")
            End If
            e.Graphics.DrawString(texto, Fuente2, Brushes.Black, 80, linea_actual * Altura, pfd)
            e.Graphics.DrawRectangle(Pluma_Rojo, 50, (linea_actual * Altura), (texto.Length * Fuente2.SizeInPoints) + 5, Fuente2.Height)

            pfd.Alignment = StringAlignment.Far
            texto = "................................"
            e.Graphics.DrawString(texto, Fuente2, Brushes.Black, e.PageSettings.PrintableArea.Right - texto.Length, linea_actual * Altura, pfd)
            linea_actual += 1

            pfd.Alignment = StringAlignment.Far
            texto = "Firma"
            ' Same end position rule as the report's signature: 5 characters at 20 points puts
            ' "Firma" ending at Right - 100.
            e.Graphics.DrawString(texto, Fuente2, Brushes.Black, e.PageSettings.PrintableArea.Right - (texto.Length * Fuente2.SizeInPoints), linea_actual * Altura, pfd)
            linea_actual += 3

            ' Full-width red line under each copy, from the printable area's left edge to its
            ' right edge, where the page can be cut.
            e.Graphics.DrawLine(Pluma_Rojo, e.PageSettings.PrintableArea.Left, (linea_actual * Altura), e.PageSettings.PrintableArea.Right, (linea_actual * Altura))
        Next
        ' Fonts and pen are released once, after both copies are drawn.
        Fuente1.Dispose() : Fuente2.Dispose() : Fuente3.Dispose() : Fuente4.Dispose() : Pluma_Rojo.Dispose()

    End Sub

    ''' <summary>
    ''' Sends the receipt straight to the printer chosen in the dialog, with no preview. The
    ''' counters are reset only when the user confirms; Linea_Pago is left alone because the receipt
    ''' handler does not read it.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = ImprimirRecibo
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        If (result = DialogResult.OK) Then
            linea_actual = 0
            pagina = 1
            ImprimirRecibo.PrinterSettings = PrintDialog1.PrinterSettings
            ImprimirRecibo.DefaultPageSettings.Landscape = False
            ImprimirRecibo.Print()
        End If
    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub Command2_Click(sender As System.Object, e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' RemoveFilter BindingSource After cancel new items
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Both EventosBindingSource and ClientesBindingSource lose their filters when the
        ' navigator's add button is clicked, so their lists show all rows again.
        Me.EventosBindingSource.RemoveFilter()
        Me.ClientesBindingSource.RemoveFilter()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
    End Sub

    ''' <summary>
    ''' Single-page order sheet: logo and page number, the COMANDA title, customer and event lines,
    ''' the Mayores, Menores and Brindis quantities without prices, and finally the note text. It
    ''' follows the same line-based layout as the report.
    ''' </summary>
    Private Sub ImprimirNota_PrintPage(sender As Object, e As PrintPageEventArgs) Handles ImprimirNota.PrintPage
        Dim texto As String
        Dim fuenteTexto As New Font("arial", 12, FontStyle.Bold)
        Dim Altura As Integer
        Dim pfd As New StringFormat

        Altura = fuenteTexto.GetHeight(e.Graphics)

        pfd.Alignment = StringAlignment.Near

        ' Starts from the linea_actual of 0 set by Button2, so the logo sits two lines down.
        linea_actual += 2

        texto = My.Settings.Logo
        e.Graphics.DrawString(texto, My.Settings.Fuente, Brushes.Black, 20, linea_actual * Altura, pfd)
        pfd.Alignment = StringAlignment.Far

        'numeracion de paginas
        texto = "Página: " & pagina
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, e.PageSettings.PrintableArea.Right - texto.Length, linea_actual * Altura, pfd)
        linea_actual += 1

        ' Centered lines use the same Right / 2 minus half the character count placement as the
        ' report header.
        pfd.Alignment = StringAlignment.Center
        linea_actual += 3
        texto = "COMANDA"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
        linea_actual += 3

        texto = "Apellido : " & ApellidoTextBox.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
        linea_actual += 1
        texto = " Nombre : " & NombreTextBox.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)
        linea_actual += 1
        texto = "Evento : " & Tipo_EventoComboBox.Text & "         Fecha : " & FechaEventoDateTimePicker.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, (e.PageSettings.PrintableArea.Right / 2) - (texto.Length / 2), linea_actual * Altura, pfd)


        linea_actual += 3
        pfd.Alignment = StringAlignment.Near
        texto = "Cantidad"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)

        linea_actual += 2
        texto = "Mayores"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
        texto = MayoresTextBox.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
        linea_actual += 1

        texto = "Menores"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
        texto = MenoresTextBox.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
        linea_actual += 1

        texto = "Brindis"
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 50, linea_actual * Altura, pfd)
        texto = BrindisTextBox.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
        linea_actual += 3

        ' Drawn from a point rather than into a rectangle, so the note breaks only at line breaks
        ' inside its own text and is not wrapped to the page width.
        texto = NotaTextBox.Text
        e.Graphics.DrawString(texto, fuenteTexto, Brushes.Black, 200, linea_actual * Altura, pfd)
        ' Explicitly ends the job after this page, so a long note is never continued onto another
        ' page.
        e.HasMorePages = False
        fuenteTexto.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow as the receipt button, but for the order sheet; it also resets Linea_Pago, which
    ''' the order sheet handler does not read.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        PrintDialog1.Document = ImprimirNota
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        If (result = DialogResult.OK) Then
            linea_actual = 0
            Linea_Pago = 0
            pagina = 1
            ImprimirNota.PrinterSettings = PrintDialog1.PrinterSettings
            ImprimirNota.DefaultPageSettings.Landscape = False
            ImprimirNota.Print()
        End If
    End Sub

    ''' <summary>
    ''' Fires on every change to the text, typed or set in code, and each change calls Recalcular.
    ''' </summary>
    Private Sub Precio_Otros_4TextBox_TextChanged(sender As Object, e As EventArgs) Handles Precio_Otros_4TextBox.TextChanged
        Recalcular()
    End Sub

    Private Sub Precio_Otros_5TextBox_TextChanged(sender As Object, e As EventArgs) Handles Precio_Otros_5TextBox.TextChanged
        Recalcular()
    End Sub

End Class
