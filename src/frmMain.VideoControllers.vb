' Reads every video controller that WMI reports and writes its properties as labeled text into
' Label20 on the main form. GetVideoControllers appends a banner, queries root\CIMV2 and appends
' one block of "Name: value" lines per adapter, each closed by a dashed rule. Label20.Text is only
' ever appended to, so clearing it is left to the caller, and a second call repeats the whole
' listing below the first. Because it writes to a form control, it has to run on the thread that
' owns frmMain.
Imports System.Management

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Builds the report purely by appending to Label20.Text and returns nothing. The order of
    ''' lines in the report follows the order of the statements below, one property per line.
    ''' </summary>
    Public Sub GetVideoControllers()
        ' The banner is written before the Try, so it still appears when the query fails straight
        ' away.
        Label20.Text += "------------------------------------" & vbCrLf
        Label20.Text += "Graphics Card Info" & vbCrLf
        Label20.Text += "------------------------------------" & vbCrLf
        ' One Try wraps the query and every adapter. If the second adapter fails, the first
        ' adapter's block stays and the rest of the listing is dropped.
        Try
            Dim myOBJ As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_VideoController")
            ' Get() runs the WQL query. With no adapters the loop body never runs, and the report
            ' holds only the banner.
            For Each MO As ManagementObject In myOBJ.Get()
                ' A missing value still gets a line, because VB's & turns Nothing into an empty
                ' string, giving "AcceleratorCapabilities: " with nothing after it. A present
                ' array yields one labeled line per element, so an array holding 3 and 4 gives two
                ' lines.
                If MO("AcceleratorCapabilities") Is Nothing Then
                    Label20.Text += "AcceleratorCapabilities: " & MO("AcceleratorCapabilities") & vbCrLf
                Else
                    ' DirectCast needs the value's runtime type to be exactly UInt16(). Any other
                    ' array type throws, and the Catch then ends the listing.
                    Dim arr As UInt16() = DirectCast(MO("AcceleratorCapabilities"), UInt16())
                    For Each Str As UInt16 In arr
                        Label20.Text += "AcceleratorCapabilities: " & Str & vbCrLf
                    Next
                End If
                ' Scalar properties are concatenated directly. The & operator converts numbers to
                ' text, and a null property becomes an empty value after the label.
                Label20.Text += "AdapterCompatibility: " & MO("AdapterCompatibility") & vbCrLf
                Label20.Text += "AdapterDACType: " & MO("AdapterDACType") & vbCrLf
                ' Shown as the raw number WMI returns, with no unit conversion.
                Label20.Text += "AdapterRAM: " & MO("AdapterRAM") & vbCrLf
                Label20.Text += "Availability: " & MO("Availability") & vbCrLf
                If MO("CapabilityDescriptions") Is Nothing Then
                    Label20.Text += "CapabilityDescriptions: " & MO("CapabilityDescriptions") & vbCrLf
                Else
                    ' Like the UInt16 arrays, this cast needs the runtime type to be exactly
                    ' String(). Any other type throws, and the Catch stops the listing.
                    Dim arr As String() = DirectCast(MO("CapabilityDescriptions"), String())
                    For Each Str As String In arr
                        Label20.Text += "CapabilityDescriptions: " & Str & vbCrLf
                    Next
                End If
                Label20.Text += "Caption: " & MO("Caption") & vbCrLf
                Label20.Text += "ColorTableEntries: " & MO("ColorTableEntries") & vbCrLf
                Label20.Text += "ConfigManagerErrorCode: " & MO("ConfigManagerErrorCode") & vbCrLf
                Label20.Text += "ConfigManagerUserConfig: " & MO("ConfigManagerUserConfig") & vbCrLf
                Label20.Text += "CreationClassName: " & MO("CreationClassName") & vbCrLf
                Label20.Text += "CurrentBitsPerPixel: " & MO("CurrentBitsPerPixel") & vbCrLf
                Label20.Text += "CurrentHorizontalResolution: " & MO("CurrentHorizontalResolution") & vbCrLf
                Label20.Text += "CurrentNumberOfColors: " & MO("CurrentNumberOfColors") & vbCrLf
                Label20.Text += "CurrentNumberOfColumns: " & MO("CurrentNumberOfColumns") & vbCrLf
                Label20.Text += "CurrentNumberOfRows: " & MO("CurrentNumberOfRows") & vbCrLf
                Label20.Text += "CurrentRefreshRate: " & MO("CurrentRefreshRate") & vbCrLf
                Label20.Text += "CurrentScanMode: " & MO("CurrentScanMode") & vbCrLf
                Label20.Text += "CurrentVerticalResolution: " & MO("CurrentVerticalResolution") & vbCrLf
                Label20.Text += "Description: " & MO("Description") & vbCrLf
                Label20.Text += "DeviceID: " & MO("DeviceID") & vbCrLf
                Label20.Text += "DeviceSpecificPens: " & MO("DeviceSpecificPens") & vbCrLf
                Label20.Text += "DitherType: " & MO("DitherType") & vbCrLf
                ' Printed unconverted, in whatever form WMI returns the value.
                Label20.Text += "DriverDate: " & MO("DriverDate") & vbCrLf
                Label20.Text += "DriverVersion: " & MO("DriverVersion") & vbCrLf
                Label20.Text += "ErrorCleared: " & MO("ErrorCleared") & vbCrLf
                Label20.Text += "ErrorDescription: " & MO("ErrorDescription") & vbCrLf
                Label20.Text += "ICMIntent: " & MO("ICMIntent") & vbCrLf
                Label20.Text += "ICMMethod: " & MO("ICMMethod") & vbCrLf
                Label20.Text += "InfFilename: " & MO("InfFilename") & vbCrLf
                Label20.Text += "InfSection: " & MO("InfSection") & vbCrLf
                Label20.Text += "InstallDate: " & MO("InstallDate") & vbCrLf
                Label20.Text += "InstalledDisplayDrivers: " & MO("InstalledDisplayDrivers") & vbCrLf
                Label20.Text += "LastErrorCode: " & MO("LastErrorCode") & vbCrLf
                Label20.Text += "MaxMemorySupported: " & MO("MaxMemorySupported") & vbCrLf
                Label20.Text += "MaxNumberControlled: " & MO("MaxNumberControlled") & vbCrLf
                Label20.Text += "MaxRefreshRate: " & MO("MaxRefreshRate") & vbCrLf
                Label20.Text += "MinRefreshRate: " & MO("MinRefreshRate") & vbCrLf
                Label20.Text += "Monochrome: " & MO("Monochrome") & vbCrLf
                Label20.Text += "Name: " & MO("Name") & vbCrLf
                Label20.Text += "NumberOfColorPlanes: " & MO("NumberOfColorPlanes") & vbCrLf
                Label20.Text += "NumberOfVideoPages: " & MO("NumberOfVideoPages") & vbCrLf
                Label20.Text += "PNPDeviceID: " & MO("PNPDeviceID") & vbCrLf
                ' Handled like AcceleratorCapabilities. It gets one empty-valued line when absent
                ' and one line per element when present.
                If MO("PowerManagementCapabilities") Is Nothing Then
                    Label20.Text += "PowerManagementCapabilities: " & MO("PowerManagementCapabilities") & vbCrLf
                Else
                    ' Same cast rule as for AcceleratorCapabilities. A different array type ends
                    ' the listing.
                    Dim arr As UInt16() = DirectCast(MO("PowerManagementCapabilities"), UInt16())
                    For Each Str As UInt16 In arr
                        Label20.Text += "PowerManagementCapabilities: " & Str & vbCrLf
                    Next
                End If
                Label20.Text += "PowerManagementSupported: " & MO("PowerManagementSupported") & vbCrLf
                Label20.Text += "ProtocolSupported: " & MO("ProtocolSupported") & vbCrLf
                Label20.Text += "ReservedSystemPaletteEntries: " & MO("ReservedSystemPaletteEntries") & vbCrLf
                Label20.Text += "SpecificationVersion: " & MO("SpecificationVersion") & vbCrLf
                Label20.Text += "Status: " & MO("Status") & vbCrLf
                Label20.Text += "StatusInfo: " & MO("StatusInfo") & vbCrLf
                Label20.Text += "SystemCreationClassName: " & MO("SystemCreationClassName") & vbCrLf
                Label20.Text += "SystemName: " & MO("SystemName") & vbCrLf
                Label20.Text += "SystemPaletteEntries: " & MO("SystemPaletteEntries") & vbCrLf
                Label20.Text += "TimeOfLastReset: " & MO("TimeOfLastReset") & vbCrLf
                Label20.Text += "VideoArchitecture: " & MO("VideoArchitecture") & vbCrLf
                Label20.Text += "VideoMemoryType: " & MO("VideoMemoryType") & vbCrLf
                Label20.Text += "VideoMode: " & MO("VideoMode") & vbCrLf
                Label20.Text += "VideoModeDescription: " & MO("VideoModeDescription") & vbCrLf
                Label20.Text += "VideoProcessor: " & MO("VideoProcessor") & vbCrLf
                ' The dashed rule closes each adapter block, so two adapters produce two blocks,
                ' each ending in its own dashed line.
                Label20.Text += "------------------------------------" & vbCrLf
            Next
        Catch ex As Exception
            ' Appended after the header and the adapter blocks already written. An
            ' InvalidCastException from a DirectCast above ends here too.
            Label20.Text += "Error while getting data : " & ex.Message
        End Try
    End Sub

End Class
