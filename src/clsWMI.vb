Imports System.Management

''' <summary>
''' Reads the computer's make, model, operating system and memory size from WMI.
''' </summary>
Public Class clsWMI

    ''' <summary>
    ''' Each property is set only in the constructor, through its backing field, and stays Nothing
    ''' when its query returns no object.
    ''' </summary>
    Public ReadOnly Property Manufacturer As String
    Public ReadOnly Property Model As String
    Public ReadOnly Property OsName As String
    Public ReadOnly Property OSVersion As String
    Public ReadOnly Property SystemType As String
    Public ReadOnly Property TotalPhysicalMemory As String

    Public Sub New()
        ' Neither searcher queries anything until its Get is called in the loops below.
        Dim objOS As New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        Dim objCS As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")

        ' When a query returns several objects, each one overwrites the fields, so the last
        ' object's values are kept.
        For Each objMgmt As ManagementObject In objOS.Get()
            _OsName = objMgmt("caption").ToString()
            _OSVersion = objMgmt("version").ToString()
        Next

        For Each objMgmt As ManagementObject In objCS.Get()
            _Manufacturer = objMgmt("manufacturer").ToString()
            _Model = objMgmt("model").ToString()
            _SystemType = objMgmt("systemtype").ToString()
            ' In bytes.
            _TotalPhysicalMemory = objMgmt("totalphysicalmemory").ToString()
        Next
    End Sub

End Class
