' Shows one month as a grid of 42 day labels and lets the host pick a day or ask for another
' month. After the control loads, inicializaObjetos gathers the designer labels into LabelArray,
' and GetCalValues draws the month of SelectedDate through GetMonth. GetMonth colours the days
' that have rows in the first table of Datos, using TriggerDays to filter those rows. Clicking a
' day stores the chosen date in inicio.FechaSeleccionada and raises eventClick. The previous and
' next buttons only raise PrevClick or NextClick, so the grid changes month only when GetMonth or
' GetCalValues runs again.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Imports System.Data
Imports System.Text

''' <summary>
''' DefaultBindingProperty makes Datos the property that data binding targets by default.
''' </summary>
<System.ComponentModel.DefaultBindingProperty("Datos")> Public Class JRCalendar : Inherits UserControl

    ''' <summary>
    ''' Holds the month the grid currently shows. GetMonth sets it, and the navigation buttons read
    ''' it.
    ''' </summary>
    Public m_SelectedDate As Date
    ''' <summary>
    ''' Set to Datos each time TriggerDays runs.
    ''' </summary>
    Private dsCalendar As DataSet    'Datos del control
    Private ReadOnly strFilePath As String
    Private ReadOnly xmlFile As String = "Appointments.xml"
    ''' <summary>
    ''' Cell index of today's date, recorded only when the drawn month is the current one.
    ''' </summary>
    Private TodayIndex As Integer
    Private dbDataset As DataSet = New DataSet
    Private dayFont As System.Drawing.Font
    ''' <summary>
    ''' Bold font given to day cells that have at least one matching event row.
    ''' </summary>
    Private ReadOnly eventFont As New System.Drawing.Font("Microsoft Sans Serif", 10, System.Drawing.FontStyle.Bold)

    ''' <summary>
    ''' The event source. Only the first table is read, and it needs "Fecha Evento" and "Estado"
    ''' columns. Setting it only stores the reference and does not redraw, so GetMonth must run
    ''' again to show new data.
    ''' </summary>
    Public Property Datos() As DataSet
        Get
            Return dbDataset
        End Get
        Set(ByVal value As DataSet)
            dbDataset = value
        End Set
    End Property


#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' The 42 cells give six rows of seven days, which is enough for a 31-day month that starts on
    ''' the last weekday.
    ''' </summary>
    Public LabelArray(41) As Label
    Public Sub New()
        MyBase.New()

        ' True only while InitializeComponent runs.
        IsInitializing = True

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        IsInitializing = False

    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
    End Sub

#End Region

    Private ReadOnly IsInitializing As Boolean
    Public IsDirty As Boolean = False

    ''' <summary>
    ''' Order matters here: GetMonth indexes LabelArray, so the array must be filled before the
    ''' first draw.
    ''' </summary>
    Private Sub WinCalendar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicializaObjetos()
        GetCalValues()
    End Sub

    ''' <summary>
    ''' Maps the designer labels to array slots so that the slot index equals the grid cell index
    ''' used by GetMonth and Seleccion.
    ''' </summary>
    Public Sub inicializaObjetos()
        Dim j As Integer
        LabelArray(0) = _lblDay_0
        LabelArray(1) = _lblDay_1
        LabelArray(2) = _lblDay_2
        LabelArray(3) = _lblDay_3
        LabelArray(4) = _lblDay_4
        LabelArray(5) = _lblDay_5
        LabelArray(6) = _lblDay_6
        LabelArray(7) = _lblDay_7
        LabelArray(8) = _lblDay_8
        LabelArray(9) = _lblDay_9
        LabelArray(10) = _lblDay_10
        LabelArray(11) = _lblDay_11
        LabelArray(12) = _lblDay_12
        LabelArray(13) = _lblDay_13
        LabelArray(14) = _lblDay_14
        LabelArray(15) = _lblDay_15
        LabelArray(16) = _lblDay_16
        LabelArray(17) = _lblDay_17
        LabelArray(18) = _lblDay_18
        LabelArray(19) = _lblDay_19
        LabelArray(20) = _lblDay_20
        LabelArray(21) = _lblDay_21
        LabelArray(22) = _lblDay_22
        LabelArray(23) = _lblDay_23
        LabelArray(24) = _lblDay_24
        LabelArray(25) = _lblDay_25
        LabelArray(26) = _lblDay_26
        LabelArray(27) = _lblDay_27
        LabelArray(28) = _lblDay_28
        LabelArray(29) = _lblDay_29
        LabelArray(30) = _lblDay_30
        LabelArray(31) = _lblDay_31
        LabelArray(32) = _lblDay_32
        LabelArray(33) = _lblDay_33
        LabelArray(34) = _lblDay_34
        LabelArray(35) = _lblDay_35
        LabelArray(36) = _lblDay_36
        LabelArray(37) = _lblDay_37
        LabelArray(38) = _lblDay_38
        LabelArray(39) = _lblDay_39
        LabelArray(40) = _lblDay_40
        LabelArray(41) = _lblDay_41
        For j = 0 To 41
            Me.Controls.Add(LabelArray(j))
        Next

    End Sub
    ''' <summary>
    ''' Draws the month of the public SelectedDate field. Because GetMonth uses On Error Resume
    ''' Next, errors inside its body are skipped rather than reaching this Catch.
    ''' </summary>
    Public Sub GetCalValues()
        Try
            GetMonth(SelectedDate)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets all 42 cells, writes day numbers from the cell of the first weekday onward, then
    ''' colours today and event days and hides the empty cells.
    ''' </summary>
    Public Sub GetMonth(Data As DateTime)

        ' Any failing statement is skipped and the drawing continues with the next statement.
        On Error Resume Next
        Dim CurDate As Date
        Dim [DIM] As Short
        Dim ctr As Short ' físico
        Dim ctr1 As Short ' lógico
        Dim iCont As Integer = 0

        ' The month name comes from the current culture's "MMMM" format.
        lblSelDate.Texto = Format(Data, "MMMM") + " de " & Data.Year
        m_SelectedDate = Data
        ' Captures the designer font once, so that later redraws can restore it after eventFont
        ' has been applied.
        If dayFont Is Nothing Then dayFont = LabelArray(0).Font
        For ctr = 0 To 41
            LabelArray(ctr).Text = ""
            LabelArray(ctr).BackColor = Color.White
            LabelArray(ctr).Font = dayFont
        Next
        ' Number of day cells to fill, from 28 to 31.
        [DIM] = DateTime.DaysInMonth(Data.Year, Data.Month)
        ' CurDate must be the first of Data's month for the cell offset below to hold.
        CurDate = New Date(Data.Year, Data.Month, 1)
        ctr1 = 1
        Dim lstADia As ArrayList = TriggerDays(Data)
        Dim DateCell As Date

        ' Weekday counts Sunday as 1. For a 30-day month whose first day is a Wednesday, Weekday
        ' is 4, so cells 3 to 32 receive days 1 to 30. The last index is at most 31+7-2=36, within
        ' the 42 cells.
        For ctr = Weekday(CurDate) - 1 To [DIM] + Weekday(CurDate) - 2
            LabelArray(ctr).Text = CStr(ctr1)
            ' Today's highlight is applied only when the drawn month and year match the system
            ' clock.
            If Me.m_SelectedDate.Month = Now.Month And Me.m_SelectedDate.Year = Now.Year Then
                If ctr1 = Now.Day Then
                    LabelArray(ctr).BackColor = Color.LightBlue
                    TodayIndex = ctr
                End If
            End If
            ' Every matching row is checked for each day. Later rows overwrite earlier colours,
            ' and an event colour replaces today's LightBlue.
            If lstADia IsNot Nothing Then
                For Each oItemRow As DataRow In lstADia
                    DateCell = CDate(oItemRow("Fecha Evento"))
                    If ctr1 = DateCell.Day Then
                        Dim sb As New StringBuilder
                        ' The colour depends on the Estado text, and unknown states fall back to
                        ' the same yellow as "Reservado".
                        Select Case oItemRow("Estado")
                            Case "Reservado"
                                LabelArray(ctr).BackColor = Color.Yellow
                            Case "Confirmado"
                                LabelArray(ctr).BackColor = Color.Coral
                            Case "Cancelado"
                                LabelArray(ctr).BackColor = Color.LightGreen
                            Case "Realizado"
                                LabelArray(ctr).BackColor = Color.SteelBlue
                            Case Else
                                LabelArray(ctr).BackColor = Color.Yellow
                        End Select

                        iCont = iCont + 1
                        LabelArray(ctr).Font = eventFont
                        IsDirty = False

                        sb = Nothing
                    End If

                Next
                iCont = 0
            End If
            ctr1 = ctr1 + 1
        Next
        For ctr = ctr To 41
            ctr1 = ctr1 + 1
        Next
        ' Cells left blank before day 1 and after the last day are hidden, so only real days can
        ' be clicked.
        For ctr = 0 To 41
            If LabelArray(ctr).Text <> "" Then
                LabelArray(ctr).Visible = True
            Else
                LabelArray(ctr).Visible = False
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns the rows of the first table whose "Fecha Evento" falls in the month and year of Dia.
    ''' The list is empty when no rows match. Nothing is returned when Datos is Nothing, has no
    ''' tables, or a row's value cannot be converted to a date; in that last case a message box is
    ''' shown first.
    ''' </summary>
    Public Function TriggerDays(Dia As Date) As ArrayList
        Try
            dsCalendar = Me.Datos()
            ' Exit Try continues after End Try, which reaches the final Return Nothing.
            If dsCalendar Is Nothing Then Exit Try
            If dsCalendar.Tables.Count > 0 Then
                Dim oArray As New ArrayList
                Dim mesActual As Date
                For Each dr As DataRow In dsCalendar.Tables(0).Rows
                    mesActual = dr("Fecha Evento")
                    If mesActual.Month = Dia.Month And mesActual.Year = Dia.Year Then
                        oArray.Add(dr)
                    End If
                Next
                Return oArray
            End If
            Return Nothing
        Catch ex As SystemException
            MessageBox.Show(ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Raised after inicio.FechaSeleccionada has been set, so handlers can read the chosen date.
    ''' </summary>
    Public Event eventClick(ByVal sender As System.Object, ByVal clickeado As Boolean)
    Public ClicDay As Byte
    'No cambiar el nombre: Sirve para saber cual es el d'a seleccionado
    Public SelectedDate As DateTime

    ''' <summary>
    ''' The label text, a day number from 1 to 31, is converted implicitly to Byte. The date is
    ''' built from the year and month of SelectedDate, not from m_SelectedDate.
    ''' </summary>
    Public Sub Seleccion(Index As Short)
        ClicDay = LabelArray(Index).Text
        inicio.FechaSeleccionada = DateSerial(SelectedDate.Year, SelectedDate.Month, ClicDay)

        RaiseEvent eventClick(Me, True)
    End Sub
    Private Sub _lblDay_0_Click(sender As Object, e As EventArgs) Handles _lblDay_0.Click
        Seleccion(0)
    End Sub

    Private Sub _lblDay_1_Click(sender As Object, e As EventArgs) Handles _lblDay_1.Click
        Seleccion(1)
    End Sub
    Private Sub _lblDay_2_Click(sender As Object, e As EventArgs) Handles _lblDay_2.Click
        Seleccion(2)
    End Sub

    Private Sub _lblDay_3_Click(sender As Object, e As EventArgs) Handles _lblDay_3.Click
        Seleccion(3)
    End Sub

    Private Sub _lblDay_4_Click(sender As Object, e As EventArgs) Handles _lblDay_4.Click
        Seleccion(4)
    End Sub

    Private Sub _lblDay_5_Click(sender As Object, e As EventArgs) Handles _lblDay_5.Click
        Seleccion(5)
    End Sub

    Private Sub _lblDay_6_Click(sender As Object, e As EventArgs) Handles _lblDay_6.Click
        Seleccion(6)
    End Sub

    Private Sub _lblDay_7_Click(sender As Object, e As EventArgs) Handles _lblDay_7.Click
        Seleccion(7)
    End Sub

    Private Sub _lblDay_8_Click(sender As Object, e As EventArgs) Handles _lblDay_8.Click
        Seleccion(8)
    End Sub

    Private Sub _lblDay_9_Click(sender As Object, e As EventArgs) Handles _lblDay_9.Click
        Seleccion(9)
    End Sub

    Private Sub _lblDay_10_Click(sender As Object, e As EventArgs) Handles _lblDay_10.Click
        Seleccion(10)
    End Sub

    Private Sub _lblDay_11_Click(sender As Object, e As EventArgs) Handles _lblDay_11.Click
        Seleccion(11)
    End Sub

    Private Sub _lblDay_12_Click(sender As Object, e As EventArgs) Handles _lblDay_12.Click
        Seleccion(12)
    End Sub

    Private Sub _lblDay_13_Click(sender As Object, e As EventArgs) Handles _lblDay_13.Click
        Seleccion(13)
    End Sub

    Private Sub _lblDay_14_Click(sender As Object, e As EventArgs) Handles _lblDay_14.Click
        Seleccion(14)
    End Sub

    Private Sub _lblDay_15_Click(sender As Object, e As EventArgs) Handles _lblDay_15.Click
        Seleccion(15)
    End Sub

    Private Sub _lblDay_16_Click(sender As Object, e As EventArgs) Handles _lblDay_16.Click
        Seleccion(16)
    End Sub

    Private Sub _lblDay_17_Click(sender As Object, e As EventArgs) Handles _lblDay_17.Click
        Seleccion(17)
    End Sub

    Private Sub _lblDay_18_Click(sender As Object, e As EventArgs) Handles _lblDay_18.Click
        Seleccion(18)
    End Sub

    Private Sub _lblDay_19_Click(sender As Object, e As EventArgs) Handles _lblDay_19.Click
        Seleccion(19)
    End Sub

    Private Sub _lblDay_20_Click(sender As Object, e As EventArgs) Handles _lblDay_20.Click
        Seleccion(20)
    End Sub

    Private Sub _lblDay_21_Click(sender As Object, e As EventArgs) Handles _lblDay_21.Click
        Seleccion(21)
    End Sub

    Private Sub _lblDay_22_Click(sender As Object, e As EventArgs) Handles _lblDay_22.Click
        Seleccion(22)
    End Sub

    Private Sub _lblDay_23_Click(sender As Object, e As EventArgs) Handles _lblDay_23.Click
        Seleccion(23)
    End Sub

    Private Sub _lblDay_24_Click(sender As Object, e As EventArgs) Handles _lblDay_24.Click
        Seleccion(24)
    End Sub

    Private Sub _lblDay_25_Click(sender As Object, e As EventArgs) Handles _lblDay_25.Click
        Seleccion(25)
    End Sub

    Private Sub _lblDay_26_Click(sender As Object, e As EventArgs) Handles _lblDay_26.Click
        Seleccion(26)
    End Sub

    Private Sub _lblDay_27_Click(sender As Object, e As EventArgs) Handles _lblDay_27.Click
        Seleccion(27)
    End Sub

    Private Sub _lblDay_28_Click(sender As Object, e As EventArgs) Handles _lblDay_28.Click
        Seleccion(28)
    End Sub

    Private Sub _lblDay_29_Click(sender As Object, e As EventArgs) Handles _lblDay_29.Click
        Seleccion(29)
    End Sub

    Private Sub _lblDay_30_Click(sender As Object, e As EventArgs) Handles _lblDay_30.Click
        Seleccion(30)
    End Sub

    Private Sub _lblDay_31_Click(sender As Object, e As EventArgs) Handles _lblDay_31.Click
        Seleccion(31)
    End Sub

    Private Sub _lblDay_32_Click(sender As Object, e As EventArgs) Handles _lblDay_32.Click
        Seleccion(32)
    End Sub

    Private Sub _lblDay_33_Click(sender As Object, e As EventArgs) Handles _lblDay_33.Click
        Seleccion(33)
    End Sub

    Private Sub _lblDay_34_Click(sender As Object, e As EventArgs) Handles _lblDay_34.Click
        Seleccion(34)
    End Sub

    Private Sub _lblDay_35_Click(sender As Object, e As EventArgs) Handles _lblDay_35.Click
        Seleccion(35)
    End Sub

    Private Sub _lblDay_36_Click(sender As Object, e As EventArgs) Handles _lblDay_36.Click
        Seleccion(36)
    End Sub

    Private Sub _lblDay_37_Click(sender As Object, e As EventArgs) Handles _lblDay_37.Click
        Seleccion(37)
    End Sub

    Private Sub _lblDay_38_Click(sender As Object, e As EventArgs) Handles _lblDay_38.Click
        Seleccion(38)
    End Sub

    Private Sub _lblDay_39_Click(sender As Object, e As EventArgs) Handles _lblDay_39.Click
        Seleccion(39)
    End Sub

    Private Sub _lblDay_40_Click(sender As Object, e As EventArgs) Handles _lblDay_40.Click
        Seleccion(40)
    End Sub

    Private Sub _lblDay_41_Click(sender As Object, e As EventArgs) Handles _lblDay_41.Click
        Seleccion(41)
    End Sub

    ''' <summary>
    ''' Raised by the navigation buttons. The control itself keeps its current month.
    ''' </summary>
    Public Event NextClick(ByVal sender As System.Object, ByVal clickeado As Boolean)
    Public Event PrevClick(ByVal sender As System.Object, ByVal clickeado As Boolean)

    Public Sub btnNext_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles btnNext.Click
        ' For March, this date goes from 1 March to 1 April and then back one day to 31 March.
        Dim varDateTime As New Date(m_SelectedDate.Year, m_SelectedDate.Month, 1)

        varDateTime = DateAdd(DateInterval.Month, 1, varDateTime)

        varDateTime = DateAdd(DateInterval.Day, -1, varDateTime)
        RaiseEvent NextClick(Me, True)
    End Sub

    Public Sub btnPrev_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles btnPrev.Click
        ' Stepping back one day from the first gives the last day of the previous month, for
        ' example 1 March to 28 or 29 February.
        Dim varDateTime As New DateTime(m_SelectedDate.Year, m_SelectedDate.Month, 1, 0, 0, 0)


        varDateTime = DateAdd(DateInterval.Day, -1, varDateTime)
        RaiseEvent PrevClick(Me, True)
    End Sub

    Private Sub EventosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Cell 15 always holds a day: the first day sits in cells 0 to 6 and the last day at index 27
    ''' or later. The day it holds is 17 minus the weekday of the 1st, which ranges from 10 to 16.
    ''' </summary>
    Private Sub lblSelDate_Click(sender As Object, e As EventArgs) Handles lblSelDate.Click
        Seleccion(15)
    End Sub

    Private Sub JrBtnNet1_Click(sender As Object, e As EventArgs) Handles JrBtnNet1.Click

    End Sub
End Class
