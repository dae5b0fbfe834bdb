''' <summary>
''' Tests the system info tab against a PCI device tree the test writes in the temp folder and
''' points TALTANIX_PCI_DEVICES at. That fixes exactly which graphics cards the page must list.
''' </summary>
Public Class SystemInfoTests

    <Fact>
    Public Sub SystemInfoListsDrivesAndEachDisplayController()
        Dim devices As String = Path.Combine(Path.GetTempPath(), "pci")
        ' Two display controllers (class 0x03...) and one network device (0x02...). Only the first
        ' has a DRIVER line in uevent, and the third must be left out of the list.
        For Each device In {({"0000:00:02.0", "0x030000", "0x8086", "0x3e92", "DRIVER=i915"}),
                            ({"0000:01:00.0", "0x030200", "0x10de", "0x1c82", "PCI_ID=10DE:1C82"}),
                            ({"0000:02:00.0", "0x020000", "0x8086", "0x15b8", "DRIVER=e1000e"})}
            Dim folder As String = Directory.CreateDirectory(Path.Combine(devices, device(0))).FullName
            ' Each value ends in a newline, which ReadValue trims before comparing or formatting.
            IO.File.WriteAllText(Path.Combine(folder, "class"), device(1) & vbLf)
            IO.File.WriteAllText(Path.Combine(folder, "vendor"), device(2) & vbLf)
            IO.File.WriteAllText(Path.Combine(folder, "device"), device(3) & vbLf)
            IO.File.WriteAllText(Path.Combine(folder, "uevent"), device(4) & vbLf)
        Next
        Environment.SetEnvironmentVariable("TALTANIX_PCI_DEVICES", devices)
        Try
            Ui.Run(
                Sub()
                    Dim form As frmMain = Ui.ShowMain()
                    Ui.Click(form.Label4)
                    Dim text As String = form.Label20.Text

                    Assert.DoesNotContain("Error while getting data", text)
                    Assert.Contains("Driver Info", text)
                    Assert.Contains("Drive /", text)
                    Assert.True(text.IndexOf("Driver Info") < text.IndexOf("Graphics Card Info"))
                    ' Exactly two Name: lines must appear, one per display controller.
                    Assert.Equal(2, text.Split(ChrW(10)).Count(Function(l) l.StartsWith("Name: ")))
                    ' Vendor 0x8086 and device 0x3e92 become VEN_8086&DEV_3E92, followed by the
                    ' device folder's name.
                    Assert.Contains("PNPDeviceID: PCI\VEN_8086&DEV_3E92\0000:00:02.0", text)
                    Assert.Contains("InstalledDisplayDrivers: i915", text)
                    Assert.Contains("PNPDeviceID: PCI\VEN_10DE&DEV_1C82\0000:01:00.0", text)
                    Assert.DoesNotContain("DEV_15B8", text)
                End Sub)
        Finally
            ' Clearing the variable in Finally sends later tests back to the default device
            ' folder.
            Environment.SetEnvironmentVariable("TALTANIX_PCI_DEVICES", Nothing)
        End Try
    End Sub

End Class
