Imports System.Security.Cryptography
Imports System.Drawing

Module Encriptador

    ''' <summary>
    ''' Reverses EscribeClave step by step: reads the "PASS" entry for this section (empty if
    ''' absent), turns each 8-digit group back into one character, then undoes the key shift with
    ''' key set 0. A missing entry gives an empty result.
    ''' </summary>
    Public Function LeeClave(ByRef KEY As String) As String
        Dim Clave, ClaveD As String
        Clave = GetSetting(inicio.NOMBREPrograma, KEY, "PASS", "")
        ClaveD = BinaryToText(Clave)
        Return Decript(ClaveD, 0)
    End Function

    ''' <summary>
    ''' Shifts the text with key set 0, then stores each resulting character as eight '0'/'1'
    ''' digits. It returns True whenever SaveSetting does not throw; any failure surfaces as an
    ''' exception instead.
    ''' </summary>
    Public Function EscribeClave(ByRef Clave As String, ByRef KEY As String) As Boolean
        SaveSetting(inicio.NOMBREPrograma, KEY, "PASS", TextToBinary(Encript(Clave, 0)))
        Return True
    End Function


    Public Function LeeClave0001(ByRef KEY As String) As String
        Dim Clave, ClaveD As String
        ' When the app setting has a value but the "REG" entry is still empty, that value is
        ' decoded, written through EscribeClave0001 (which fills both stores) and then read back
        ' from "REG". Otherwise "REG" is the source, and its decoded value overwrites A0001. Both
        ' sides of And are evaluated here.
        If My.Settings.A0001 <> "" And GetSetting(inicio.NOMBREPrograma, KEY, "REG", "") = "" Then
            ClaveD = BinaryToText(My.Settings.A0001)
            Clave = DeEncriptar(ClaveD, 0)
            inicio.Res = EscribeClave0001(Clave, KEY)
            Clave = BinaryToText(GetSetting(inicio.NOMBREPrograma, KEY, "REG", ""))
            ClaveD = DeEncriptar(Clave, 0)
        Else
            Clave = BinaryToText(GetSetting(inicio.NOMBREPrograma, KEY, "REG", ""))
            ClaveD = DeEncriptar(Clave, 0)
            My.Settings.A0001 = ClaveD
            My.Settings.Save()
        End If
        Return ClaveD
    End Function

    Public Function EscribeClave0001(ByRef Clave As String, ByRef KEY As String) As Boolean
        ' "REG" receives the binary form of the hex-encoded shifted text, while A0001 receives the
        ' plain value passed in.
        SaveSetting(inicio.NOMBREPrograma, KEY, "REG", TextToBinary(Encriptar(Clave, 0)))
        My.Settings.A0001 = Clave
        My.Settings.Save()
        EscribeClave0001 = True
    End Function

    Public Function LeeClave0002() As String
        Dim Clave, ClaveD As String
        ' Same migrate-or-sync pattern as LeeClave0001, but the value is stored unencoded, and
        ' inicio.MSDN is used both as application name and section.
        If My.Settings.A0002 <> "" And GetSetting(inicio.MSDN, inicio.MSDN, "Config", "") = "" Then

            inicio.Res = EscribeClave0002(My.Settings.A0002)
            ClaveD = GetSetting(inicio.MSDN, inicio.MSDN, "Config", "")
        Else
            ClaveD = GetSetting(inicio.MSDN, inicio.MSDN, "Config", "")
            My.Settings.A0002 = ClaveD
            My.Settings.Save()
        End If
        Return ClaveD
    End Function

    ''' <summary>
    ''' Writes the same raw value to the registry entry and the app setting, so the two stay equal
    ''' after this call.
    ''' </summary>
    Public Function EscribeClave0002(ByRef Clave As String) As Boolean
        SaveSetting(inicio.MSDN, inicio.MSDN, "Config", Clave)
        My.Settings.A0002 = Clave
        My.Settings.Save()
        EscribeClave0002 = True
    End Function


    Public Function LeeApaisada(ByRef KEY As String) As Boolean
        Dim B0002 As Boolean

        ' The setting is first copied into the registry only when the "Apaisada" entry is empty.
        ' After that the registry text is read back with CBool, so it must hold a Boolean string
        ' such as the "True"/"False" that EscribeApaisada stores.
        If Not IsNothing(My.Settings.Apaisada) And GetSetting(inicio.NOMBREPrograma, KEY, "Apaisada", "") = "" Then

            inicio.Res = EscribeApaisada(My.Settings.Apaisada, KEY)
            B0002 = CBool(GetSetting(inicio.NOMBREPrograma, KEY, "Apaisada", ""))
        Else
            B0002 = CBool(GetSetting(inicio.NOMBREPrograma, KEY, "Apaisada", ""))
            My.Settings.Apaisada = B0002
            My.Settings.Save()
        End If
        Return B0002
    End Function

    Public Function EscribeApaisada(ByRef Clave As Boolean, ByRef KEY As String) As Boolean

        SaveSetting(inicio.NOMBREPrograma, KEY, "Apaisada", CStr(Clave))
        My.Settings.Apaisada = Clave
        My.Settings.Save()
        EscribeApaisada = True

    End Function

    Public Function LeeLogo(ByRef KEY As String) As String
        Dim Logo As String

        ' Logo path follows the same rule: a non-empty app setting seeds an empty registry entry,
        ' and otherwise the registry value replaces the app setting.
        If My.Settings.Logo <> "" And GetSetting(inicio.NOMBREPrograma, KEY, "Logo", "") = "" Then

            inicio.Res = EscribeLogo(My.Settings.Logo, KEY)
            Logo = GetSetting(inicio.NOMBREPrograma, KEY, "Logo", "")
        Else
            Logo = GetSetting(inicio.NOMBREPrograma, KEY, "Logo", "")
            My.Settings.Logo = Logo
            My.Settings.Save()
        End If
        Return Logo
    End Function

    Public Function EscribeLogo(ByRef Clave As String, ByRef KEY As String) As Boolean
        SaveSetting(inicio.NOMBREPrograma, KEY, "Logo", Clave)

        My.Settings.Logo = Clave
        My.Settings.Save()
        EscribeLogo = True
    End Function


    '------------------------------------------------------------------------
    Public Function FuenteFromString(ByVal Nombre As String, ByVal Tamaño As Single, ByVal Estilo As FontStyle) As Font
        Return New Font(Nombre, Tamaño, Estilo)
    End Function

    Public Function ColorFromnARBG(ByVal ColorA As Byte, ByVal ColorR As Byte, ByVal ColorG As Byte, ByVal ColorB As Byte) As Color
        ' Each Byte goes through Val and CInt, so every channel stays within 0 to 255, the range
        ' FromArgb accepts.
        Return Color.FromArgb(CInt(Val(ColorA)), CInt(Val(ColorR)), CInt(Val(ColorG)), CInt(Val(ColorB)))
    End Function

    '------------------------------------------------------------------------
    Friend Sub GuardarConfiguraciones()
        ' Pushes the current app settings for orientation and logo into the registry section named
        ' by inicio.Sigla. Any exception is reported in two message boxes and then swallowed, so
        ' callers are not told that it failed.
        Try
            inicio.Res = EscribeApaisada(My.Settings.Apaisada, inicio.Sigla)
            inicio.Res = EscribeLogo(My.Settings.Logo, inicio.Sigla)
        Catch ex As Exception

            MsgBox("Error en guardar Configuraciones")
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Function ChrAscii(ByRef Char_Renamed As String) As Integer
        Dim I As Integer
        Dim S As String
        I = 0
        ' Linear search for the code (0–255) whose Chr matches the first character. If nothing
        ' matches, for example with an empty string, the function returns the Integer default 0.
        For I = 0 To 255
            S = Chr(I)
            If Mid(Char_Renamed, 1, 1) = CStr(S) Then
                ChrAscii = I
                Exit For
            End If
        Next I
    End Function
    Function TextToBinary(ByRef StringT As String) As String
        Dim Entrar, SS As String, lg As Integer, II As Integer
        Dim Var As Object
        SS = ""
        lg = Len(StringT)
        ' Each character becomes exactly eight digits, most significant bit first, by subtracting
        ' powers of two. For example, 'A' (65) fails 128, passes 64 leaving 1, fails 32 down to 2,
        ' and passes 1, giving "01000001". The output is always eight times the input length.
        For II = 1 To lg
            Var = ChrAscii(Mid(StringT, II, 1))
            If Var >= 128 Then
                SS = SS & "1"
                Var = Var - 128
            Else
                SS = SS & "0"
            End If
            '----------------------------------------------
            If Var >= 64 Then
                SS = SS & "1"
                Var = Var - 64
            Else
                SS = SS & "0"
            End If
            '----------------------------------------------
            If Var >= 32 Then
                SS = SS & "1"
                Var = Var - 32
            Else
                SS = SS & "0"
            End If
            '----------------------------------------------
            If Var >= 16 Then
                SS = SS & "1"
                Var = Var - 16
            Else
                SS = SS & "0"
            End If
            '----------------------------------------------
            If Var >= 8 Then
                SS = SS & "1"
                Var = Var - 8
            Else
                SS = SS & "0"
            End If
            '----------------------------------------------
            If Var >= 4 Then
                SS = SS & "1"
                Var = Var - 4
            Else
                SS = SS & "0"
            End If
            '----------------------------------------------
            If Var >= 2 Then
                SS = SS & "1"
                Var = Var - 2
            Else
                SS = SS & "0"
            End If
            '----------------------------------------------
            If Var >= 1 Then
                SS = SS & "1"
                Var = Var - 1
            Else
                SS = SS & "0"
            End If

            If Mid(StringT, II + 1, 1) <> " " Then
                SS = SS
            Else
                SS = SS
            End If
        Next II
        Return SS
    End Function
    Function BinaryToText(ByRef BinaryString As String) As String

        Dim Retorno As String = ""

        Dim Valor As String
        Dim i As Integer
        Dim NC As Integer
        ' Consumes eight digits per character. For example, "01000001" adds 64 and 1, giving
        ' Chr(65). A final group shorter than eight reads its missing positions as empty, so they
        ' count as 0; a lone "1" yields Chr(128).
        While BinaryString <> ""
            NC = 1  'numero de caracter
            While NC <= 8
                Valor = Mid(BinaryString, NC, 1) 'se evalua el uno y el cero

                'se traduce a entero
                If Valor = "1" Then
                    Select Case NC
                        Case 1
                            i = i + 128
                        Case 2
                            i = i + 64
                        Case 3
                            i = i + 32
                        Case 4
                            i = i + 16
                        Case 5
                            i = i + 8
                        Case 6
                            i = i + 4
                        Case 7
                            i = i + 2
                        Case 8
                            i = i + 1
                    End Select
                End If
                NC = NC + 1
            End While

            'es el resultado en caracter
            Retorno = Retorno & Chr(i)
            ' BinaryString is ByRef and is reassigned to the remaining suffix. The caller's
            ' variable therefore ends up holding only the last group read, or is left unchanged if
            ' it had eight digits or fewer.
            Valor = Mid$(BinaryString, 9)
            If Valor = "" Then
                Exit While
            End If
            BinaryString = Valor
            ' The running value is reset only after each group; the first group relies on i
            ' starting at 0.
            i = 0
        End While
        Return Retorno
    End Function
    Function IsBinary(ByRef StringB As String) As Boolean
        Dim leng As Integer, caracter As String
        Dim El_Bucle As Integer
        leng = Len(StringB)
        ' Returns False at the first character that is neither '0' nor '1'. An empty string has no
        ' characters to check and returns True.
        For El_Bucle = 1 To leng
            caracter = Mid(StringB, El_Bucle, 1)
            If caracter <> "0" Or caracter <> "1" Then
                If caracter <> "0" And caracter <> "1" Then
                    Return False
                Else
                    'ok
                End If
            End If
        Next

        Return True
    End Function
    Public Function Encript(ByRef txt As String, Indice As Integer) As String
        Dim cont As Short, PC As Short
        Dim N As String = ""
        Dim c As Char
        PC = 1
        ' Adds the key value at position PC of inicio.PassString(Indice) to each character code.
        ' PC cycles 1 to 10, so those positions must exist. Any Indice other than 0 or 1 adds
        ' nothing and returns an empty string.
        For cont = 1 To Len(txt)
            c = Mid(txt, cont, 1)
            Select Case Indice
                Case 0  'PASSWORD
                    ' Sums above 255 wrap into the range from 33 upward. For example, code 250
                    ' plus key 10 gives 260, and 260 - 255 + 32 = 37.
                    If Asc(c) + inicio.PassString(Indice)(PC) > 255 Then
                        N = N & Chr(Asc(c) + inicio.PassString(Indice)(PC) - 255 + 32)
                    Else
                        N = N & Chr(Asc(c) + inicio.PassString(Indice)(PC))
                    End If
                Case 1  'SERIAL
                    ' Sums above 90 lose 25, so 95 becomes 70 ('F'). Sums below 65 gain 65.
                    If Asc(c) + inicio.PassString(Indice)(PC) > 90 Then
                        N = N & Chr(Asc(c) + inicio.PassString(Indice)(PC) - 90 + 65) '' de la A a la Z
                    ElseIf Asc(c) + inicio.PassString(Indice)(PC) < 65 Then
                        N = N & Chr(Asc(c) + inicio.PassString(Indice)(PC) + 65) '' de la A a la Z
                    Else
                        N = N & Chr(Asc(c) + inicio.PassString(Indice)(PC)) '' de la A a la Z
                    End If
            End Select
            PC = PC + 1
            If PC > 10 Then PC = 1
        Next cont

        Return N
    End Function
    Public Function Decript(ByRef txt As String, Indice As Integer) As String
        Dim cont As Short, PC As Short
        Dim N As String = ""
        Dim c As Char
        PC = 1
        For cont = 1 To Len(txt)
            c = Mid(txt, cont, 1)
            Select Case Indice
                Case 0 'PASSWORD
                    ' Undoes the mode 0 wrap. A code below 32 plus the key must have wrapped. For
                    ' example, 37 with key 10 is below 42, so 37 - 10 - 32 + 255 = 250 restores
                    ' the original.
                    If Asc(c) < 32 + inicio.PassString(Indice)(PC) Then
                        N = N & Chr(Asc(c) - inicio.PassString(Indice)(PC) - 32 + 255)
                    Else
                        N = N & Chr(Asc(c) - inicio.PassString(Indice)(PC))
                    End If
                Case 1 'REGISTRO
                    ' Differences below 48 gain 25; all other differences are kept as they are. PC
                    ' advances exactly as in Encript, so key positions line up as long as
                    ' characters are neither added nor removed.
                    If Asc(c) - inicio.PassString(Indice)(PC) < 48 Then
                        N = N & Chr(Asc(c) - inicio.PassString(Indice)(PC) - 65 + 90) '' de la A a la Z
                    ElseIf Asc(c) - inicio.PassString(Indice)(PC) > 47 Then
                        N = N & Chr(Asc(c) - inicio.PassString(Indice)(PC)) '' de la A a la Z
                    End If
            End Select
            PC = PC + 1
            If PC > 10 Then PC = 1
        Next cont

        Return N
    End Function
    Function Encriptar(ByRef txt As String, ByVal Indice As Byte) As String
        Try
            Dim er As String = ""
            Dim tEncript As String
            Dim tchr As String
            Dim letra As String = ""
            Dim vstr As Int16
            tEncript = Encript(txt, Indice)
            ' Each shifted character code is written in hexadecimal without padding. For example,
            ' 200 becomes "C8" but 10 becomes just "A", so the output's length varies with the
            ' codes. Any exception returns an empty string.
            For vstr = 1 To Len(tEncript)
                tchr = Mid$(tEncript, vstr, 1)
                er += Hex(Asc(tchr))
            Next
            Return er
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Function DeEncriptar(ByRef txt As String, ByVal Indice As Byte) As String
        Try
            Dim er As String = ""
            Dim tDesEncript As String
            Dim tchr As String
            Dim letra As String = ""
            Dim vstr As Int16
            tDesEncript = txt
            ' Each single character is parsed as one hexadecimal digit, giving a code from 0 to
            ' 15. A character that is not a hexadecimal digit throws, and the Catch turns that
            ' into an empty string.
            For vstr = 1 To Len(tDesEncript)
                tchr = Mid$(tDesEncript, vstr, 1)
                er += Chr(Convert.ToInt32(tchr, 16))
            Next vstr
            Return er
        Catch ex As Exception
            Return ""

        End Try
    End Function

End Module
