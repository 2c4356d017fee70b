' Stand-in for System.Management (WMI), whose Mono build throws NotImplementedException. It
' answers the two WMI reads this program makes from this machine's own identifiers: the volume
' serial number of Win32_LogicalDisk from /etc/machine-id, and the ProcessorId of
' Win32_Processor from /proc/cpuinfo (the CPUID feature flags and signature, as WMI reports them).
Imports System.IO
Imports System.Linq

Namespace System.Management

    Public Class PropertyData
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class PropertyDataCollection
        Inherits Dictionary(Of String, PropertyData)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Default Public Overloads ReadOnly Property Item(propertyName As String) As PropertyData
            Get
                If Not ContainsKey(propertyName) Then Throw New ManagementException("Not found")
                Return MyBase.Item(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementException
        Inherits SystemException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObject
        Public ReadOnly Property Properties As New PropertyDataCollection

        ' path is a WMI object path such as Win32_LogicalDisk.DeviceID="C:".
        Public Sub New(path As String)
            Dim className As String = path.Split("."c)(0)
            Select Case className
                Case "Win32_LogicalDisk"
                    Dim machineId As String = File.ReadAllText("/etc/machine-id").Trim()
                    Add("VolumeSerialNumber", machineId.Substring(0, 8).ToUpperInvariant())
                Case "Win32_Processor"
                    Add("ProcessorId", ReadProcessorId())
                Case Else
                    Throw New ManagementException("Invalid class")
            End Select
        End Sub

        Private Sub Add(name As String, value As Object)
            Properties.Add(name, New PropertyData With {.Name = name, .Value = value})
        End Sub

        ' EDX feature bits of CPUID leaf 1, in bit order, named as Linux lists them.
        Private Shared ReadOnly EdxFlags() As String = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov",
            "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}

        Private Shared Function ReadProcessorId() As String
            Dim info As New Dictionary(Of String, String)
            For Each line As String In File.ReadAllLines("/proc/cpuinfo")
                If line.Trim() = "" Then Exit For
                Dim parts() As String = line.Split(New Char() {":"c}, 2)
                If parts.Length = 2 AndAlso Not info.ContainsKey(parts(0).Trim()) Then info(parts(0).Trim()) = parts(1).Trim()
            Next
            Dim family As Integer = CInt(info("cpu family"))
            Dim model As Integer = CInt(info("model"))
            Dim stepping As Integer = CInt(info("stepping"))
            Dim baseFamily As Integer = Math.Min(family, 15)
            Dim signature As Integer = stepping Or ((model And 15) << 4) Or (baseFamily << 8) Or ((model >> 4) << 16) Or ((family - baseFamily) << 20)
            Dim flags() As String = info("flags").Split(" "c)
            Dim features As UInteger = 0
            For bit As Integer = 0 To 31
                If EdxFlags(bit) <> "" AndAlso flags.Contains(EdxFlags(bit)) Then features = features Or (1UI << bit)
            Next
            Return features.ToString("X8") & signature.ToString("X8")
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementClass
        Private ReadOnly m_Path As String

        Public Sub New(path As String)
            m_Path = path
        End Sub

        ' This machine is the one instance of each class.
        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection From {New ManagementObject(m_Path)}
        End Function
    End Class
End Namespace
