''' <summary>
''' Shows one month of events from the Eventos table on a 42-cell calendar grid, coloring each day
''' by the event's state. On load, the form fills its typed table adapters and filters the binding
''' source to events from today onward. It then calls GetCalValues, which fills the OleDb dataset
''' and draws the month of inicio.FechaSeleccionada. GetMonth clears every cell, gets that month's
''' rows from TriggerDays (which re-reads the table on each call), and writes day numbers and event
''' text into the cells. GetMonth also stores the shown month in m_SelectedDate, which the Next and
''' Prev buttons step by one month before redrawing.
''' </summary>
Public Class FrmCalendar
    ''' <summary>
    ''' The month currently drawn. Only GetMonth sets it, and the month buttons read it as their
    ''' starting point.
    ''' </summary>
    Public m_SelectedDate As DateTime
    Dim dsCalendar As DataSet
    Dim strFilePath As String
    Private ReadOnly xmlFile As String = "Appointments.xml"
    ''' <summary>
    ''' Grid index of today's cell. It is set only while the current month is on screen and is not
    ''' reset when another month is drawn.
    ''' </summary>
    Dim TodayIndex As Integer
    ''' <summary>
    ''' Built when the field is initialised, so inicio.dbConnection must already exist when this
    ''' form is constructed.
    ''' </summary>
    Private ReadOnly dbAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("select * from Eventos", inicio.dbConnection)
    Private ReadOnly dbDataset As DataSet = New DataSet
    Private ReadOnly dbDataTable As DataTable = New DataTable
    Private ReadOnly dbDataRow As DataRow
    ''' <summary>
    ''' One shared bold font, given to each cell that holds an event.
    ''' </summary>
    Private ReadOnly eventFont As New System.Drawing.Font("Microsoft Sans Serif", 9, System.Drawing.FontStyle.Bold)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        With WinCalendar1
            ' One calendar month is added, so the time of day is kept and the day is limited
            ' to the length of the next month. For 15 January this gives 15
            ' February.
            .SelectedDate = DateAdd(DateInterval.Month, 1, Me.m_SelectedDate)
            ' GetMonth stores this date in m_SelectedDate, so the next click steps on from here.
            GetMonth(.SelectedDate)
        End With
    End Sub

    Private Sub BtnPrev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPrev.Click
        With WinCalendar1
            ' Subtracting one calendar month steps back one month, limiting the day to the length
            ' of the previous month. For 15 March this gives 15 February.
            .SelectedDate = DateAdd(DateInterval.Month, -1, Me.m_SelectedDate)
            GetMonth(.SelectedDate)
        End With
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failing Fill does not stop the load. Err keeps the latest error, which is shown once
        ' below.
        On Error Resume Next
        Me.PagosTableAdapter.Fill(Me.EventosDataSet.Pagos)
        Me.EventosTableAdapter.Fill(Me.EventosDataSet.Eventos)
        If Err.Number <> 0 Then MessageBox.Show(Err.Description) : Err.Clear()
        Dim MyDir As New System.IO.DirectoryInfo(Application.StartupPath)
        Dim MyPath As String = My.Application.Info.DirectoryPath
        strFilePath = MyDir.Parent.FullName
        MyDir = Nothing
        GetCalValues()
        Dim Desde = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        Dim Hasta = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        ' Desde and Hasta are both today at midnight, so the filter becomes a #MM/dd/yyyy
        ' 00:00:00# literal that keeps events dated today or later.
        EventosBindingSource.Filter = "[Fecha Evento] >= #" + Format(Desde, "MM/dd/yyyy") + " " + Hasta.ToString("HH:mm:ss") + "#"
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Public Sub GetCalValues()
        Try
            dbDataset.Clear()
            dbAdapter.Fill(dbDataset)
            dsCalendar = New DataSet
            ' dsCalendar now refers to the same object as dbDataset, and the dataset created on
            ' the line above is discarded. TriggerDays therefore clears and refills this shared
            ' dataset.
            dsCalendar = dbDataset
            With WinCalendar1
                .SelectedDate = inicio.FechaSeleccionada
                GetMonth(.SelectedDate)

            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub GetMonth(ByVal Data As DateTime)
        ' An error in one cell is skipped and drawing continues.
        On Error Resume Next
        Dim count As Integer = 0

        Dim Total As Short
        Dim intCount As Short
        Dim intCounter As Short
        LblSelDate.Texto = Format(Data, "MMMM") & " de " & Data.Year
        m_SelectedDate = Data

        'Clear all label, textbox and picture
        For intCounter = 0 To 41
            ' The grid has 42 cells (6 weeks of 7 days), and every one is reset before the month
            ' is drawn.
            WinCalendar1.LabelArray(intCounter).Text = ""
            WinCalendar1.TextBoxArray(intCounter).BackColor = Color.White
            WinCalendar1.TextBoxArray(intCounter).Text = ""
            ' Nothing gives the cell back the calendar's own font.
            WinCalendar1.TextBoxArray(intCounter).Font = Nothing
            WinCalendar1.PicArray(intCounter).Visible = False
        Next

        'Get total days for the month
        Total = DateTime.DaysInMonth(Data.Year, Data.Month)
        Dim FirstOfMonth As Date = New Date(Data.Year, Data.Month, 1)
        'Start intCounter at 1 so don't print out blank days
        intCount = 1
        'Get appts for the month
        Dim Days As ArrayList = TriggerDays(m_SelectedDate)
        'Start loop at day of week that 1st of month falls on
        'Subtract 2 to adjust to zero base and array start
        Dim Day As Date
        ' With Sunday as the first day, Weekday returns 1 to 7, and minus 1 gives the column of
        ' day 1. For a 31-day month starting on Wednesday, the loop runs over cells 3 to 33. A
        ' Saturday start reaches at most cell 36.
        For intCounter = Weekday(FirstOfMonth, FirstDayOfWeek.Sunday) - 1 To (Total + (Weekday(FirstOfMonth, FirstDayOfWeek.Sunday) - 2))
            'Populate label with day number
            WinCalendar1.LabelArray(intCounter).Text = intCount
            'Highlight today on current month
            If m_SelectedDate.Month = Now.Month AndAlso m_SelectedDate.Year = Now.Year Then
                If intCount = Now.Day Then
                    WinCalendar1.TextBoxArray(intCounter).BackColor = Color.LightBlue
                    TodayIndex = intCounter
                End If
            End If
            If Not Days Is Nothing Then
                ' Each matching row overwrites the cell, so the last row decides its color, text
                ' and Tag. count tracks how many rows matched so far.
                For Each rowAppointment As DataRow In Days
                    Day = CDate(rowAppointment("Fecha Evento"))
                    If intCount = Day.Day Then
                        Dim text As System.Text.StringBuilder = New System.Text.StringBuilder
                        Select Case rowAppointment("Estado")
                            Case "Reservado"
                                WinCalendar1.TextBoxArray(intCounter).BackColor = Color.Yellow
                            Case "Confirmado"
                                WinCalendar1.TextBoxArray(intCounter).BackColor = Color.Coral
                            Case "Cancelado"
                                WinCalendar1.TextBoxArray(intCounter).BackColor = Color.LightGreen
                            Case "Realizado"
                                WinCalendar1.TextBoxArray(intCounter).BackColor = Color.SteelBlue
                            Case Else
                                WinCalendar1.TextBoxArray(intCounter).BackColor = Color.Yellow
                        End Select
                        text.Append(Format((rowAppointment("Fecha Evento")), "dd/MM/yyyy") & vbCrLf)
                        text.Append(Format((rowAppointment("Hora Evento")), "HH:mm:ss") & vbCrLf)
                        text.Append(rowAppointment("Tipo Evento") & vbCrLf)
                        text.Append(rowAppointment("Estado") & vbCr)
                        count += 1
                        ' Once a second row matches the same day, the text ends with, for example,
                        ' "2 Eventos".
                        WinCalendar1.TextBoxArray(intCounter).Text = Format((rowAppointment("Hora Evento")), "HH:mm:ss") & vbCrLf & rowAppointment("Tipo Evento") & vbCrLf & rowAppointment("Estado") & vbCrLf & IIf(count > 1, count & " Eventos", "")
                        WinCalendar1.TextBoxArray(intCounter).Font = eventFont
                        ' The Tag keeps the Id Evento of the last row that matched this day.
                        WinCalendar1.TextBoxArray(intCounter).Tag = rowAppointment("Id Evento")
                        'Clear Dirty flag so that it is not saved
                        WinCalendar1.IsDirty = False
                        text = Nothing
                    End If
                Next
                ' Resets the counter so each day counts only its own events.
                count = 0
            End If
            intCount += 1 'increment counter
        Next
        For intCounter = 0 To 41
            WinCalendar1.LabelArray(intCounter).ForeColor = Color.White
            WinCalendar1.LabelArray(intCounter).BackColor = Color.SteelBlue
        Next
        'Show the picture on every day of the month
        For intCounter = 0 To 41
            ' Only cells given a day number show the picture, so blank cells before and after the
            ' month stay hidden.
            If WinCalendar1.LabelArray(intCounter).Text <> "" Then
                WinCalendar1.PicArray(intCounter).Visible = True
            End If
        Next
    End Sub

    Public Function TriggerDays(ByVal Dia As DateTime) As ArrayList
        Dim Day As Date
        Try
            ' The table is read again from the database each time, so every redraw reflects its
            ' current rows.
            dsCalendar.Clear()
            dbAdapter.Fill(dsCalendar)
            If dsCalendar IsNot Nothing AndAlso dsCalendar.Tables.Count > 0 Then
                'Create return object
                Dim resultRows As ArrayList = New ArrayList
                For Each rowAppointment As DataRow In dsCalendar.Tables(0).Rows
                    Day = CDate(rowAppointment("Fecha Evento"))
                    ' Keeps rows whose event date falls in the same month and year as Dia. The day
                    ' and time are ignored.
                    If Day.Month = Dia.Month And Day.Year = Dia.Year Then resultRows.Add(rowAppointment)
                Next
                Return resultRows
            Else
                Return Nothing
            End If
        Catch sysEx As SystemException
            MessageBox.Show(sysEx.Message)
            Return Nothing
        End Try
    End Function
End Class
