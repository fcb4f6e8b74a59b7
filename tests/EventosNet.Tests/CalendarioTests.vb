''' <summary>
''' Checks the yearly calendar against two events Sembrar puts in next month: each day is coloured
''' by its state, and a click on a day opens the monthly view, whose boxes list the events and whose
''' arrows step through months. The Responder callback handles the monthly form and records each
''' title. Esperar waits for the expected count of titles before the assertions run. The second half
''' clicks the 31st of a long month and checks that each arrow lands on the adjacent month, not one
''' further.
''' </summary>
Public Class CalendarioTests

    ''' <summary>
    ''' Finds the first label whose text is the day number; First throws if the calendar shows no
    ''' such day.
    ''' </summary>
    Private Shared Function Celda(etiquetas As Label(), dia As Integer) As Label
        Return etiquetas.First(Function(l) l.Text = CStr(dia))
    End Function

    <Fact>
    Public Sub ElCalendarioAnualColoreaYAbreElMesConSusEventos()
        Programa.BorrarRegistro()
        Using p As New Programa()
            ' First day of next month, so both events fall in the month that the assertions read
            ' from JrCalendar2.
            Dim mes = New Date(Now.Year, Now.Month, 1).AddMonths(1)
            Programa.Sembrar({"Eventos", "Id Evento", 1, "Estado", "Reservado", "Tipo Evento", "Boda", "Fecha Evento", mes.AddDays(9).AddHours(21), "Hora Evento", mes.AddHours(21)},
                             {"Eventos", "Id Evento", 2, "Estado", "Confirmado", "Tipo Evento", "Bautismo", "Fecha Evento", mes.AddDays(19).AddHours(13), "Hora Evento", mes.AddHours(13)})
            p.Ventana.CalendarioAnualItem.PerformClick()
            Dim anual = Global.EventosNet.My.Forms.CalendarioAnual
            Assert.Equal(Color.Yellow, Celda(anual.JrCalendar2.LabelArray, 10).BackColor)
            Assert.Equal(Color.Coral, Celda(anual.JrCalendar2.LabelArray, 20).BackColor)
            Assert.Equal(Color.White, Celda(anual.JrCalendar2.LabelArray, 11).BackColor)

            Dim titulos As New List(Of String), dia10 As String = Nothing, dia20 As String = Nothing, primera As Integer = -1
            p.Responder = Function(f)
                              Dim mensual = TryCast(f, Global.EventosNet.FrmCalendar)
                              If mensual Is Nothing Then Return False
                              Dim cal = mensual.WinCalendar1
                              titulos.Add(mensual.LblSelDate.Texto)
                              ' Index of the label showing 1. For a month starting on a Wednesday
                              ' this is 3, so day 10 is TextBoxArray(12), matching Weekday(mes) -
                              ' 1 = 4 - 1 in the assertion below.
                              primera = Array.FindIndex(cal.LabelArray, Function(l) l.Text = "1")
                              dia10 = cal.TextBoxArray(primera + 9).Text
                              dia20 = cal.TextBoxArray(primera + 19).Text
                              mensual.BtnNext.PerformClick()
                              titulos.Add(mensual.LblSelDate.Texto)
                              mensual.BtnPrev.PerformClick()
                              mensual.BtnPrev.PerformClick()
                              titulos.Add(mensual.LblSelDate.Texto)
                              mensual.Close()
                              Return True
                          End Function
            Dim etiqueta = Celda(anual.JrCalendar2.LabelArray, 10)
            p.Clic(etiqueta, New Point(etiqueta.Width \ 2, etiqueta.Height \ 2))
            p.Esperar(Function() titulos.Count = 3)
            Assert.Equal(CInt(Weekday(mes)) - 1, primera)
            Assert.Contains("Boda", dia10)
            Assert.Contains("Reservado", dia10)
            Assert.Contains("Bautismo", dia20)
            Dim Titulo = Function(d As Date) Format(d, "MMMM") & " de " & d.Year
            Assert.Equal({Titulo(mes), Titulo(mes.AddMonths(1)), Titulo(mes.AddMonths(-1))}, titulos.ToArray())

            ' From the 31st of a month between two shorter ones (in the first three columns, the ones on
            ' screen), each arrow shows the month beside it.
            Dim k = Enumerable.Range(1, 12).First(Function(i) i Mod 4 <> 0 AndAlso {3, 5, 10}.Contains(mes.AddMonths(i - 2).Month))
            ' Calendar k shows mes moved by k - 2 months. In January, mes is February and k = 3
            ' qualifies (March, not a multiple of 4), so the arrows must show April and February.
            Dim largo = mes.AddMonths(k - 2)
            Dim calendario = CType(anual.Controls.Find("JrCalendar" & k, True).Single(), Global.EventosNet.JRCalendar)
            titulos.Clear()
            For Each flecha In {"BtnNext", "BtnPrev"}
                p.Responder = Function(f)
                                  Dim mensual = TryCast(f, Global.EventosNet.FrmCalendar)
                                  If mensual Is Nothing Then Return False
                                  CType(CallByName(mensual, flecha, CallType.Get), Button).PerformClick()
                                  titulos.Add(mensual.LblSelDate.Texto)
                                  mensual.Close()
                                  Return True
                              End Function
                Dim dia31 = Celda(calendario.LabelArray, 31)
                p.Clic(dia31, New Point(dia31.Width \ 2, dia31.Height \ 2))
                ' Titles accumulate over both passes, so the second pass waits for two.
                p.Esperar(Function() titulos.Count = If(flecha = "BtnNext", 1, 2))
            Next
            Assert.Equal({Titulo(largo.AddMonths(1)), Titulo(largo.AddMonths(-1))}, titulos.ToArray())
        End Using
    End Sub
End Class
