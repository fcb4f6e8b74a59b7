Imports VB = Microsoft.VisualBasic
Friend Class Back
	Inherits System.Windows.Forms.Form
	Dim NombreArchivo As String
	Private Declare Function OpenProcess Lib "kernel32" (ByVal dwDesiredAccess As Integer, ByVal bInheritHandle As Integer, ByVal dwProcessId As Integer) As Integer
	Private Declare Function GetExitCodeProcess Lib "kernel32" (ByVal hProcess As Integer, ByRef lpExitCode As Integer) As Integer
	Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
	Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
	Const STILL_ACTIVE As Short = &H103S 
	Const PROCESS_QUERY_INFORMATION As Short = &H400S 
	Const SYNCHRONIZE As Integer = &H100000 
	Const WAIT_FAILED As Short = -1
	Const WAIT_OBJECT_0 As Short = 0
	Const WAIT_ABANDONED As Integer = &H80 
	Const WAIT_TIMEOUT As Integer = &H102 
	Const IGNORE As Short = 0
	Const INFINITE As Short = -1
	Const SW_HIDE As Short = 0
	Const SW_SHOWNORMAL As Short = 1
	Const SW_SHOWMINIMIZED As Short = 2
	Const SW_SHOWMAXIMIZED As Short = 3
	Const SW_SHOWNOACTIVATE As Short = 4
	Const SW_SHOW As Short = 5
	Const SW_MINIMIZE As Short = 6
	Const SW_SHOWMINNOACTIVE As Short = 7
	Const SW_SHOWNA As Short = 8
	Const SW_RESTORE As Short = 9
	Const WM_CLOSE As Short = &H10S
	Const GW_HWNDNEXT As Short = 2
	Const GW_OWNER As Short = 4
	
	Dim Arch As String
	
	''' <summary>
	''' Runs a command and waits for it to end. Returns the process exit code, or vbObjectError plus
	''' the error number if Shell itself fails. An out-of-range ExecMode falls back to
	''' MinimizedNoFocus.
	''' </summary>
	Private Function ShellAndLoop(ByVal JobToDo As String, Optional ByRef ExecMode As Object = Nothing) As Integer 'Function to enhance the Shell command
		If IsNothing(ExecMode) Then
			ExecMode = AppWinStyle.MinimizedNoFocus 'Changes the execute mode to minimized Default Value
		Else
			If ExecMode < AppWinStyle.Hide Or ExecMode > AppWinStyle.MinimizedNoFocus Then
				ExecMode = AppWinStyle.MinimizedNoFocus
			End If
		End If
		' Lets a Shell failure be read from Err instead of jumping to the caller's error handler.
		On Error Resume Next
		
		'Shell start our command, ProcessID will hold the task ID number
		Dim ProcessID As Integer = VB.Interaction.Shell(JobToDo, ExecMode) 'Get ProcessID
		If Err.Number Then 'If shell failed
			ShellAndLoop = vbObjectError + Err.Number
		Else
			On Error GoTo 0 'Disable error hiding in case we have one inside the Loop
			Dim ProgramHandle As Integer = OpenProcess(PROCESS_QUERY_INFORMATION, 0, ProcessID) 'Get TaskHandle
			
			Dim ExitCode As Integer
			Me.Enabled = False
			Do
				GetExitCodeProcess(ProgramHandle, ExitCode) 'Get exit code
				' DoEvents keeps the form painting while it waits; the form is disabled so its
				' buttons take no clicks before the job ends.
				Application.DoEvents() 'Gives resources to other applications
				Sleep(100) 'Give a little cpu time (sleep 100 msec)
			Loop While ExitCode = STILL_ACTIVE 'Repeat the loop while program running
			Me.Enabled = True
			CloseHandle(ProgramHandle)
			ShellAndLoop = ExitCode
		End If
	End Function
	
	Private Sub Command22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command22.Click
		Me.Close()
	End Sub
	
	Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click
		On Error GoTo Err_Command25_Click
		Dim strArch As String
		
		Dim FileSalida As String
		Dim accion As Double

		Dim File_f As String
		
		Dim fs As Object
		
		Me.Cursor = Cursors.WaitCursor
		strArch = PathArchivo & "\Eventos.accdb"
		
		'NOMBRE DE ARCHIVO(Text13) A GUARDAR, SI COMPRIME O NO
		
		NombreArchivo = Text13.Text
		
		' The date-based file name is appended directly, so the folder must end in a backslash.
		If Not NombreArchivo.EndsWith("\") Then
			NombreArchivo = NombreArchivo & "\"
		End If
		
		If Me._Option1_0.Checked Then
			' The name has two digits each for day, month and year. A second backup on the same
			' day hits the same file and triggers the replace prompt.
			FileSalida = NombreArchivo & "E-" & Format(Now, "ddMMyy") & ".rar"
		Else 
			FileSalida = NombreArchivo & "E-" & Format(Now, "ddMMyy") & ".accdb"
		End If
		
		File_f = Dir(FileSalida) 'ESTO SIRVE PARA BUSCAR SI EXISTE EL ARCHIVO
		If File_f <> "" Then
			Me.Cursor = Cursors.Default
			accion = MsgBox("El Archivo ya existe" & Chr(13) & "¿Desea Reemplazarlo?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Backup")
			'Respuesta de pregunto reemplazar al MsgBox
			If accion = MsgBoxResult.No Then 'Si en repuesta a la pregunta responde No
				Me.Cursor = Cursors.Default
				Exit Sub
			End If
			Me.Cursor = Cursors.WaitCursor
			' The old file is deleted before the new copy is made, so a failure after this point
			' leaves no copy for that day.
			Kill(FileSalida)
			' Delete file.
		End If
		
		Me.Cursor = Cursors.WaitCursor
		If strArch = FileSalida Then
			Me.Cursor = Cursors.Default
			accion = MsgBox("No se puede copiar el Archivo a su mismo directorio", MsgBoxStyle.Critical, "Backup")
			Exit Sub
		End If
		If Me._Option1_0.Checked Then
			' This blocks until winrar95, which must sit in the application folder, exits. The
			' success message therefore appears only after archiving ends.
			If ShellAndLoop(My.Application.Info.DirectoryPath & "\winrar95 a -o+ -vd -rr4 -m2 -mdd -tk -v """ & FileSalida & """ """ & strArch & """", AppWinStyle.NormalFocus) <> 0 Then
				Me.Cursor = Cursors.Default
				MsgBox("No se pudo comprimir el Archivo", MsgBoxStyle.Critical, "Backup")
				Exit Sub
			End If
			Me.Cursor = Cursors.Default
			MsgBox("Archivo Copiado", MsgBoxStyle.Information)
		Else
			fs = CreateObject("Scripting.FileSystemObject")
			' True lets CopyFile overwrite the target.
			fs.CopyFile(strArch, FileSalida, True)
			Me.Cursor = Cursors.Default
			MsgBox("Archivo Copiado", MsgBoxStyle.Information)
		End If
		Me.Cursor = Cursors.Default
		Me.Close()
		Exit Sub
Err_Command25_Click: 
		Me.Cursor = Cursors.Default
		MsgBox(Err.Description, 16, "¡Error!")
		Exit Sub
	End Sub
	
	Private Sub Back_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Arch = "E-" & Format(Now, "ddMMyy") & ".accdb"
		Label2.Text = "Archivo: " & Arch
		FolderBrowserDialog1.SelectedPath = PathArchivo
		Text13.Text = PathArchivo
		
	End Sub

	Private Sub Option1_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_1.CheckedChanged
		Arch = "E-" & Format(Now, "ddMMyy") & ".accdb"
		Label2.Text = "Archivo: " & Arch
		
	End Sub

	Private Sub Option1_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option1_0.CheckedChanged
		Arch = "E-" & Format(Now, "ddMMyy") & ".rar"
		Label2.Text = "Archivo: " & Arch
	End Sub
	
	Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
		FolderBrowserDialog1.SelectedPath = PathArchivo
		FolderBrowserDialog1.Description = "Realizar Back Up de Eventos.accdb"
		' If the dialog is cancelled, anything typed in Text13 is kept.
		If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
			Text13.Text = FolderBrowserDialog1.SelectedPath
		End If
	End Sub
	
End Class
