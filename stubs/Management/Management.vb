' Stand-in for System.Management (WMI queries), which Windows serves and Mono does not.
' It answers the five WMI classes the licence's machine serial asks for with this Linux
' machine's own identifiers, and Nothing for a property the machine has none of, as WMI does.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly mClass As String

        ''' <summary>Takes a query of the form "select * from CLASS".</summary>
        Public Sub New(ByVal queryString As String)
            mClass = queryString.Substring(queryString.ToLowerInvariant().LastIndexOf(" from ") + 6).Trim().ToLowerInvariant()
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim objects As New List(Of ManagementObject)
            Select Case mClass
                Case "win32_computersystemproduct"
                    Dim id As String = ReadText("/etc/machine-id")
                    If id Is Nothing Then id = ReadText("/var/lib/dbus/machine-id")
                    objects.Add(New ManagementObject("UUID", id))
                Case "win32_physicalmedia"
                    ' One object per disk (a block device backed by a device), in name order.
                    If Directory.Exists("/sys/block") Then
                        Dim disks As String() = Directory.GetDirectories("/sys/block")
                        Array.Sort(disks, StringComparer.Ordinal)
                        For Each disk As String In disks
                            If Not Directory.Exists(disk & "/device") Then Continue For
                            Dim serial As String = ReadText(disk & "/serial")
                            If serial Is Nothing Then serial = ReadText(disk & "/device/serial")
                            objects.Add(New ManagementObject("SerialNumber", serial))
                        Next
                    End If
                Case "win32_logicaldisk"
                    objects.Add(New ManagementObject("VolumeSerialNumber", RootFileSystemId()))
                Case "win32_baseboard"
                    objects.Add(New ManagementObject("SerialNumber", ReadText("/sys/class/dmi/id/board_serial")))
                Case "win32_processor"
                    objects.Add(New ManagementObject("ProcessorID", ProcessorId()))
            End Select
            Return New ManagementObjectCollection(objects)
        End Function

        ''' <summary>The trimmed text of a file, or Nothing when it is missing, unreadable or empty.</summary>
        Private Shared Function ReadText(ByVal path As String) As String
            Try
                Dim s As String = File.ReadAllText(path).Trim()
                If s.Length > 0 Then Return s
            Catch ex As Exception
            End Try
            Return Nothing
        End Function

        ''' <summary>The processor's model signature from the first block of /proc/cpuinfo.</summary>
        Private Shared Function ProcessorId() As String
            Dim keys As String() = {"vendor_id", "cpu family", "model", "stepping",
                                    "CPU implementer", "CPU architecture", "CPU variant", "CPU part", "CPU revision"}
            Dim parts As New List(Of String)
            Try
                For Each line As String In File.ReadAllLines("/proc/cpuinfo")
                    If line.Trim().Length = 0 Then Exit For
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 AndAlso Array.IndexOf(keys, line.Substring(0, colon).Trim()) >= 0 Then
                        parts.Add(line.Substring(colon + 1).Trim())
                    End If
                Next
            Catch ex As Exception
            End Try
            If parts.Count = 0 Then Return Nothing
            Return String.Join("-", parts)
        End Function

        <DllImport("libc", EntryPoint:="statfs64", SetLastError:=True)>
        Private Shared Function statfs64(ByVal path As String, ByVal buf As IntPtr) As Integer
        End Function

        ''' <summary>
        ''' The root file system's id (statfs f_fsid; ext4 derives it from the volume UUID), as hex,
        ''' or Nothing when it has none.
        ''' </summary>
        Private Shared Function RootFileSystemId() As String
            Dim buf As IntPtr = Marshal.AllocHGlobal(512)
            Try
                If statfs64("/", buf) <> 0 Then Return Nothing
                ' f_fsid follows f_type and f_bsize (native words) and five 64-bit counts.
                Dim offset As Integer = IntPtr.Size * 2 + 5 * 8
                Dim a As Integer = Marshal.ReadInt32(buf, offset)
                Dim b As Integer = Marshal.ReadInt32(buf, offset + 4)
                If a = 0 AndAlso b = 0 Then Return Nothing
                Return a.ToString("X8") & b.ToString("X8")
            Catch ex As Exception
                Return Nothing
            Finally
                Marshal.FreeHGlobal(buf)
            End Try
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly mObjects As List(Of ManagementObject)

        Friend Sub New(ByVal objects As List(Of ManagementObject))
            mObjects = objects
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mObjects.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly mName As String
        Private ReadOnly mValue As String

        Friend Sub New(ByVal propertyName As String, ByVal value As String)
            mName = propertyName
            mValue = value
        End Sub

        ''' <summary>The property's value; Nothing when the machine has none or the class has no such property.</summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                If String.Equals(propertyName, mName, StringComparison.OrdinalIgnoreCase) Then Return mValue
                Return Nothing
            End Get
        End Property
    End Class

End Namespace
