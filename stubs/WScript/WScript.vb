' Stand-in for the COM class WScript.Shell, which can't be had here (there is no COM): with its
' ProgId, CreateObject("WScript.Shell") makes this class. CreateShortcut gives a shortcut whose
' Save writes the shortcut file, as plain "Name=Value" lines.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace WScript
    <ProgId("WScript.Shell")>
    Public Class WshShell
        Public Function CreateShortcut(path As String) As WshShortcut
            Return New WshShortcut With {.FullName = path}
        End Function
    End Class

    Public Class WshShortcut
        Public Property FullName As String
        Public Property TargetPath As String
        Public Property WindowStyle As Integer
        Public Property IconLocation As String
        Public Property WorkingDirectory As String

        Public Sub Save()
            File.WriteAllLines(FullName, {"[Shortcut]", "TargetPath=" & TargetPath, "WindowStyle=" & WindowStyle, "IconLocation=" & IconLocation, "WorkingDirectory=" & WorkingDirectory})
        End Sub
    End Class
End Namespace
