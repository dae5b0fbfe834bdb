' Stand-in for WMI (System.Management), which the Windows host provides and Mono does not implement.
' It answers the one query the program makes, Win32_VideoController, from this machine's display
' controllers: the PCI devices of class 0x03 under /sys/bus/pci/devices, or under the folder that
' the variable TALTANIX_PCI_DEVICES names.

Namespace System.Management

    Public Class ManagementObjectSearcher

        Private ReadOnly queryText As String

        Public Sub New(ByVal scope As String, ByVal query As String)
            queryText = query
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            If Not queryText.Trim().EndsWith("FROM Win32_VideoController", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Invalid class: " & queryText)
            End If
            Dim folder As String = Environment.GetEnvironmentVariable("TALTANIX_PCI_DEVICES")
            If String.IsNullOrEmpty(folder) Then folder = "/sys/bus/pci/devices"
            Dim result As New List(Of ManagementObject)
            If Not Directory.Exists(folder) Then Return result
            Dim devices As String() = Directory.GetDirectories(folder)
            Array.Sort(devices, StringComparer.Ordinal)
            For Each device As String In devices
                If ReadValue(device, "class").StartsWith("0x03") Then
                    result.Add(VideoController(device, result.Count + 1))
                End If
            Next
            Return result
        End Function

        Private Shared Function VideoController(ByVal device As String, ByVal number As Integer) As ManagementObject
            Dim vendor As String = ReadValue(device, "vendor").Replace("0x", "").ToUpperInvariant()
            Dim model As String = ReadValue(device, "device").Replace("0x", "").ToUpperInvariant()
            Dim name As String = "PCI display controller VEN_" & vendor & " DEV_" & model
            Dim mo As New ManagementObject
            mo.Properties("DeviceID") = "VideoController" & number
            mo.Properties("Name") = name
            mo.Properties("Caption") = name
            mo.Properties("Description") = name
            mo.Properties("VideoProcessor") = name
            mo.Properties("PNPDeviceID") = "PCI\VEN_" & vendor & "&DEV_" & model & "\" & Path.GetFileName(device).ToUpperInvariant()
            ' The kernel names the driver in use in the device's uevent file, as DRIVER=name.
            Dim driver As String = Array.Find(ReadValue(device, "uevent").Split(ChrW(10)), Function(l) l.StartsWith("DRIVER="))
            If driver IsNot Nothing Then
                mo.Properties("InstalledDisplayDrivers") = driver.Substring(7)
                mo.Properties("ConfigManagerErrorCode") = 0UI
                mo.Properties("Status") = "OK"
            Else
                ' Windows' code for a device whose driver is not installed.
                mo.Properties("ConfigManagerErrorCode") = 28UI
                mo.Properties("Status") = "Error"
            End If
            mo.Properties("CreationClassName") = "Win32_VideoController"
            mo.Properties("SystemCreationClassName") = "Win32_ComputerSystem"
            mo.Properties("SystemName") = Environment.MachineName
            Return mo
        End Function

        Private Shared Function ReadValue(ByVal device As String, ByVal name As String) As String
            Dim file As String = Path.Combine(device, name)
            Return If(IO.File.Exists(file), IO.File.ReadAllText(file).Trim(), "")
        End Function

    End Class

    Public Class ManagementObject

        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' The property's value, or Nothing when this machine cannot tell it.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                Properties.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property

    End Class

End Namespace
