''' <summary>
''' Keeps three string values per caller-chosen section, named PASS, DIR and REG, under the
''' EventosNet application name in the per-user settings store used by the Visual Basic GetSetting,
''' SaveSetting and DeleteSetting functions. Each reader returns an empty string when its value is
''' absent. The writers and all deleters but DelREG catch errors and return False instead.
''' </summary>
Module RegAPISPass
    Public Function LeePass(ByRef KEY As String) As String
        ' An absent section or value yields the empty default rather than an error.
        Return GetSetting("EventosNet", KEY, "PASS", "")
    End Function
    Public Function RegPass(ByRef password As String, ByRef KEY As String) As Boolean
        On Error GoTo L0
        SaveSetting("EventosNet", KEY, "PASS", password)
        RegPass = True
        Exit Function
L0:
        RegPass = False
    End Function
    Public Function DelPass(ByRef KEY As String) As Boolean
        On Error GoTo L0
        ' DeleteSetting raises an error when the value does not exist, so a second delete of the
        ' same value returns False.
        DeleteSetting("EventosNet", KEY, "PASS")
        DelPass = True
        Exit Function
L0:
        DelPass = False
    End Function
    Public Function LeeDir(ByRef KEY As String) As String
        Return GetSetting("EventosNet", KEY, "DIR", "")
    End Function
    Public Function RegDir(ByRef Direccion As String, ByRef KEY As String) As Boolean
        On Error GoTo L0
        SaveSetting("EventosNet", KEY, "DIR", Direccion)
        RegDir = True
        Exit Function
L0:
        RegDir = False
    End Function
    Public Function DelDir(ByRef KEY As String) As Boolean
        On Error GoTo L0
        DeleteSetting("EventosNet", KEY, "DIR")
        DelDir = True
        Exit Function
L0:
        DelDir = False
    End Function
    Public Function LeeREG(ByRef KEY As String) As String
        Return GetSetting("EventosNet", KEY, "REG", "")
    End Function
    Public Function RegREG(ByRef Serie As String, ByRef KEY As String) As Boolean
        On Error GoTo L0
        SaveSetting("EventosNet", KEY, "REG", Serie)
        RegREG = True
        Exit Function
L0:
        RegREG = False
    End Function
    Public Function DelREG(ByRef KEY As String) As Boolean
        ' With no error handler, a failed delete here, such as one for an absent value, reaches
        ' the caller as an exception instead of returning False.
        DeleteSetting("EventosNet", KEY, "REG")
        DelREG = True
    End Function

End Module
