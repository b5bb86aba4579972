' Stand-in for the Windows Scripting Runtime's FileSystemObject (COM ProgId "Scripting.FileSystemObject").
' CreateObject("Scripting.FileSystemObject") finds this class by its ProgId; it has only the members the
' program calls (DeleteFile in 001, 012 and 015; MoveFile in 015) and does them with System.IO.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    ' Deletes the file; like the original, a missing file is an error.
    Public Sub DeleteFile(ByVal FileSpec As String)
        If Not File.Exists(FileSpec) Then Throw New FileNotFoundException("File not found", FileSpec)
        File.Delete(FileSpec)
    End Sub

    ' Moves (renames) a file; the destination must not exist yet.
    Public Sub MoveFile(ByVal Source As String, ByVal Destination As String)
        File.Move(Source, Destination)
    End Sub

End Class
