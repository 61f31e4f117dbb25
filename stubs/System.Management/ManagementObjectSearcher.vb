' Stand-in for Windows Management Instrumentation (System.Management), which Mono can't query: it
' answers the Win32_OperatingSystem query with one object whose SerialNumber is this machine's own
' id, read from /etc/machine-id, and any other class with no objects.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly queryString As String

        Public Sub New(ByVal queryString As String)
            Me.queryString = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim results As New ManagementObjectCollection
            Dim className As String = queryString.Substring(queryString.ToLower.LastIndexOf(" from ") + 6).Trim
            If String.Equals(className, "Win32_OperatingSystem", StringComparison.OrdinalIgnoreCase) Then
                Dim os As New ManagementObject
                os.properties("SerialNumber") = IO.File.ReadAllText("/etc/machine-id").Trim
                results.Add(os)
            End If
            Return results
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits Collections.ObjectModel.Collection(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Friend ReadOnly properties As New Collections.Generic.Dictionary(Of String, Object)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
