' Stand-in for System.Management (WMI): the Win32_bios query, read from /sys/class/dmi/id.
Imports System.IO

''' <summary>The query by class name (the code asks for "Win32_bios").</summary>
Public Class SelectQuery
    Friend str_class As String

    Public Sub New(ByVal a_class As String)
        str_class = a_class
    End Sub
End Class

''' <summary>One WMI object: its properties by name.</summary>
Public Class ManagementObject
    Friend props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Default Public ReadOnly Property Item(ByVal a_name As String) As Object
        Get
            Return props(a_name)
        End Get
    End Property
End Class

''' <summary>Runs the query: Win32_bios gives the one BIOS of this machine.</summary>
Public Class ManagementObjectSearcher
    Private qry As SelectQuery

    Public Sub New(ByVal a_query As SelectQuery)
        qry = a_query
    End Sub

    Public Function [Get]() As List(Of ManagementObject)
        Dim lst As New List(Of ManagementObject)
        Dim mo As New ManagementObject
        ' where the host shows no DMI (containers) or keeps the serial to root, the machine id stands in
        mo.props("serialnumber") = f_read("product_serial", f_read("/etc/machine-id", ""))
        mo.props("version") = f_read("bios_version", f_read("/etc/machine-id", ""))
        lst.Add(mo)
        Return lst
    End Function

    Private Function f_read(ByVal a_file As String, ByVal a_dft As String) As String
        Try
            Dim str_val As String = File.ReadAllText(Path.Combine("/sys/class/dmi/id", a_file)).Trim()
            If str_val <> "" Then Return str_val
        Catch ex As Exception
        End Try
        Return a_dft
    End Function
End Class
