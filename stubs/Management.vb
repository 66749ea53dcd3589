' Stand-in for WMI's System.Management, which Mono does not implement. It answers only what Form1 asks:
' Win32_OperatingSystem's SerialNumber, taken as this machine's own identity, /etc/machine-id.
Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Public Sub New(ByVal scope As String, ByVal queryString As String)
        End Sub

        Public Function [Get]() As Generic.IEnumerable(Of ManagementObject)
            Return {New ManagementObject()}
        End Function
    End Class

    Public Class ManagementObject
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return IO.File.ReadAllText("/etc/machine-id").Trim()
            End Get
        End Property
    End Class

End Namespace
