' Stand-in for the WMI classes of System.Management, which Mono does not implement. It answers
' queries on Win32_ComputerSystem and Win32_OperatingSystem from this machine's own files.
Imports System.IO

Namespace Global.System.Management

    Public Class ManagementObject
        Private ReadOnly m_properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' A name that was never added throws KeyNotFoundException in this stub, where the
                ' library's indexer throws ManagementException.
                Return m_properties(propertyName)
            End Get
        End Property

        Friend Sub Add(ByVal propertyName As String, ByVal value As Object)
            m_properties(propertyName) = value
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly m_className As String

        ''' <summary>
        ''' Takes a query of the form "SELECT * FROM class".
        ''' </summary>
        Public Sub New(ByVal queryString As String)
            Dim words As String() = queryString.Split(" "c)
            ' Only the query's last word is kept as the class name, so a WHERE clause or any other
            ' WQL is ignored, unlike the library, which evaluates the whole query.
            m_className = words(words.Length - 1)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection
            Dim obj As New ManagementObject
            Select Case m_className.ToLowerInvariant()
                Case "win32_computersystem"
                    obj.Add("Manufacturer", ReadLine("/sys/class/dmi/id/sys_vendor"))
                    obj.Add("Model", ReadLine("/sys/class/dmi/id/product_name"))
                    obj.Add("SystemType", Run("uname", "-m"))
                    obj.Add("TotalPhysicalMemory", MemTotal())
                    result.Add(obj)
                Case "win32_operatingsystem"
                    obj.Add("Caption", OsRelease("PRETTY_NAME"))
                    obj.Add("Version", Environment.OSVersion.Version.ToString())
                    result.Add(obj)
            End Select
            Return result
        End Function

        Private Shared Function ReadLine(ByVal path As String) As String
            If Not File.Exists(path) Then Return ""
            Return File.ReadAllText(path).Trim()
        End Function

        Private Shared Function Run(ByVal command As String, ByVal arguments As String) As String
            Dim info As New Diagnostics.ProcessStartInfo(command, arguments)
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            Using p As Diagnostics.Process = Diagnostics.Process.Start(info)
                Dim output As String = p.StandardOutput.ReadToEnd().Trim()
                p.WaitForExit()
                Return output
            End Using
        End Function

        Private Shared Function OsRelease(ByVal key As String) As String
            For Each line As String In File.ReadAllLines("/etc/os-release")
                If line.StartsWith(key & "=") Then Return line.Substring(key.Length + 1).Trim(""""c)
            Next
            Return ""
        End Function

        ''' <summary>
        ''' MemTotal of /proc/meminfo, given there in kB, in bytes.
        ''' </summary>
        Private Shared Function MemTotal() As ULong
            For Each line As String In File.ReadAllLines("/proc/meminfo")
                If line.StartsWith("MemTotal:") Then
                    Return CULng(line.Substring(9).Trim().Split(" "c)(0)) * 1024UL
                End If
            Next
            Return 0UL
        End Function
    End Class

End Namespace
