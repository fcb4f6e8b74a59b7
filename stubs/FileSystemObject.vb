' Stand-in for the COM object Scripting.FileSystemObject, which can't be had here: CreateObject
' finds this class by its ProgId. Only CopyFile, the member the program calls.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject
    Public Sub CopyFile(origen As String, destino As String, Optional sobrescribir As Boolean = True)
        IO.File.Copy(origen, destino, sobrescribir)
    End Sub
End Class
