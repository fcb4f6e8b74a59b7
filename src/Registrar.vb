Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.ApplicationServices

Partial Friend Class Registrar
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the form's state from three values: the stored REG value, the date key read from the
    ''' Config setting, and the expected REG value derived from Vsn("C:\"). The date key is first
    ''' decrypted with mode 0 and then with mode 1.
    ''' </summary>
    Private Sub Registrar_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        Dim codigoFecha As String = ""
        Dim registro As String = ""
        Dim fechaClave As String = ""
        Dim claveRegistro As String = ""
        Dim volumen As String = ""
        Dim caducidad As String = ""

        Me.Text = String.Format(" REGISTRAR " + My.Application.Info.ProductName + " Versión {0}", My.Application.Info.Version.ToString)
        JrBtnNet20.Texto = String.Format("REGISTRAR " + My.Application.Info.ProductName + " Versión {0}", My.Application.Info.Version.ToString)

        ' Builds an MMyydd code from today; for 5 March 2024 this gives "03" + "24" + "05" =
        ' "032405", because the four-digit year is cut to its last two digits.
        codigoFecha = Format(Now.Month, "00").ToString + Format(Now.Year, "00").ToString.Substring(2, 2) + Format(Now.Day, "00").ToString
        registro = GetSetting(NOMBREPrograma, Sigla, "REG", "")
        fechaClave = Encriptador.Decript(Encriptador.Decript(GetSetting(MSDN, MSDN, "Config", ""), 0), 1)
        If fechaClave <> "" Then
            ' Parses the decrypted key as MMyydd; "032405" gives year 2024, month 3, day 5, and
            ' the next line moves that to 365 days later, 5 March 2025.
            Fecha = New Date(CInt("20" & (fechaClave.Substring(2, 2))), CInt(fechaClave.Substring(0, 2)), CInt(fechaClave.Substring(4, 2)))
            Fecha = DateAdd(DateInterval.Day, 365, Fecha)
        End If
        ' Re-encrypts the date key with mode 1 so that it can be shown in Text1 together with the
        ' encrypted Vsn value.
        fechaClave = Encriptador.Encript(fechaClave, 1)
        volumen = Encriptador.Encript(CStr(Vsn("C:\")), 1)
        ' Derived exactly as Command1 saves the REG value, so a successful serial entry makes the
        ' REG setting match this value on the next load.
        claveRegistro = Encriptador.Encriptar(Encriptador.Encriptar(CStr(Vsn("C:\")), 1), 0)

        ' Registered, within the 15 days before Fecha and not yet past it when a date key exists:
        ' this opens serial entry and the new-key button for renewal. With Fecha on 5 March 2025
        ' this branch starts on 18 February 2025.
        If registro <> "" And Now > DateAdd(DateInterval.Day, -15, Fecha) And Not (Now > Fecha And fechaClave <> "") Then
            Text2.Text = ""
            Text2.Enabled = True
            Text1.Text = ""
            Text1.Enabled = True
            Button2.Enabled = True
            caducidad = "Caducidad: " & Fecha.ToString
        ElseIf registro = claveRegistro And Not (Now > FechaFija And fechaClave = "") And Not (Now > Fecha And fechaClave <> "") Then
            Label2.Text = "Programa Registrado para : " & NOMBRERegistro
            Text2.Text = ""
            Text2.Enabled = False
            Text1.Text = ""
            Text1.Enabled = False
            Button2.Enabled = False
            caducidad = "Caducidad: " & Fecha.ToString
        ElseIf (fechaClave <> "" And registro = "") Or (registro = "" And Now > FechaFija And fechaClave <> "" And registro <> claveRegistro) And Not (Now > FechaFija And fechaClave = "") And Not (Now > Fecha And fechaClave <> "") Then
            If fechaClave = "" Then
                fechaClave = Encriptador.Encript(Format(Now, "MMyydd"), 1)
            End If
            Text2.Text = ""
            Text2.Enabled = True
            Text1.Text = fechaClave + volumen
            Text1.Enabled = True
            Button2.Enabled = False
            If registro = "" Then
                caducidad = "Caducidad Prueba: " & FechaPrueba.ToString
            Else
                caducidad = "Caducidad: " & Fecha.ToString
            End If
        Else
            ' Every remaining case, such as past expiry, enables entry and Button2 and leaves
            ' Text1 as it is.
            Text2.Text = ""
            Text2.Enabled = True
            Text1.Enabled = True
            Button2.Enabled = True
            caducidad = "Caducidad: " & Fecha.ToString
        End If
        ' Whichever branch ran, the expiry text is added after any registration text.
        Label2.Text = Label2.Text & "   " & caducidad
    End Sub
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label3.Click

    End Sub
    Private Sub Command3_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Command3.Click
        EnviarMail()
    End Sub
    Private Sub Command42_19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Command4.Click
        System.Diagnostics.Process.Start("https://www.registro-software.example")
    End Sub
    Private Sub Command1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Command1.Click
        Dim volumen, fechaClave, serie As String
        volumen = CStr(Vsn("C:\"))
        fechaClave = Encriptador.Decript(Encriptador.Decript(GetSetting(MSDN, MSDN, "Config", ""), 0), 1)
        ' The valid serial is the mode 0 encryption of the decrypted date key followed by the Vsn
        ' value; Text2 must match it exactly.
        serie = Encriptador.Encriptar(fechaClave + volumen, 0)
        If Text2.Text = serie Then
            ' Stores the same value that Load compares against claveRegistro.
            SaveSetting(inicio.NOMBREPrograma, inicio.Sigla, "REG", Encriptador.Encriptar(Encriptador.Encriptar(CStr(Vsn("C:\")), 1), 0))
            MsgBox("¡El Programa se ha registrado con éxito!")
        Else
            MsgBox("¡El número de serie no es válido!")
        End If
    End Sub
    Private Sub Command2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts the identification code from Text1 in the body of a mailto URI and opens it with the
    ''' default handler; any failure is only shown in a message box.
    ''' </summary>
    Public Sub EnviarMail()
        ' Definimos la información del buzón de correo
        Dim mailto As String
        Try
            Dim Recipient As String = "mailto:registro@registro-software.example"
            Dim Subject As String = "Nuevo Cliente " & inicio.NOMBRERegistro & " Solicita Registro de " & String.Format(NOMBREPrograma & " Versión {0}", My.Application.Info.Version.ToString)
            Dim Body As String = "Mi número de identificación es: " & Text1.Text
            Dim attachment As String = ""

            ' Preparamos la variable mailto para insertar la información del buzón de correo
            mailto = Recipient & "?subject=" & Subject & "&body=" & Body & "&Attachment=" & attachment

            ' Iniciando el programa de correo por defecto
            Process.Start(mailto)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        My.Forms.PagoLicencia.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Dim clave, codigoFecha As String
        ' Same MMyydd code as in Load, so a new key starts its 365-day period today.
        codigoFecha = Format(Now.Month, "00").ToString + Format(Now.Year, "00").ToString.Substring(2, 2) + Format(Now.Day, "00").ToString
        clave = Encriptador.Encript(codigoFecha, 1)
        Text1.Text = clave + Encriptador.Encript(CStr(Vsn("C:\")), 1)
        ' Adds a mode 0 pass over the mode 1 result, the reverse of the order in which Load and
        ' Command1 decrypt the Config setting.
        clave = Encriptador.Encript(clave, 0)
        Encriptador.EscribeClave0002(clave)
        Button2.Enabled = False
        ' Removing REG means the next load no longer sees the program as registered, until a new
        ' serial is entered.
        DeleteSetting(NOMBREPrograma, Sigla, "REG")
    End Sub
End Class
