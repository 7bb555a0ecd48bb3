Imports System.Management

''' <summary>
''' This computer's details, read once through WMI (Win32_ComputerSystem and
''' Win32_OperatingSystem) when the object is made.
''' </summary>
Public Class clsWMI
    ''' <summary>
    ''' Each property is set only inside the constructor. A value stays Nothing when its WMI query
    ''' returns no instance.
    ''' </summary>
    Public ReadOnly Property ComputerName As String
    Public ReadOnly Property Manufacturer As String
    Public ReadOnly Property Model As String
    Public ReadOnly Property OsName As String
    Public ReadOnly Property OSVersion As String
    Public ReadOnly Property SystemType As String
    Public ReadOnly Property TotalPhysicalMemory As String
    Public ReadOnly Property WindowsDirectory As String

    ''' <summary>
    ''' The constructor runs two queries in turn and copies named properties into the backing
    ''' fields. If a class returned several instances, each loop pass overwrites the fields, so the
    ''' last instance's values remain. A property whose value is Nothing makes ToString throw, and
    ''' construction then fails.
    ''' </summary>
    Public Sub New()
        Dim objMgmt As ManagementObject
        For Each objMgmt In New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem").Get()
            _ComputerName = objMgmt("Name").ToString()
            _Manufacturer = objMgmt("Manufacturer").ToString()
            _Model = objMgmt("Model").ToString()
            _SystemType = objMgmt("SystemType").ToString()
            ' The memory size is kept as the text of a byte count, not as a number. Callers
            ' convert it themselves, as the tests do with CDec.
            _TotalPhysicalMemory = objMgmt("TotalPhysicalMemory").ToString()
        Next
        For Each objMgmt In New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem").Get()
            _OsName = objMgmt("Caption").ToString()
            _OSVersion = objMgmt("Version").ToString()
            _WindowsDirectory = objMgmt("WindowsDirectory").ToString()
        Next
    End Sub
End Class
