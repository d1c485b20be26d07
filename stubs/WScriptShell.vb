' Stand-in for the Windows Script Host's WScript.Shell COM object under Mono on Linux, compiled
' into the program so that CreateObject("WScript.Shell") finds it by its ProgId. Only what the
' program calls: SpecialFolders("Desktop") and CreateShortcut(path), whose Save writes the
' shortcut file at that path with its values (as a desktop entry, the Linux form of a shortcut).
<Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WScriptShell

    Public Function SpecialFolders(ByVal 名称 As String) As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    End Function

    Public Function CreateShortcut(ByVal 路径 As String) As WshShortcut
        Return New WshShortcut(路径)
    End Function
End Class

Public Class WshShortcut
    Private ReadOnly 路径 As String
    Public Arguments As String = ""
    Public Description As String = ""
    Public TargetPath As String = ""
    Public WindowStyle As Integer = 1
    Public WorkingDirectory As String = ""

    Public Sub New(ByVal 路径 As String)
        Me.路径 = 路径
    End Sub

    Public Sub Save()
        IO.File.WriteAllLines(路径, {"[Desktop Entry]", "Type=Application",
            "Name=" & IO.Path.GetFileNameWithoutExtension(路径), "Comment=" & Description,
            "Exec=mono """ & TargetPath & """ " & Arguments, "Path=" & WorkingDirectory, "X-WindowStyle=" & WindowStyle})
    End Sub
End Class
