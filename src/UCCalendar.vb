' Holds a calendar control's state: the selected date, a clicked-day number, a tooltip and seven
' labels, one of them named for a weekday.
Partial Public Class UCCalendar
    Inherits UserControl

    Public SelectedDate As DateTime
    ''' <summary>
    ''' As a Byte, this holds only values from 0 to 255.
    ''' </summary>
    Public ClicDay As Byte
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets methods attach to these labels' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSunday As System.Windows.Forms.Label
End Class
