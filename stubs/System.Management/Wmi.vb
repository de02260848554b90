' Stand-in for Windows Management Instrumentation (System.Management), for running Easy System
' Utility under Mono, which has no WMI. It holds only the members the program calls and answers the
' three classes it asks for from this machine's own facts: Win32_UserAccount from /etc/passwd,
' Win32_VideoController from the display devices under /sys/bus/pci/devices and Win32_BaseBoard
' from /sys/devices/virtual/dmi/id. Where the machine has none, the answer is empty, as WMI's is.
Namespace System.Management

    Public Class ObjectQuery
        Friend ReadOnly QueryString As String

        Friend Sub New(queryString As String)
            Me.QueryString = queryString
        End Sub
    End Class

    Public Class SelectQuery
        Inherits ObjectQuery

        Public Sub New(className As String)
            MyBase.New("SELECT * FROM " & className)
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly query As ObjectQuery

        Public Sub New(queryString As String)
            Me.New(New ObjectQuery(queryString))
        End Sub

        Public Sub New(query As ObjectQuery)
            Me.query = query
        End Sub

        ''' <summary>
        ''' The instances of the class named after FROM; a WHERE of one "Property = Value" keeps
        ''' those whose property has that value.
        ''' </summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim parts = Regex.Match(query.QueryString, "FROM\s+(\w+)(?:\s+WHERE\s+(\w+)\s*=\s*'?([^']*?)'?\s*)?$", RegexOptions.IgnoreCase)
            Dim instances = Machine.Instances(parts.Groups(1).Value)
            If parts.Groups(2).Success Then
                instances = instances.Where(Function(instance) String.Equals(Convert.ToString(instance(parts.Groups(2).Value)), parts.Groups(3).Value, StringComparison.OrdinalIgnoreCase)).ToList()
            End If
            Return New ManagementObjectCollection(instances)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Private ReadOnly instances As List(Of ManagementObject)

        Friend Sub New(instances As List(Of ManagementObject))
            Me.instances = instances
        End Sub

        Public Function GetEnumerator() As ManagementObjectEnumerator
            Return New ManagementObjectEnumerator(instances)
        End Function

        Public Class ManagementObjectEnumerator
            Implements IDisposable
            Private ReadOnly instances As List(Of ManagementObject)
            Private position As Integer = -1

            Friend Sub New(instances As List(Of ManagementObject))
                Me.instances = instances
            End Sub

            Public Function MoveNext() As Boolean
                position += 1
                Return position < instances.Count
            End Function

            Public ReadOnly Property Current As ManagementBaseObject
                Get
                    Return instances(position)
                End Get
            End Property

            Public Sub Dispose() Implements IDisposable.Dispose
            End Sub
        End Class
    End Class

    Public Class ManagementBaseObject
        Private ReadOnly properties As Dictionary(Of String, Object)

        Friend Sub New(properties As Dictionary(Of String, Object))
            ' WMI's property names are not case-sensitive.
            Me.properties = New Dictionary(Of String, Object)(properties, StringComparer.OrdinalIgnoreCase)
        End Sub

        ''' <summary>A property's value; one the machine does not give is Nothing.</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                properties.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject

        Friend Sub New(properties As Dictionary(Of String, Object))
            MyBase.New(properties)
        End Sub
    End Class

    ''' <summary>This machine's facts, as the WMI classes that the program asks for give them.</summary>
    Friend Module Machine
        Friend Function Instances(className As String) As List(Of ManagementObject)
            Select Case className.ToLowerInvariant()
                Case "win32_useraccount"
                    Return User_Accounts()
                Case "win32_videocontroller"
                    Return Video_Controllers()
                Case "win32_baseboard"
                    Return Base_Boards()
            End Select
            Return New List(Of ManagementObject)
        End Function

        ' The accounts that people sign in with: root, and users from uid 1000 up to nobody (65534).
        Private Function User_Accounts() As List(Of ManagementObject)
            Return (From line In File.ReadAllLines("/etc/passwd")
                    Let fields = line.Split(":"c)
                    Let uid = If(fields.Length > 2 AndAlso IsNumeric(fields(2)), CLng(fields(2)), -1)
                    Where uid = 0 OrElse (uid >= 1000 AndAlso uid < 65534)
                    Select New ManagementObject(New Dictionary(Of String, Object) From {{"Name", fields(0)}, {"LocalAccount", True}})).ToList()
        End Function

        ' PCI class 0x03 is a display controller.
        Private Function Video_Controllers() As List(Of ManagementObject)
            Dim devicesFolder = "/sys/bus/pci/devices"
            If Not Directory.Exists(devicesFolder) Then Return New List(Of ManagementObject)
            Return (From device In Directory.GetDirectories(devicesFolder)
                    Where Read_Fact(Path.Combine(device, "class")).StartsWith("0x03")
                    Let driver = Regex.Match(Read_Fact(Path.Combine(device, "uevent")), "DRIVER=(\S+)")
                    Select New ManagementObject(New Dictionary(Of String, Object) From {
                        {"Caption", Pci_Name(Read_Fact(Path.Combine(device, "vendor")).Replace("0x", ""), Read_Fact(Path.Combine(device, "device")).Replace("0x", ""))},
                        {"DriverDate", If(driver.Success, Driver_Date(driver.Groups(1).Value), Nothing)}})).ToList()
        End Function

        ' The vendor and device names from the PCI ID list where the machine has it (Debian's
        ' pci.ids), else the two numbers, as lspci shows them.
        Private Function Pci_Name(vendorId As String, deviceId As String) As String
            Dim idList = "/usr/share/misc/pci.ids"
            Dim vendorName As String = Nothing
            If File.Exists(idList) Then
                For Each line In File.ReadLines(idList)
                    If vendorName Is Nothing Then
                        If line.StartsWith(vendorId & "  ") Then vendorName = line.Substring(vendorId.Length + 2)
                    ElseIf line.StartsWith(vbTab & deviceId & "  ") Then
                        Return vendorName & " " & line.Substring(deviceId.Length + 3)
                    ElseIf line <> "" AndAlso Not line.StartsWith(vbTab) AndAlso Not line.StartsWith("#") Then
                        Exit For
                    End If
                Next
            End If
            Return "Device " & vendorId & ":" & deviceId
        End Function

        ' WMI's DriverDate (yyyyMMddHHmmss.ffffff+000) is the date of the driver's file: here its
        ' kernel module, or the kernel image for a driver built into the kernel.
        Private Function Driver_Date(driverName As String) As String
            Dim release = Read_Fact("/proc/sys/kernel/osrelease")
            Dim moduleFolder = "/lib/modules/" & release
            Dim moduleFiles = If(Directory.Exists(moduleFolder), Directory.GetFiles(moduleFolder, "*.ko*", SearchOption.AllDirectories), {})
            Dim driverFile = moduleFiles.Where(Function(moduleFile) Path.GetFileName(moduleFile).Split("."c)(0).Replace("-", "_") = driverName.Replace("-", "_")).
                Concat({"/boot/vmlinuz-" & release}).FirstOrDefault(AddressOf File.Exists)
            Return If(driverFile Is Nothing, Nothing, File.GetLastWriteTimeUtc(driverFile).ToString("yyyyMMddHHmmss.ffffff") & "+000")
        End Function

        Private Function Base_Boards() As List(Of ManagementObject)
            Dim dmiFolder = "/sys/devices/virtual/dmi/id"
            If Not Directory.Exists(dmiFolder) Then Return New List(Of ManagementObject)
            Return New List(Of ManagementObject) From {New ManagementObject(New Dictionary(Of String, Object) From {
                {"Manufacturer", Read_Fact(Path.Combine(dmiFolder, "board_vendor"))},
                {"Product", Read_Fact(Path.Combine(dmiFolder, "board_name"))}})}
        End Function

        ' A file of facts, or "" where the machine does not give it.
        Private Function Read_Fact(factPath As String) As String
            Try
                Return File.ReadAllText(factPath).Trim()
            Catch
                Return ""
            End Try
        End Function
    End Module

End Namespace
