' STAND-IN for System.Management (WMI). WMI is a Windows service and Mono's own System.Management
' throws NotImplementedException on every query. This assembly holds only the types and members
' that clsWMI calls, with the same shapes, and answers the two WMI classes it asks for from this
' machine: Win32_ComputerSystem (host name, /sys/class/dmi/id vendor and product name, architecture,
' /proc/meminfo) and Win32_OperatingSystem (/etc/os-release, kernel version). Mono loads it when it
' lies beside the exe.
Imports System.Collections.Generic
Imports System.IO

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly WmiClass As String

        ''' <summary>Takes a query of the form "SELECT * FROM class".</summary>
        Public Sub New(ByVal queryString As String)
            Dim Words() As String = queryString.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            WmiClass = Words(Words.Length - 1)
        End Sub

        ''' <summary>The one instance of the queried class on this machine; none for other classes.</summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim Found As New List(Of ManagementBaseObject)
            Dim Props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            If String.Equals(WmiClass, "Win32_ComputerSystem", StringComparison.OrdinalIgnoreCase) Then
                Props("Name") = Environment.MachineName
                Props("Manufacturer") = ReadLine("/sys/class/dmi/id/sys_vendor")
                Props("Model") = ReadLine("/sys/class/dmi/id/product_name")
                Props("SystemType") = Runtime.InteropServices.RuntimeInformation.OSArchitecture.ToString()
                Props("TotalPhysicalMemory") = MemTotalBytes()
                Found.Add(New ManagementObject(Props))
            ElseIf String.Equals(WmiClass, "Win32_OperatingSystem", StringComparison.OrdinalIgnoreCase) Then
                Props("Caption") = OsReleaseName()
                Props("Version") = Environment.OSVersion.Version.ToString()
                Props("WindowsDirectory") = Environment.GetFolderPath(Environment.SpecialFolder.Windows)
                Found.Add(New ManagementObject(Props))
            End If
            Return New ManagementObjectCollection(Found)
        End Function

        Private Shared Function ReadLine(ByVal Path As String) As String
            If Not File.Exists(Path) Then Return ""
            Return File.ReadAllText(Path).Trim()
        End Function

        ' MemTotal in /proc/meminfo is given in kB; WMI gives bytes.
        Private Shared Function MemTotalBytes() As ULong
            For Each Line As String In File.ReadAllLines("/proc/meminfo")
                If Line.StartsWith("MemTotal:") Then
                    Return ULong.Parse(Line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)(1)) * 1024UL
                End If
            Next
            Return 0
        End Function

        Private Shared Function OsReleaseName() As String
            If File.Exists("/etc/os-release") Then
                For Each Line As String In File.ReadAllLines("/etc/os-release")
                    If Line.StartsWith("PRETTY_NAME=") Then Return Line.Substring(12).Trim(""""c)
                Next
            End If
            Return Environment.OSVersion.Platform.ToString()
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly Items As List(Of ManagementBaseObject)

        Friend Sub New(ByVal Found As List(Of ManagementBaseObject))
            Items = Found
        End Sub

        Public Function GetEnumerator() As ManagementObjectEnumerator
            Return New ManagementObjectEnumerator(Items)
        End Function

        Private Function GetItemsEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Public Class ManagementObjectEnumerator
            Implements IEnumerator, IDisposable

            Private ReadOnly Items As List(Of ManagementBaseObject)
            Private Index As Integer = -1

            Friend Sub New(ByVal Found As List(Of ManagementBaseObject))
                Items = Found
            End Sub

            Public ReadOnly Property Current As ManagementBaseObject
                Get
                    Return Items(Index)
                End Get
            End Property

            Private ReadOnly Property CurrentItem As Object Implements IEnumerator.Current
                Get
                    Return Current
                End Get
            End Property

            Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
                Index += 1
                Return Index < Items.Count
            End Function

            Public Sub Reset() Implements IEnumerator.Reset
                Index = -1
            End Sub

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class

    Public Class ManagementBaseObject
        Private ReadOnly Props As Dictionary(Of String, Object)

        Friend Sub New(ByVal Properties As Dictionary(Of String, Object))
            Props = Properties
        End Sub

        ''' <summary>A property's value by its name, in any case.</summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Props(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject

        Friend Sub New(ByVal Properties As Dictionary(Of String, Object))
            MyBase.New(Properties)
        End Sub
    End Class

End Namespace
