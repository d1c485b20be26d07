' Stand-in for WMI's System.Management under Mono on Linux, where ManagementObjectSearcher.Get
' throws NotImplementedException. Only what the program calls: a searcher over one WMI class,
' whose objects answer Item(name). The values come from this machine's id (/etc/machine-id):
' Win32_Processor.ProcessorId as 16 hexadecimal characters, Win32_DiskDrive.signature as a UInteger.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly 类名 As String

        ''' <summary>
        ''' Unlike WMI, all text after the last FROM is taken as the class, so a WHERE clause
        ''' matches no class and leaves the object with no properties.
        ''' </summary>
        Public Sub New(ByVal queryString As String)
            类名 = queryString.Substring(queryString.ToUpperInvariant().LastIndexOf(" FROM ") + 6).Trim()
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim 机器码 As String = "0000000000000000000000000000000000"
            For Each 文件 As String In {"/etc/machine-id", "/var/lib/dbus/machine-id"}
                If IO.File.Exists(文件) Then 机器码 = IO.File.ReadAllText(文件).Trim().ToUpperInvariant() : Exit For
            Next
            Dim 属性 As New Collections.Generic.Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Select Case 类名.ToUpperInvariant()
                Case "WIN32_PROCESSOR"
                    属性("ProcessorId") = 机器码.Substring(0, 16)
                Case "WIN32_DISKDRIVE"
                    属性("signature") = Convert.ToUInt32(机器码.Substring(机器码.Length - 8), 16)
            End Select
            Return New ManagementObjectCollection(New ManagementObject(属性))
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements Collections.IEnumerable
        Private ReadOnly 对象 As ManagementObject()

        Friend Sub New(ByVal ParamArray 对象 As ManagementObject())
            Me.对象 = 对象
        End Sub

        Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return 对象.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly 属性 As Collections.Generic.Dictionary(Of String, Object)

        Friend Sub New(ByVal 属性 As Collections.Generic.Dictionary(Of String, Object))
            Me.属性 = 属性
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' A missing name throws KeyNotFoundException here, where WMI throws
                ' ManagementException.
                Return 属性(propertyName)
            End Get
        End Property
    End Class
End Namespace
