''' <summary>
''' Holds shared program state and helpers: a startup licence and trial check, cursor helpers, the
''' local currency symbol and a Spanish number-to-words converter. Register reads stored settings,
''' recovers a first-run date, compares the stored registration code with one derived from the C:
''' volume serial, warns near expiry and, once expired, shows the Registrar dialog or ends the
''' process. NOMBREPrograma, Sigla and MSDN must be set before Register runs, because they name the
''' settings it reads. The other public fields are globals that other code reads and sets.
''' </summary>
Module inicio
    Public Contraseña As String
    Public Sigla As String
    Public PassString(1) As Object
    ''' <summary>
    ''' ANSI import of the Win32 volume query. The ByVal String buffers are filled in place by the
    ''' API, so callers must pre-size them. The serial number comes back through the ByRef Integer.
    ''' </summary>
    Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" _
    (ByVal lpRootPathName As String, _
    ByVal lpVolumeNameBuffer As String, _
    ByVal nVolumeNameSize As Integer, _
    lpVolumeSerialNumber As Integer, _
    lpMaximumComponentLength As Integer, _
    lpFileSystemFlags As Integer, _
    ByVal lpFileSystemNameBuffer As String, _
    ByVal nFileSystemNameSize As Integer) As Integer
    ''' <summary>
    ''' Returns the serial number of the volume whose root is given, such as "C:\", as a signed
    ''' Integer. Serials above Int32.MaxValue therefore come back negative. Because of On Error
    ''' Resume Next, any failure leaves vsn_ at its default of 0.
    ''' </summary>
    Public Function Vsn(ByRef Drive As String) As Integer
        On Error Resume Next
        Dim vsn_ As Integer, RetVal As Integer
        Dim sName As String
        Dim ssysName As String
        Dim max As Integer
        Dim flags As Integer
        ' Pads the name buffers to 256 characters so the API has room to write; their contents are
        ' never used.
        sName = Space(256)
        ssysName = Space(256)
        RetVal = GetVolumeInformation(Drive, sName, Len(sName), vsn_, max, flags, ssysName, Len(ssysName))
        Vsn = vsn_

    End Function
    Public PathArchivo As String
    Public NOMBREPrograma As String
    Public NOMBRERegistro As String
    Public MSDN As String
    Public LoginSucceeded As Boolean
    Public ModoAdministrador As Boolean

    Public Sub Register()
        '*** Codigo para registrar dia del llenado
        Dim reg As String = ""
        Dim dat As String = ""
        Dim dat1 As String = ""
        Dim disk As String

        Dim FechaMSDN As Date = #1/1/2019#
        Dim DiasLlenado As Long
        Dim DiasPrueba = 90
        Dim registro As String = ""

        ' An empty reg means the program is unregistered and runs in trial mode.
        reg = GetSetting(NOMBREPrograma, Sigla, "REG")
        dat = GetSetting(MSDN, MSDN, "Config")
        If dat = "" Then
            ' On first run, builds the current date as MMYYDD. For example, 5 March 2024 gives
            ' "03" & "24" & "05" = "032405". The year is formatted as "2024", and Substring(2, 2)
            ' keeps "24".
            dat = Microsoft.VisualBasic.Format(Now.Month, "00").ToString & Microsoft.VisualBasic.Format(Now.Year, "00").ToString.Substring(2, 2) & Microsoft.VisualBasic.Format(Now.Day, "00").ToString
            ' Encodes in mode 1 then mode 0, stores the result and reads it back, so dat always
            ' comes from the stored copy. The decoding at 56–57 undoes the steps in reverse order.
            dat = Encriptador.Encript(dat, 1)
            dat = Encriptador.Encript(dat, 0)
            Encriptador.EscribeClave0002(dat)
            dat = Encriptador.LeeClave0002()
        End If
        dat1 = Encriptador.Decript(dat, 0)
        dat = Encriptador.Decript(dat1, 1)

        If reg = "" Then
            ' Parses MMYYDD back as month, 20YY and day, then adds the 90 trial days. The trial
            ' end is only set while unregistered.
            FechaPrueba = New Date(CInt("20" & dat.Substring(2, 2)), CInt(dat.Substring(0, 2)), CInt(dat.Substring(4, 2)))
            FechaPrueba = DateAdd(DateInterval.Day, DiasPrueba, FechaPrueba)
        End If
        ' FechaMSDN is the first-run date, used later to count the days elapsed since then.
        FechaMSDN = New Date(CInt("20" & dat.Substring(2, 2)), CInt(dat.Substring(0, 2)), CInt(dat.Substring(4, 2)))
        ' The Integer serial is implicitly converted to text and then encoded twice. The result,
        ' registro, is the code a valid reg must equal.
        disk = Vsn("C:\")
        dat1 = Encriptador.Encriptar(disk, 1)
        registro = Encriptador.Encriptar(dat1, 0)
        If dat <> "" Then
            ' The annual licence ends 365 days after the first-run date. When dat is empty, Fecha
            ' keeps its module value.
            Fecha = New Date(CInt("20" & dat.Substring(2, 2)), CInt(dat.Substring(0, 2)), CInt(dat.Substring(4, 2)))
            Fecha = DateAdd(DateInterval.Day, 365, Fecha)
        End If
        ' Warns during the 15 days before Fecha and stops once Fecha has passed. The +1 counts the
        ' current day.
        If reg <> "" And (Now > DateAdd(DateInterval.Day, -15, Fecha) And Not (Now > Fecha And dat <> "")) Then
            Dim Dias1 As Integer = CInt(DateDiff(DateInterval.Day, Now, Fecha)) + 1
            MsgBox("¡La licencia Anual del Sistema " & My.Application.Info.AssemblyName & " caducará en " & Dias1 & " días si quiere continuar usando este programa pongase en contacto con el programador y adquiera una nueva Licencia!")
        End If
        ' Gives the same 15-day warning for the trial, measured against FechaPrueba.
        If reg = "" And (Now > DateAdd(DateInterval.Day, -15, FechaPrueba) And Not (Now > FechaPrueba And dat <> "")) Then
            Dim Dias1 As Integer = CInt(DateDiff(DateInterval.Day, Now, FechaPrueba)) + 1
            MsgBox("¡La Prueba del Sistema " & NOMBREPrograma & " caducará en " & Dias1 & " días si quiere continuar usando este programa pongase en contacto con el programador y adquiera una Licencia!")
        End If
        ' Enters the expiry handling when the program is unregistered past FechaFija, when the
        ' code does not match and no date is stored, or when the annual licence has passed.
        If (reg = "" And Now > FechaFija) Or (reg <> registro And (Now > FechaFija And dat = "")) Or (Now > Fecha And dat <> "") Then
            Try
                DiasLlenado = DateDiff(DateInterval.Day, FechaMSDN, Now)
                ' For an unregistered copy, also requires at least 90 days since first run. An
                ' elapsed annual licence qualifies on its own.
                If (dat <> "" And reg = "" And Now > FechaFija And DiasLlenado >= DiasPrueba) Or
                   (reg = "" And Now > FechaFija And DiasLlenado >= DiasPrueba And (Now > FechaFija And dat = "")) Or (Now > Fecha And dat <> "") Then
                    If reg = "" Then
                        MsgBox("¡Se ha terminado el periodo de prueba si quiere continuar usando este programa registrelo!")
                    Else
                        MsgBox("¡La licencia anual ha expirado si quiere continuar usando el programa renueve la Licencia!")
                    End If
                    ' After the Registrar dialog closes, the values are re-read and recomputed. If
                    ' the same conditions still fail, End terminates the application at once.
                    Registrar.ShowDialog()
                    reg = GetSetting(NOMBREPrograma, Sigla, "REG")
                    dat = Encriptador.LeeClave0002()
                    dat1 = Encriptador.Decript(dat, 0)
                    dat = Encriptador.Decript(dat1, 1)
                    disk = Vsn("C:\")
                    dat1 = Encriptador.Encriptar(disk, 1)
                    registro = Encriptador.Encriptar(dat1, 0)
                    If (reg = "" And Now > FechaFija) Or (reg <> registro And (Now > FechaFija And dat = "")) Or
                        (Now > Fecha And dat <> "") Or (Now > Fecha And dat <> "") Then
                        End
                    End If
                End If
            Catch ex As Exception
                ' Any exception in the expiry handling, such as a date parse failure, is shown,
                ' then the Rest dialog opens and the application ends.
                MsgBox(ex.Message)
                Rest.ShowDialog()
                End
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Pairs with MOk. Cursor.Current lasts only until the application next processes messages.
    ''' </summary>
    Public Sub CambiarCursor()
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
    End Sub
    Public Sub MOk()
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Formats zero as currency with no decimals under the current culture and removes the digit,
    ''' leaving the symbol and any spacing. For example, "$0" becomes "$".
    ''' </summary>
    Function Divisa() As String
        Dim x As String = Format(0, "C0").Replace("0", "")
        Return x
    End Function
    ''' <summary>
    ''' Truncates to an integer, then builds uppercase Spanish words by recursion. Case order
    ''' matters, since the first match wins and exact values precede ranges. For example, 1234
    ''' becomes "MIL " &amp; Num2Text(234). That becomes "DOSCIENTOS" &amp; " " &amp; Num2Text(34),
    ''' which is "TREINTA Y CUATRO".
    ''' </summary>
    Function Num2Text(ByVal value As Double) As String

        value = Int(value)
        Select Case value

            Case 0 : Num2Text = "CERO"
            Case 1 : Num2Text = "UN"
            Case 2 : Num2Text = "DOS"
            Case 3 : Num2Text = "TRES"
            Case 4 : Num2Text = "CUATRO"
            Case 5 : Num2Text = "CINCO"
            Case 6 : Num2Text = "SEIS"
            Case 7 : Num2Text = "SIETE"
            Case 8 : Num2Text = "OCHO"
            Case 9 : Num2Text = "NUEVE"
            Case 10 : Num2Text = "DIEZ"
            Case 11 : Num2Text = "ONCE"
            Case 12 : Num2Text = "DOCE"
            Case 13 : Num2Text = "TRECE"
            Case 14 : Num2Text = "CATORCE"
            Case 15 : Num2Text = "QUINCE"
            ' Covers 16–19; 17 gives "DIECI" & "SIETE".
            Case Is < 20 : Num2Text = "DIECI" & Num2Text(value - 10)
            Case 20 : Num2Text = "VEINTE"
            ' Covers 21–29; 21 gives "VEINTIUN".
            Case Is < 30 : Num2Text = "VEINTI" & Num2Text(value - 20)
            Case 30 : Num2Text = "TREINTA"
            Case 40 : Num2Text = "CUARENTA"
            Case 50 : Num2Text = "CINCUENTA"
            Case 60 : Num2Text = "SESENTA"
            Case 70 : Num2Text = "SETENTA"
            Case 80 : Num2Text = "OCHENTA"
            Case 90 : Num2Text = "NOVENTA"
            Case Is < 100 : Num2Text = Num2Text(Int(value \ 10) * 10) & " Y " & Num2Text(value Mod 10)
            Case 100 : Num2Text = "CIEN"
            Case Is < 200 : Num2Text = "CIENTO " & Num2Text(value - 100)
            ' Builds regular hundreds; 200 gives "DOS" & "CIENTOS". The irregular 500, 700 and 900
            ' follow as exact cases.
            Case 200, 300, 400, 600, 800 : Num2Text = Num2Text(Int(value \ 100)) & "CIENTOS"
            Case 500 : Num2Text = "QUINIENTOS"
            Case 700 : Num2Text = "SETECIENTOS"
            Case 900 : Num2Text = "NOVECIENTOS"
            Case Is < 1000 : Num2Text = Num2Text(Int(value \ 100) * 100) & " " & Num2Text(value Mod 100)
            Case 1000 : Num2Text = "MIL"
            Case Is < 2000 : Num2Text = "MIL " & Num2Text(value Mod 1000)
            Case Is < 1000000
                ' Names the thousands, so 25000 gives "VEINTICINCO MIL". The If treats a nonzero
                ' remainder as True.
                Num2Text = Num2Text(Int(value \ 1000)) & " MIL"
                If value Mod 1000 Then Num2Text = Num2Text & " " & Num2Text(value Mod 1000)

            Case 1000000 : Num2Text = "UN MILLON"
            Case Is < 2000000 : Num2Text = "UN MILLON " & Num2Text(value Mod 1000000)
            Case Is < 1000000000000.0#
                ' Millions use the long scale. The remainder is found by subtracting the whole
                ' millions instead of using Mod.
                Num2Text = Num2Text(Int(value / 1000000)) & " MILLONES "
                If value - Int(value / 1000000) * 1000000 Then _
                Num2Text = Num2Text & " " & Num2Text(value - Int(value / 1000000) * 1000000)

            Case 1000000000000.0# : Num2Text = "UN BILLON"
            Case Is < 2000000000000.0# : Num2Text = "UN BILLON " & Num2Text(value - Int(value / 1000000000000.0#) * 1000000000000.0#)

            ' From 2×10^12 on, counts billones, where a billón is 10^12, and appends any
            ' remainder.
            Case Else : Num2Text = Num2Text(Int(value / 1000000000000.0#)) & " BILLONES"
                If value - Int(value / 1000000000000.0#) * 1000000000000.0# Then _
                Num2Text = Num2Text & " " & Num2Text(value - Int(value / 1000000000000.0#) * 1000000000000.0#)
        End Select
    End Function

    Public FechaSeleccionada As Date
    ''' <summary>
    ''' These are defaults. Register overwrites Fecha and FechaPrueba but only reads FechaFija as
    ''' its fixed cutoff.
    ''' </summary>
    Public FechaFija As Date = #1/1/2019#
    Public FechaPrueba As Date = #1/1/2019#
    Public Fecha As Date = #1/1/2019#
    Public FechaDocumento As Date = #1/1/2017#

    Public Clave As String
    ''' <summary>
    ''' Lets pending window messages run during long loops.
    ''' </summary>
    Public Sub DoEvents()
        Windows.Forms.Application.DoEvents()
    End Sub
    Public Termina As Boolean
    Public Inicia As Boolean
    Public Fin As Boolean
    Public Sel As Integer
    Public Salida As Boolean
    Public Cadena As String
    Public Cadena2 As String
    ''' <summary>
    ''' A single shared connection, created when the module loads but not opened here.
    ''' </summary>
    Public dbConnection As New OleDb.OleDbConnection
    Public NroItem As Integer
    Public DescripcionItem As String
    Public Sub Mensualidad()
        ' Weekday counted from Sunday gives 1 for Sunday and 7 for Saturday, so this branch runs
        ' Mensajes on the 1st of the month only when it falls on a weekday.
        If Now.Day = 1 And Not (Weekday(Now, FirstDayOfWeek.Sunday) = 7 Or Weekday(Now, FirstDayOfWeek.Sunday) = 1) Then
            Mensajes()
        ElseIf DateAdd(DateInterval.Day, -1, Now).Day = 1 And Weekday(Now, FirstDayOfWeek.Sunday) = 1 And (Now.Day = 2 And Weekday(Now, FirstDayOfWeek.Sunday) = 2) Then
            Mensajes()
        ElseIf DateAdd(DateInterval.Day, -1, Now).Day = 2 And Weekday(Now, FirstDayOfWeek.Sunday) = 1 And (Now.Day = 3 And Weekday(Now, FirstDayOfWeek.Sunday) = 2) Then
            Mensajes()
        End If
    End Sub

    Public Sub Mensajes()
    End Sub
    Public NroRow As Integer
    Public servidorftpText As String
    Public usuarioftpText As String
    Public contraseñaftpText As String
    Public nombrearchupText As String
    Public servidorhttpText As String
    Public nombrearchdownText As String
    Public Res As Boolean
    Public IDEvento As Integer
End Module
