Imports System.Reflection

' Stand-in for what Mono's controls draw or take otherwise than Windows':
' - DateTimePicker takes "M", "MM" and "MMMM" of a custom format for the month, but not "MMM", which
'   it leaves as inert text, so the arrows, the Up/Down keys and typing change nothing in a picker
'   shown as "  MMM y" (the month of Informe and Grafico). Whenever a picker has laid out its
'   format, its "MMM" parts are given the month again.
' - Label draws its text only in whole lines, so a label lower than its font's line (Versiones'
'   version, MaximumSize height 17 with a 12-point font) shows nothing; Windows draws the line,
'   clipped to the label.
' - A modal dialog that closes leaves its pixels on the screen until the windows under it are
'   painted again, where Windows shows those windows at once: a copy of the screen made right after
'   the dialog (Grafico's chart, copied as its print starts) took the dialog's pixels. When a
'   dialog closes, the program's windows are painted again before the code after it runs.
Friend Module ControlesMono
    Private ReadOnly Partes As FieldInfo = GetType(DateTimePicker).GetField("part_data", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private ReadOnly TipoDeParte As Type = GetType(DateTimePicker).GetNestedType("PartData", BindingFlags.NonPublic)
    Private ReadOnly FormatoDeParte As FieldInfo = TipoDeParte?.GetField("value", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private ReadOnly ClaseDeParte As FieldInfo = TipoDeParte?.GetField("date_time_part", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private ReadOnly ElMes As Object = If(ClaseDeParte Is Nothing, Nothing, [Enum].Parse(ClaseDeParte.FieldType, "Month"))
    Private ReadOnly Formato As FieldInfo = GetType(Label).GetField("string_format", BindingFlags.NonPublic Or BindingFlags.Instance)

    Private ReadOnly Dialogos As New HashSet(Of Form)

    Friend Sub Instalar()
        ValidacionMono.EnLaEspera(AddressOf Recorrer)
        ValidacionMono.EnLaEspera(
            Sub(f)
                If f.Modal AndAlso Dialogos.Add(f) Then
                    AddHandler f.HandleDestroyed,
                        Sub()
                            For Each o As Form In Application.OpenForms
                                If o IsNot f AndAlso o.Parent Is Nothing Then Pintar(o)
                            Next
                        End Sub
                End If
            End Sub)
    End Sub

    ''' <summary>The control and those it holds, painted now.</summary>
    Private Sub Pintar(c As Control)
        If Not c.Visible Then Return
        c.Invalidate()
        c.Update()
        For Each h As Control In c.Controls
            Pintar(h)
        Next
    End Sub

    Private Sub Recorrer(c As Control)
        If TypeOf c Is DateTimePicker Then
            For Each parte In CType(Partes.GetValue(c), Array)
                If CStr(FormatoDeParte.GetValue(parte)) = "MMM" Then ClaseDeParte.SetValue(parte, ElMes)
            Next
        ElseIf TypeOf c Is Label Then
            Dim lineas = CType(Formato.GetValue(c), StringFormat)
            If lineas.FormatFlags.HasFlag(StringFormatFlags.LineLimit) Then
                lineas.FormatFlags = lineas.FormatFlags And Not StringFormatFlags.LineLimit
                c.Invalidate()
            End If
        End If
        For Each h As Control In c.Controls
            Recorrer(h)
        Next
    End Sub
End Module
