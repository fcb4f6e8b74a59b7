''' <summary>
''' Shows a year view as twelve calendar controls, each set to one month in a row starting from the
''' month held in Fecha. CargaCalendario reads the Eventos table into one DataSet and gives it to
''' every control. It then chains the month dates from one control to the next and only after that
''' calls GetCalValues on each. Clicking an event on any control opens FrmCalendar as a modal dialog
''' and then reloads everything. The next and previous buttons on any control move Fecha by one
''' month and reload, so the whole twelve-month window shifts by a single month.
''' </summary>
Public Class CalendarioAnual
    ''' <summary>
    ''' Fecha is the only date state on the form: JrCalendar1 takes its month from it, and the other
    ''' eleven months are derived from it on each reload.
    ''' </summary>
    Public Fecha As Date
    Private Sub CalendarioAnual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fecha has to be set before CargaCalendario, because the first calendar's SelectedDate is
        ' read from it there.
        Fecha = Now
        CargaCalendario()
    End Sub
    Public Sub CargaCalendario()
        ''Procedimiento para cargar el calendario y mostrar los eventos
        On Error Resume Next
        ' Each reload reads every row of Eventos again through dbConnection, so changes made
        ' elsewhere show up after the next call.
        Dim Adaptador As New OleDb.OleDbDataAdapter("select * from Eventos", dbConnection)
        'Creamos un DataSet que nos servirá para guardar los eventos obtenidos
        Dim ds As New DataSet
        ds.Clear()
        'Y rellenamos el dataset con los eventos gracias al dataadapter
        Adaptador.Fill(ds)
        ' Err is only checked here, right after Fill. If the query failed, the message is shown,
        ' Err is reset, and the controls still get the DataSet, which may hold no tables.
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            Err.Clear()
        End If
        ' DoEvents lets the form handle pending window messages, such as repaints, before the
        ' twelve controls are updated.
        DoEvents()
        'Pasamos el dataset a la propiedad Datos de los calendarios creados
        'Aqui debes de pasarlo a cada calendario que tengas en tu formulario
        JrCalendar1.Datos = ds
        JrCalendar2.Datos = ds
        JrCalendar3.Datos = ds
        JrCalendar4.Datos = ds
        JrCalendar5.Datos = ds
        JrCalendar6.Datos = ds
        JrCalendar7.Datos = ds
        JrCalendar8.Datos = ds
        JrCalendar9.Datos = ds
        JrCalendar10.Datos = ds
        JrCalendar11.Datos = ds
        JrCalendar12.Datos = ds

        JrCalendar1.SelectedDate = Fecha
        ' Each month is computed from the previous control's date, not from Fecha, so a clamped
        ' day carries forward. From January 31 the second control gets the last day of February
        ' (28 or 29), and the third then gets March 28 or 29, not March 31.
        JrCalendar2.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar1.SelectedDate)
        JrCalendar3.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar2.SelectedDate)
        JrCalendar4.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar3.SelectedDate)
        JrCalendar5.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar4.SelectedDate)
        JrCalendar6.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar5.SelectedDate)
        JrCalendar7.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar6.SelectedDate)
        JrCalendar8.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar7.SelectedDate)
        JrCalendar9.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar8.SelectedDate)
        JrCalendar10.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar9.SelectedDate)
        JrCalendar11.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar10.SelectedDate)
        JrCalendar12.SelectedDate = DateAdd(DateInterval.Month, 1.0#, JrCalendar11.SelectedDate)

        ' GetCalValues runs only after every control has both Datos and SelectedDate set, so each
        ' control works from the new data and month.
        JrCalendar1.GetCalValues()
        JrCalendar2.GetCalValues()
        JrCalendar3.GetCalValues()
        JrCalendar4.GetCalValues()
        JrCalendar5.GetCalValues()
        JrCalendar6.GetCalValues()
        JrCalendar7.GetCalValues()
        JrCalendar8.GetCalValues()
        JrCalendar9.GetCalValues()
        JrCalendar10.GetCalValues()
        JrCalendar11.GetCalValues()
        JrCalendar12.GetCalValues()
    End Sub


    ''' <summary>
    ''' ShowDialog blocks until FrmCalendar closes. The reload that follows rereads Eventos so that
    ''' anything changed in the dialog appears in all twelve months.
    ''' </summary>
    Public Sub CalendarClic()
        FrmCalendar.ShowDialog()
        CargaCalendario()
    End Sub

    ''' <summary>
    ''' Every eventClick handler ignores sender and clickeado, so the dialog is opened the same way
    ''' whichever control or event was clicked.
    ''' </summary>
    Private Sub JrCalendar1_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar1.eventClick
        CalendarClic()
    End Sub
    Private Sub JrCalendar2_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar2.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar4_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar4.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar4_Load(sender As Object, e As EventArgs) Handles JrCalendar4.Load

    End Sub

    Private Sub JrCalendar1_Load(sender As Object, e As EventArgs) Handles JrCalendar1.Load

    End Sub


    Private Sub JrCalendar3_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar3.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar3_Load(sender As Object, e As EventArgs) Handles JrCalendar3.Load

    End Sub

    Private Sub JrCalendar4_MarginChanged(sender As Object, e As EventArgs) Handles JrCalendar4.MarginChanged

    End Sub

    Private Sub JrCalendar5_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar5.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar5_Load(sender As Object, e As EventArgs) Handles JrCalendar5.Load

    End Sub

    Private Sub JrCalendar6_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar6.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar6_Load(sender As Object, e As EventArgs) Handles JrCalendar6.Load

    End Sub

    Private Sub JrCalendar7_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar7.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar7_Load(sender As Object, e As EventArgs) Handles JrCalendar7.Load

    End Sub

    Private Sub JrCalendar8_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar8.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar8_Load(sender As Object, e As EventArgs) Handles JrCalendar8.Load

    End Sub

    Private Sub JrCalendar9_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar9.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar9_Load(sender As Object, e As EventArgs) Handles JrCalendar9.Load

    End Sub

    Private Sub JrCalendar10_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar10.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar10_Load(sender As Object, e As EventArgs) Handles JrCalendar10.Load

    End Sub

    Private Sub JrCalendar11_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar11.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar11_Load(sender As Object, e As EventArgs) Handles JrCalendar11.Load

    End Sub

    Private Sub JrCalendar12_eventClick(sender As Object, clickeado As Boolean) Handles JrCalendar12.eventClick
        CalendarClic()
    End Sub

    Private Sub JrCalendar12_Load(sender As Object, e As EventArgs) Handles JrCalendar12.Load

    End Sub

    ''' <summary>
    ''' Next on any of the twelve controls moves the whole window forward by one month, not by a
    ''' year. With Fecha in March the view changes from March–February to April–March.
    ''' </summary>
    Private Sub JrCalendar1_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar1.NextClick
        Btnnext()
    End Sub

    ''' <summary>
    ''' Previous on any control moves the window back one month through Btnprev.
    ''' </summary>
    Private Sub JrCalendar1_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar1.PrevClick
        Btnprev()
    End Sub

    ''' <summary>
    ''' Btnnext changes Fecha and then reloads. The reload rebuilds all twelve months and rereads
    ''' the events.
    ''' </summary>
    Public Sub Btnnext()
        'Avanzar un mes
        Fecha = DateAdd(DateInterval.Month, 1, Fecha)
        CargaCalendario()
    End Sub

    ''' <summary>
    ''' Btnprev mirrors Btnnext with a step of minus one month, followed by the same full reload.
    ''' </summary>
    Public Sub Btnprev()
        'Retroceder un mes
        Fecha = DateAdd(DateInterval.Month, -1, Fecha)
        CargaCalendario()
    End Sub


    Private Sub JrCalendar2_Load(sender As Object, e As EventArgs) Handles JrCalendar2.Load

    End Sub

    ''' <summary>
    ''' Each remaining NextClick handler forwards to Btnnext, so the buttons on every control behave
    ''' the same way.
    ''' </summary>
    Private Sub JrCalendar2_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar2.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar3_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar3.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar4_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar4.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar5_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar5.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar6_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar6.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar7_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar7.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar8_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar8.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar9_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar9.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar10_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar10.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar11_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar11.NextClick
        Btnnext()
    End Sub

    Private Sub JrCalendar12_NextClick(sender As Object, clickeado As Boolean) Handles JrCalendar12.NextClick
        Btnnext()
    End Sub

    ''' <summary>
    ''' Each remaining PrevClick handler forwards to Btnprev in the same way.
    ''' </summary>
    Private Sub JrCalendar2_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar2.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar3_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar3.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar4_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar4.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar5_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar5.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar6_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar6.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar7_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar7.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar8_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar8.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar9_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar9.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar10_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar10.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar11_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar11.PrevClick
        Btnprev()
    End Sub

    Private Sub JrCalendar12_PrevClick(sender As Object, clickeado As Boolean) Handles JrCalendar12.PrevClick
        Btnprev()
    End Sub

End Class
