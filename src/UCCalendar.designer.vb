Partial Class UCCalendar
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The weekday headings, Sunday first, and the 42 day cells (_picDay_N panel holding its
    ''' _lblDay_N day number and _txtDay_N event text) as six weeks of seven days.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Const Ancho As Integer = 90, Alto As Integer = 88, Cabecera As Integer = 20
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        Me.lblSunday = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Dim Dias() As System.Windows.Forms.Label = {Me.lblSunday, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6}
        For d As Integer = 0 To 6
            Dias(d).Text = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.DayNames(d)
            Dias(d).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Dias(d).SetBounds(d * Ancho, 0, Ancho, Cabecera)
            Me.Controls.Add(Dias(d))
        Next
        For n As Integer = 0 To 41
            Dim Celda As New System.Windows.Forms.Panel()
            Celda.Name = "_picDay_" & n
            Celda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Celda.SetBounds((n Mod 7) * Ancho, Cabecera + (n \ 7) * Alto, Ancho, Alto)
            Dim Numero As New System.Windows.Forms.Label()
            Numero.Name = "_lblDay_" & n
            Numero.SetBounds(0, 0, Ancho - 2, 16)
            Dim Texto As New System.Windows.Forms.TextBox()
            Texto.Name = "_txtDay_" & n
            Texto.Multiline = True
            Texto.ReadOnly = True
            Texto.SetBounds(0, 16, Ancho - 2, Alto - 18)
            CallByName(Me, Celda.Name, CallType.Let, Celda)
            CallByName(Me, Numero.Name, CallType.Let, Numero)
            CallByName(Me, Texto.Name, CallType.Let, Texto)
        Next
        Me.Name = "UCCalendar"
        Me.Size = New System.Drawing.Size(7 * Ancho, Cabecera + 6 * Alto)
        Me.ResumeLayout(False)
    End Sub


    Public WithEvents _picDay_15 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_14 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_14 As System.Windows.Forms.Label
    Public WithEvents _picDay_14 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_27 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_27 As System.Windows.Forms.Label
    Public WithEvents _picDay_27 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_26 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_26 As System.Windows.Forms.Label
    Public WithEvents _picDay_26 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_25 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_25 As System.Windows.Forms.Label
    Public WithEvents _picDay_25 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_24 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_24 As System.Windows.Forms.Label
    Public WithEvents _picDay_24 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_23 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_23 As System.Windows.Forms.Label
    Public WithEvents _picDay_23 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_22 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_22 As System.Windows.Forms.Label
    Public WithEvents _picDay_22 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_21 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_21 As System.Windows.Forms.Label
    Public WithEvents _picDay_21 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_34 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_34 As System.Windows.Forms.Label
    Public WithEvents _picDay_34 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_33 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_33 As System.Windows.Forms.Label
    Public WithEvents _picDay_33 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_32 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_32 As System.Windows.Forms.Label
    Public WithEvents _picDay_32 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_31 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_31 As System.Windows.Forms.Label
    Public WithEvents _picDay_31 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_30 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_30 As System.Windows.Forms.Label
    Public WithEvents _picDay_30 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_29 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_29 As System.Windows.Forms.Label
    Public WithEvents _picDay_29 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_28 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_28 As System.Windows.Forms.Label
    Public WithEvents _picDay_28 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_41 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_41 As System.Windows.Forms.Label
    Public WithEvents _picDay_41 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_40 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_40 As System.Windows.Forms.Label
    Public WithEvents _picDay_40 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_39 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_39 As System.Windows.Forms.Label
    Public WithEvents _picDay_39 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_38 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_38 As System.Windows.Forms.Label
    Public WithEvents _picDay_38 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_37 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_37 As System.Windows.Forms.Label
    Public WithEvents _picDay_37 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_36 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_36 As System.Windows.Forms.Label
    Public WithEvents _picDay_36 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_35 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_35 As System.Windows.Forms.Label
    Public WithEvents _picDay_35 As System.Windows.Forms.Panel
End Class
