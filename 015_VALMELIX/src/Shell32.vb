' Looks up the icon that Windows associates with a file's extension and returns a managed copy of
' it. GetIcon passes only the extension to SHGetFileInfo, so the file itself does not have to
' exist. It wraps the native handle that comes back, clones it, and then frees that handle with
' DestroyIcon.
Imports System.Drawing
Imports System.IO
Imports System.Runtime.InteropServices

Public Class Shell32
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure SHFILEINFO
        Public hIcon As IntPtr
        Public iIcon As Integer
        Public dwAttributes As UInteger
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)> _
        Public szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80)> _
        Public szTypeName As String
    End Structure

    Private Declare Function SHGetFileInfo Lib "Shell32.dll" (ByVal pszPath As String, ByVal dwFileAttributes As UInteger, ByRef psfi As SHFILEINFO, _
ByVal cbFileInfo As UInteger, ByVal uFlags As UInteger) As IntPtr

    Private Declare Function DestroyIcon Lib "User32.dll" (ByVal hIcon As IntPtr) As Boolean

    Public Shared Function GetIcon(ByVal filePath As String) As Icon
        Dim ext As String = Path.GetExtension(filePath)
        Dim ico As Icon
        Dim fi As New SHFILEINFO()

        SHGetFileInfo(ext, 128, fi, Convert.ToUInt32(Marshal.SizeOf(fi)), Convert.ToUInt32(&H111))

        Using tmp As Icon = Icon.FromHandle(fi.hIcon)
            ' The clone is taken before DestroyIcon frees the handle that tmp wraps, so the Icon
            ' given to the caller does not rely on that freed handle.
            ico = DirectCast(tmp.Clone(), Icon)
        End Using
        DestroyIcon(fi.hIcon)
        Return ico
    End Function

End Class
