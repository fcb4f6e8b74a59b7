' Sets up a month grid of 42 day cells, each a picture box holding a label and a text box, and
' handles clicks on those cells. On load, inicializaObjetos fills LabelArray, TextBoxArray and
' PicArray so that one index names one cell in all three arrays. Each text box's Click handler
' passes its fixed index to Seleccion. Seleccion asks the user to confirm, then writes the chosen
' day, date and event id into shared fields (ClicDay, FechaSeleccionada, IDEvento) and opens
' FormManager through OpenManager. It then has FrmCalendar recompute its values and reload the
' Pagos and Eventos tables, so the arrays must be filled before any click.
Partial Public Class UCCalendar
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Calling inicializaObjetos from the Load event fills the arrays before the user can click a
    ''' cell, so Seleccion never indexes an empty slot.
    ''' </summary>
    Private Sub WinCalendar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inicializaObjetos()
    End Sub

    ''' <summary>
    ''' Being Public, this can also be called from outside. Each call reassigns the same 42 controls
    ''' and parents them again.
    ''' </summary>
    Public Sub inicializaObjetos()
        ' Slots 0 to 41 are filled, so LabelArray must hold at least 42 elements. The index used
        ' here is the cell index that the click handlers pass to Seleccion.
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

        ' Same 0 to 41 layout as LabelArray. Seleccion reads the Tag of the text box at the
        ' clicked index as the event id.
        TextBoxArray(0) = _txtDay_0
        TextBoxArray(1) = _txtDay_1
        TextBoxArray(2) = _txtDay_2
        TextBoxArray(3) = _txtDay_3
        TextBoxArray(4) = _txtDay_4
        TextBoxArray(5) = _txtDay_5
        TextBoxArray(6) = _txtDay_6
        TextBoxArray(7) = _txtDay_7
        TextBoxArray(8) = _txtDay_8
        TextBoxArray(9) = _txtDay_9
        TextBoxArray(10) = _txtDay_10
        TextBoxArray(11) = _txtDay_11
        TextBoxArray(12) = _txtDay_12
        TextBoxArray(13) = _txtDay_13
        TextBoxArray(14) = _txtDay_14
        TextBoxArray(15) = _txtDay_15
        TextBoxArray(16) = _txtDay_16
        TextBoxArray(17) = _txtDay_17
        TextBoxArray(18) = _txtDay_18
        TextBoxArray(19) = _txtDay_19
        TextBoxArray(20) = _txtDay_20
        TextBoxArray(21) = _txtDay_21
        TextBoxArray(22) = _txtDay_22
        TextBoxArray(23) = _txtDay_23
        TextBoxArray(24) = _txtDay_24
        TextBoxArray(25) = _txtDay_25
        TextBoxArray(26) = _txtDay_26
        TextBoxArray(27) = _txtDay_27
        TextBoxArray(28) = _txtDay_28
        TextBoxArray(29) = _txtDay_29
        TextBoxArray(30) = _txtDay_30
        TextBoxArray(31) = _txtDay_31
        TextBoxArray(32) = _txtDay_32
        TextBoxArray(33) = _txtDay_33
        TextBoxArray(34) = _txtDay_34
        TextBoxArray(35) = _txtDay_35
        TextBoxArray(36) = _txtDay_36
        TextBoxArray(37) = _txtDay_37
        TextBoxArray(38) = _txtDay_38
        TextBoxArray(39) = _txtDay_39
        TextBoxArray(40) = _txtDay_40
        TextBoxArray(41) = _txtDay_41

        ' The picture boxes fill the same 42 slots and act as the visible container of each cell.
        PicArray(0) = _picDay_0
        PicArray(1) = _picDay_1
        PicArray(2) = _picDay_2
        PicArray(3) = _picDay_3
        PicArray(4) = _picDay_4
        PicArray(5) = _picDay_5
        PicArray(6) = _picDay_6
        PicArray(7) = _picDay_7
        PicArray(8) = _picDay_8
        PicArray(9) = _picDay_9
        PicArray(10) = _picDay_10
        PicArray(11) = _picDay_11
        PicArray(12) = _picDay_12
        PicArray(13) = _picDay_13
        PicArray(14) = _picDay_14
        PicArray(15) = _picDay_15
        PicArray(16) = _picDay_16
        PicArray(17) = _picDay_17
        PicArray(18) = _picDay_18
        PicArray(19) = _picDay_19
        PicArray(20) = _picDay_20
        PicArray(21) = _picDay_21
        PicArray(22) = _picDay_22
        PicArray(23) = _picDay_23
        PicArray(24) = _picDay_24
        PicArray(25) = _picDay_25
        PicArray(26) = _picDay_26
        PicArray(27) = _picDay_27
        PicArray(28) = _picDay_28
        PicArray(29) = _picDay_29
        PicArray(30) = _picDay_30
        PicArray(31) = _picDay_31
        PicArray(32) = _picDay_32
        PicArray(33) = _picDay_33
        PicArray(34) = _picDay_34
        PicArray(35) = _picDay_35
        PicArray(36) = _picDay_36
        PicArray(37) = _picDay_37
        PicArray(38) = _picDay_38
        PicArray(39) = _picDay_39
        PicArray(40) = _picDay_40
        PicArray(41) = _picDay_41

        ' One pass per cell, 0 through 41, matching the filled slots in all three arrays.
        For c As Integer = 0 To 41
            ' Each picture box goes into the user control's own Controls collection, so it is laid
            ' out on the control.
            Controls.Add(PicArray(c))
            ' The label and text box are first added to the user control and then moved in the
            ' next two lines.
            Controls.Add(LabelArray(c))
            Controls.Add(TextBoxArray(c))

            ' In Windows Forms, setting Parent takes the control out of its previous parent's
            ' Controls and puts it inside the picture box. Its Location then counts from the
            ' picture box's corner, so the label and text box move with their cell.
            LabelArray(c).Parent = PicArray(c)
            TextBoxArray(c).Parent = PicArray(c)
        Next
    End Sub

    Private Sub txtDay_TextChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs)

    End Sub
    ''' <summary>
    ''' The function's value starts as DialogResult.No. That value is returned unchanged while
    ''' IsInitializing is set, so no dialog opens during initialization.
    ''' </summary>
    Public Function OpenManager() As DialogResult
        OpenManager = DialogResult.No
        If Not IsInitializing Then
            ' The Using block disposes the FormManager as soon as ShowDialog returns. The dialog's
            ' result is kept in the function's return value.
            Using F As New FormManager
                OpenManager = F.ShowDialog()
            End Using

        End If
    End Function

    ''' <summary>
    ''' Each text box Click handler differs only in the constant index it passes, so text box n
    ''' always opens cell n.
    ''' </summary>
    Private Sub _txtDay_0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_0.Click
        Seleccion(0)
    End Sub

    Private Sub _txtDay_0_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_0.TextChanged

    End Sub

    ''' <summary>
    ''' Index is the cell position 0 to 41 in the arrays filled by inicializaObjetos. Nothing
    ''' changes unless the user answers Yes.
    ''' </summary>
    Sub Seleccion(ByVal Index As Short)

        ' The prompt shows the day number read from the label at this index on
        ' FrmCalendar.WinCalendar1.
        If MsgBoxResult.Yes = MsgBox("¿Desea agregar o editar un evento al calendario para este día? " & FrmCalendar.WinCalendar1.LabelArray(Index).Text, MsgBoxStyle.YesNo, "Guardar Calendario") Then

            ' CByte turns the label text into the day number. Text that is not a number, or one
            ' above 255, raises a conversion error before any state changes, for example an empty
            ' label on a cell outside the month.
            ClicDay = CByte(FrmCalendar.WinCalendar1.LabelArray(Index).Text)
            ' DateSerial builds the date from SelectedDate's year and month plus the label's day.
            ' For example, SelectedDate in March 2024 and label "15" give 15 March 2024. A day
            ' past the month's end rolls into the next month, so 31 in April becomes 1 May.
            FechaSeleccionada = DateSerial(SelectedDate.Year, SelectedDate.Month, CInt(FrmCalendar.WinCalendar1.LabelArray(Index).Text))

            ' The event id comes from the Tag of this instance's text box at the same index. A Tag
            ' of Nothing converts to 0, and a non-numeric Tag raises a conversion error.
            IDEvento = CInt(TextBoxArray(Index).Tag)

            ' OK leaves IsDirty unchanged. Every other result marks the calendar dirty, including
            ' a Cancel and the No returned while initializing.
            If OpenManager = DialogResult.OK Then
            Else
                IsDirty = True
            End If

            ' Runs after the dialog closes, whatever its result, so the grid is rebuilt after any
            ' edit made in FormManager.
            FrmCalendar.GetCalValues()

            ' With ClearBeforeFill set, each Fill below empties its table first. The reload then
            ' replaces the old rows instead of merging with them.
            FrmCalendar.EventosTableAdapter.ClearBeforeFill = True
            FrmCalendar.PagosTableAdapter.ClearBeforeFill = True

            ' Pagos is refilled before Eventos. Both reads use the data source as it stands once
            ' the dialog has closed.
            FrmCalendar.PagosTableAdapter.Fill(FrmCalendar.EventosDataSet.Pagos)
            FrmCalendar.EventosTableAdapter.Fill(FrmCalendar.EventosDataSet.Eventos)

        End If

    End Sub


    Private Sub _txtDay_1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_1.Click
        Seleccion(1)
    End Sub

    Private Sub _txtDay_2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_2.Click
        Seleccion(2)
    End Sub

    Private Sub _txtDay_3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_3.Click
        Seleccion(3)
    End Sub

    Private Sub _txtDay_4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_4.Click
        Seleccion(4)
    End Sub

    Private Sub _txtDay_5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_5.Click
        Seleccion(5)
    End Sub

    Private Sub _txtDay_6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_6.Click
        Seleccion(6)
    End Sub

    Private Sub _txtDay_7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_7.Click
        Seleccion(7)
    End Sub

    Private Sub _txtDay_8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_8.Click
        Seleccion(8)
    End Sub

    Private Sub _txtDay_9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_9.Click
        Seleccion(9)
    End Sub

    Private Sub _txtDay_10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_10.Click
        Seleccion(10)
    End Sub

    Private Sub _txtDay_11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_11.Click
        Seleccion(11)
    End Sub

    Private Sub _txtDay_12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_12.Click
        Seleccion(12)
    End Sub

    Private Sub _txtDay_13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_13.Click
        Seleccion(13)
    End Sub

    Private Sub _txtDay_14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_14.Click
        Seleccion(14)
    End Sub

    Private Sub _txtDay_15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_15.Click
        Seleccion(15)
    End Sub

    Private Sub _txtDay_16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_16.Click
        Seleccion(16)
    End Sub

    Private Sub _txtDay_17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_17.Click
        Seleccion(17)
    End Sub

    Private Sub _txtDay_18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_18.Click
        Seleccion(18)
    End Sub

    Private Sub _txtDay_19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_19.Click
        Seleccion(19)
    End Sub

    Private Sub _txtDay_20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_20.Click
        Seleccion(20)
    End Sub

    Private Sub _txtDay_21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_21.Click
        Seleccion(21)
    End Sub

    Private Sub _txtDay_22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_22.Click
        Seleccion(22)
    End Sub

    Private Sub _txtDay_23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_23.Click
        Seleccion(23)
    End Sub

    Private Sub _txtDay_24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_24.Click
        Seleccion(24)
    End Sub

    Private Sub _txtDay_25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_25.Click
        Seleccion(25)
    End Sub

    Private Sub _txtDay_26_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_26.Click
        Seleccion(26)
    End Sub

    Private Sub _txtDay_27_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_27.Click
        Seleccion(27)
    End Sub

    Private Sub _txtDay_28_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_28.Click
        Seleccion(28)
    End Sub

    Private Sub _txtDay_29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_29.Click
        Seleccion(29)
    End Sub

    Private Sub _txtDay_30_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_30.Click
        Seleccion(30)
    End Sub

    Private Sub _txtDay_31_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_31.Click
        Seleccion(31)
    End Sub

    Private Sub _txtDay_32_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_32.Click
        Seleccion(32)
    End Sub

    Private Sub _txtDay_33_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_33.Click
        Seleccion(33)
    End Sub

    Private Sub _txtDay_34_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_34.Click
        Seleccion(34)
    End Sub

    Private Sub _txtDay_35_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_35.Click
        Seleccion(35)
    End Sub

    Private Sub _txtDay_36_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_36.Click
        Seleccion(36)
    End Sub

    Private Sub _txtDay_37_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_37.Click
        Seleccion(37)
    End Sub

    Private Sub _txtDay_38_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_38.Click
        Seleccion(38)
    End Sub

    Private Sub _txtDay_39_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_39.Click
        Seleccion(39)
    End Sub

    Private Sub _txtDay_40_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_40.Click
        Seleccion(40)
    End Sub

    ''' <summary>
    ''' This handler covers index 41, the last slot filled by inicializaObjetos, so all 42 cells
    ''' have a Click path into Seleccion.
    ''' </summary>
    Private Sub _txtDay_41_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _txtDay_41.Click
        Seleccion(41)
    End Sub
End Class
