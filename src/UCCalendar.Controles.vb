' Declares the controls and state of a user control: seven button fields, numbered text box, label
' and panel fields, and three arrays of 42 slots for the same three control kinds. The constructor
' runs the designer setup and only then clears the initializing flag, so anything raised during
' setup sees it set. Dispose releases the component container before handing off to the base
' class.
Option Strict Off
Option Explicit On

Partial Public Class UCCalendar
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Buttons of the JRBtnNets.JRBtnNet type; WithEvents lets handler methods attach to their
    ''' events through Handles clauses.
    ''' </summary>
    Public WithEvents JrBtnNet7 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet6 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet1 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet5 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet2 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet4 As JRBtnNets.JRBtnNet
    Public WithEvents JrBtnNet3 As JRBtnNets.JRBtnNet

    ''' <summary>
    ''' Declared with upper bound 41, so each of the three arrays has 42 slots, indices 0 through
    ''' 41; every slot holds Nothing until code assigns a control to it.
    ''' </summary>
    Public LabelArray(41) As Label
    Public TextBoxArray(41) As TextBox
    Public PicArray(41) As Panel

    ''' <summary>
    ''' Friend flag starting False, so any code in the same assembly can read or set it.
    ''' </summary>
    Friend IsDirty As Boolean = False
    ''' <summary>
    ''' Starts True and stays True for the whole InitializeComponent call, because the field
    ''' initializer runs before the constructor body.
    ''' </summary>
    Private IsInitializing As Boolean = True

    ''' <summary>
    ''' Order matters here: clearing IsInitializing only after InitializeComponent means handlers
    ''' fired while the designer sets properties can see that setup is still running.
    ''' </summary>
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        IsInitializing = False
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Only a call with Disposing set releases the managed components; a finalizer call skips
        ' them and goes straight to the base class.
        If Disposing Then
            ' The check skips the call when no component container was created, avoiding a null
            ' reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whichever branch was taken, so the control's own resources are
        ' released in both cases.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Numbered groups of a text box, a label and a panel, each declared WithEvents so handler
    ''' methods can name them in Handles clauses.
    ''' </summary>
    Public WithEvents _txtDay_6 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_6 As System.Windows.Forms.Label
    Public WithEvents _picDay_6 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_5 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_5 As System.Windows.Forms.Label
    Public WithEvents _picDay_5 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_4 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_4 As System.Windows.Forms.Label
    Public WithEvents _picDay_4 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_3 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_3 As System.Windows.Forms.Label
    Public WithEvents _picDay_3 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_2 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_2 As System.Windows.Forms.Label
    Public WithEvents _picDay_2 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_1 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_1 As System.Windows.Forms.Label
    Public WithEvents _picDay_1 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_0 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_0 As System.Windows.Forms.Label
    Public WithEvents _picDay_0 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The declarations are not in numeric order; the number in each name, not its position here,
    ''' identifies the group.
    ''' </summary>
    Public WithEvents _txtDay_13 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_13 As System.Windows.Forms.Label
    Public WithEvents _picDay_13 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_12 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_12 As System.Windows.Forms.Label
    Public WithEvents _picDay_12 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_11 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_11 As System.Windows.Forms.Label
    Public WithEvents _picDay_11 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_10 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_10 As System.Windows.Forms.Label
    Public WithEvents _picDay_10 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_9 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_9 As System.Windows.Forms.Label
    Public WithEvents _picDay_9 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_8 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_8 As System.Windows.Forms.Label
    Public WithEvents _picDay_8 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_7 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_7 As System.Windows.Forms.Label
    Public WithEvents _picDay_7 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_20 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_20 As System.Windows.Forms.Label
    Public WithEvents _picDay_20 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_19 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_19 As System.Windows.Forms.Label
    Public WithEvents _picDay_19 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_18 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_18 As System.Windows.Forms.Label
    Public WithEvents _picDay_18 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_17 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_17 As System.Windows.Forms.Label
    Public WithEvents _picDay_17 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_16 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_16 As System.Windows.Forms.Label
    Public WithEvents _picDay_16 As System.Windows.Forms.Panel
    Public WithEvents _txtDay_15 As System.Windows.Forms.TextBox
    Public WithEvents _lblDay_15 As System.Windows.Forms.Label

End Class
