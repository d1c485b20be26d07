''' <summary>
''' 程序的路径、INI 读写（按 Windows 私有配置文件函数的规则实现）与常用的 user32 声明。
''' </summary>
Module API常规模块
    ''' <summary>
    ''' Set once in 主页_Load before any INI access. It ends with a backslash, so INI文件路径 and
    ''' 布局记录文件夹路径 are built from it by plain concatenation.
    ''' </summary>
    Public INI文件夹路径 As String
    Public INI文件路径 As String
    Public 布局记录文件夹路径 As String
    Public 游戏INI文件路径 As String

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function ReleaseCapture Lib "user32" () As Integer
    Public Declare Function PostMessage Lib "user32" Alias "PostMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function RegisterHotKey Lib "user32" (ByVal hwnd As IntPtr, ByVal id As Integer, ByVal fsModifiers As Integer, ByVal vk As Integer) As Integer
    Public Declare Function UnRegisterHotKey Lib "user32" Alias "UnregisterHotKey" (ByVal hwnd As IntPtr, ByVal id As Integer) As Integer
    ''' <summary>
    ''' The A-suffixed aliases take ANSI strings, which matches the LPStr marshalling on the string
    ''' parameters here and on FindWindow in ModMem.
    ''' </summary>
    Public Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpsz1 As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpsz2 As String) As Integer
    Public Declare Function IsWindowVisible Lib "user32" (ByVal hwnd As Integer) As Integer
    Public Declare Function GetDlgItem Lib "user32" (ByVal hDlg As Integer, ByVal nIDDlgItem As Integer) As Integer
    Public Declare Function GetForegroundWindow Lib "user32" () As Integer
    Public Declare Function ShowWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal nCmdShow As Integer) As Integer

    ''' <summary>读取 INI：文件或键不存在时返回默认值。</summary>
    Public Function GetINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        ' Any failure while reading, such as a missing or locked file, is caught silently and the
        ' default is returned.
        Try
            Dim 当前节 As String = Nothing
            ' Reads with Encoding.Default, the same choice WriteINI makes when the code page is
            ' not UTF-8, so non-ASCII section and key names written by WriteINI are read back
            ' intact.
            For Each 行 As String In IO.File.ReadAllLines(FileName, Text.Encoding.Default)
                Dim t As String = 行.Trim()
                ' A trimmed line wrapped in brackets switches the current section. Lines before
                ' the first header are never matched because 当前节 is still Nothing, and section and
                ' key names compare case-insensitively.
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    当前节 = t.Substring(1, t.Length - 2).Trim()
                ElseIf 当前节 IsNot Nothing AndAlso String.Equals(当前节, Section, StringComparison.OrdinalIgnoreCase) AndAlso t.Contains("=") Then
                    ' Only the first "=" splits key from value, so the value may itself contain
                    ' "=". Example: "Path = a=b" under the wanted section gives key "Path" and
                    ' value "a=b".
                    If String.Equals(t.Substring(0, t.IndexOf("=")).Trim(), AppName, StringComparison.OrdinalIgnoreCase) Then
                        ' The first matching key wins, so later duplicates in the same section are
                        ' never read.
                        Return t.Substring(t.IndexOf("=") + 1).Trim()
                    End If
                End If
            Next
        Catch
        End Try
        ' Reached when the file, the section or the key is absent, or when reading threw.
        Return lpDefault
    End Function

    ''' <summary>写入 INI：文件、节或键不存在时创建，保留文件其余内容；无法写入时不报错。</summary>
    Public Sub WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String, ByVal FileName As String)
        ' The whole file is read into a list, changed in memory and written back in full, so every
        ' call costs one complete read and one complete write.
        Try
            Dim 行列表 As New List(Of String)
            If IO.File.Exists(FileName) Then 行列表.AddRange(IO.File.ReadAllLines(FileName, Text.Encoding.Default))
            Dim 当前节 As String = Nothing
            ' 节末 holds -1 while the section is unseen. It holds an index of 0 or more at which a
            ' new key line is inserted. It holds -2 once an existing key has been replaced in
            ' place.
            Dim 节末 As Integer = -1
            For i As Integer = 0 To 行列表.Count - 1
                Dim t As String = 行列表(i).Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    当前节 = t.Substring(1, t.Length - 2).Trim()
                    ' The insert point starts right after the header, so an empty section gets the
                    ' new key directly below it. If the section header appears twice, the later
                    ' one moves the point there.
                    If String.Equals(当前节, Section, StringComparison.OrdinalIgnoreCase) Then 节末 = i + 1
                ElseIf 当前节 IsNot Nothing AndAlso String.Equals(当前节, Section, StringComparison.OrdinalIgnoreCase) Then
                    ' An existing key is overwritten with the canonical "key=value" form, and the
                    ' scan stops. Later duplicates of the key are left untouched.
                    If t.Contains("=") AndAlso String.Equals(t.Substring(0, t.IndexOf("=")).Trim(), AppName, StringComparison.OrdinalIgnoreCase) Then
                        行列表(i) = AppName & "=" & lpDefault
                        节末 = -2
                        Exit For
                    End If
                    ' Blank lines do not move the insert point, so a new key goes after the
                    ' section's last non-blank line. Example: header at 0, keys at 1 and 2, blank
                    ' at 3 gives 节末 = 3, and the key is inserted at index 3, ahead of the blank
                    ' line.
                    If t <> "" Then 节末 = i + 1
                End If
            Next
            ' With no matching header, a new section with its single key is appended at the end of
            ' the file.
            If 节末 = -1 Then
                行列表.Add("[" & Section & "]")
                行列表.Add(AppName & "=" & lpDefault)
            ElseIf 节末 >= 0 Then
                行列表.Insert(节末, AppName & "=" & lpDefault)
            End If
            ' On a UTF-8 system code page the file is written as UTF-8 without a byte-order mark,
            ' and otherwise in the ANSI code page that GetINI reads with. A write failure is
            ' swallowed by the Catch.
            IO.File.WriteAllLines(FileName, 行列表, If(Text.Encoding.Default.CodePage = 65001, New Text.UTF8Encoding(False), Text.Encoding.Default))
        Catch
        End Try
    End Sub
End Module

''' <summary>
''' 按窗口标题查找窗口，并通过 ReadProcessMemory / WriteProcessMemory 读写另一进程的 4 字节整数。
''' </summary>
Module ModMem
    Public Declare Function FindWindow Lib "user32" Alias "FindWindowA" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpClassName As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpWindowName As String) As Integer
    Public Declare Function IsWindow Lib "user32" (ByVal hwnd As Integer) As Boolean
    Public Declare Function GetWindowThreadProcessId Lib "user32" (ByVal hwnd As Integer, ByRef lpdwProcessId As Integer) As Integer
    Public Declare Function OpenProcess Lib "kernel32" (ByVal dwDesiredAccess As Integer, ByVal bInheritHandle As Integer, ByVal dwProcessId As Integer) As Integer
    Public Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
    Private Declare Function ReadProcessMemory Lib "kernel32" (ByVal hProcess As Integer, ByVal lpBaseAddress As Integer, ByRef lpBuffer As Integer, ByVal nSize As Integer, ByRef lpNumberOfBytesRead As Integer) As Integer
    Private Declare Function WriteProcessMemory Lib "kernel32" (ByVal hProcess As Integer, ByVal lpBaseAddress As Integer, ByRef lpBuffer As Integer, ByVal nSize As Integer, ByRef lpNumberOfBytesWritten As Integer) As Integer

    ''' <summary>
    ''' Copies exactly 4 bytes at 地址 in the process behind 句柄 into 值, which starts at 0. The result
    ''' code and the byte count in 字节数 are not examined.
    ''' </summary>
    Public Function ReadAddress(ByVal 句柄 As Integer, ByVal 地址 As Integer) As Integer
        Dim 值, 字节数 As Integer
        ReadProcessMemory(句柄, 地址, 值, 4, 字节数)
        Return 值
    End Function

    ''' <summary>
    ''' Writes the 4 bytes of 值 at 地址 in the process behind 句柄. The result code and 字节数 are not
    ''' examined.
    ''' </summary>
    Public Sub WriteAddress(ByVal 句柄 As Integer, ByVal 地址 As Integer, ByVal 值 As Integer)
        Dim 字节数 As Integer
        WriteProcessMemory(句柄, 地址, 值, 4, 字节数)
    End Sub
End Module
