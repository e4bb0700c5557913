' Stand-in for Windows' WMI behind System.Management, which Mono leaves unimplemented: only the
' class win32_processor, read from /proc/cpuinfo, with just the members MessageBoxMaker calls.
Namespace Global.System.Management

    Public Class ManagementClass
        Private ReadOnly path As String

        Public Sub New(path As String)
            Me.path = path
        End Sub

        ' One object per processor listed in /proc/cpuinfo, whose processorID is built from that
        ' processor's make and model lines (x86 or Arm).
        Public Function GetInstances() As ManagementObjectCollection
            If Not path.Equals("win32_processor", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException(path)
            Dim idKeys = {"vendor_id", "cpu family", "model", "stepping", "CPU implementer", "CPU variant", "CPU part", "CPU revision"}
            Dim instances As New ManagementObjectCollection
            For Each block In IO.File.ReadAllText("/proc/cpuinfo").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields As New Dictionary(Of String, String)
                For Each line In block.Split(CChar(vbLf))
                    Dim colon = line.IndexOf(":"c)
                    If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                If fields.ContainsKey("processor") Then
                    Dim processor As New ManagementObject
                    processor.Properties("ProcessorId") = New PropertyData With {.Value = String.Join("-", idKeys.Where(AddressOf fields.ContainsKey).Select(Function(k) fields(k)))}
                    instances.Add(processor)
                End If
            Next
            Return instances
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Public ReadOnly Property Properties As New PropertyDataCollection
    End Class

    ' WMI's property names are case-insensitive.
    Public Class PropertyDataCollection
        Inherits Dictionary(Of String, PropertyData)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub
    End Class

    Public Class PropertyData
        Public Property Value As Object
    End Class

End Namespace
