Imports TaltaNix.My

Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsVersionSystemInfoAndSavedSettings()
        Ui.Run(
            Sub()
                ' A 4x4 PNG in the temp folder gives the saved locker image a real file to load.
                Dim image As String = Path.Combine(Path.GetTempPath(), "locker.png")
                Using bitmap As New Bitmap(4, 4)
                    bitmap.Save(image, Imaging.ImageFormat.Png)
                End Using
                ' These settings are written before ShowMain so the load handler fills the
                ' controls checked below from them. CensorTopMost False should leave CheckBox1
                ' unchecked, and LockerUseImage True should select RadioButton2 and load the image
                ' into PictureBox3.
                MySettings.Default.CensorBackColor = Color.Red
                MySettings.Default.CensorTopMost = False
                MySettings.Default.LockerPassword = "saved"
                MySettings.Default.LockerBackColor = Color.Navy
                MySettings.Default.LockerTextColor = Color.Yellow
                MySettings.Default.LockerUseImage = True
                MySettings.Default.LockerBackImage = image

                Dim form As frmMain = Ui.ShowMain()

                Assert.True(form.Visible)
                Assert.Equal(GetType(frmMain).Assembly.GetName().Version.ToString(), form.lbVersion.Text)
                ' Each label must have a non-space character after its colon, so an empty system
                ' value fails.
                For Each label As Label In {form.lbOS, form.lbOSVersion, form.lbOSPlatform}
                    Assert.Matches(": \S", label.Text)
                Next
                Assert.Matches("^Physical RAM : \d+ bytes available from \d+ bytes\.$", form.lbPhyMem.Text)
                Assert.Matches("^Virtual RAM : \d+ bytes available from \d+ bytes\.$", form.lbVirtRAM.Text)
                Assert.Equal(Color.Red, form.PictureBox2.BackColor)
                Assert.False(form.CheckBox1.Checked)
                Assert.Equal("saved", form.TextBox1.Text)
                Assert.Equal(Color.Navy, form.PictureBox3.BackColor)
                Assert.Equal(Color.Yellow, form.Label14.ForeColor)
                Assert.True(form.RadioButton2.Checked)
                Assert.Equal(image, form.TextBox2.Text)
                Assert.NotNull(form.PictureBox3.Image)

                ' Pressing on the title and moving with the cursor still leaves the window where it was.
                form.Location = New Point(40, 30)
                ' The same event args, a left press at (10, 5), are used for down, move and up.
                ' The cursor therefore never moves, and the window must stay at (40, 30).
                Dim press As New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0)
                For Each handler As String In {"OnMouseDown", "OnMouseMove", "OnMouseUp"}
                    ' These handlers are protected, so reflection raises them on the version label
                    ' in the order a real press would.
                    GetType(Control).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.lbVersion, {press})
                Next
                Assert.Equal(New Point(40, 30), form.Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachTileOpensItsTabAndBackReturnsToMain()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                ' Each tile label is paired with the tab it must open.
                Dim tiles As New Dictionary(Of Label, TabPage) From {
                    {form.Label1, form.tpTemizle}, {form.Label2, form.tpSansurcu}, {form.Label3, form.tpKilit},
                    {form.Label4, form.tpSYSInfo}, {form.Label6, form.tpUrunler}, {form.Label26, form.tpInternet},
                    {form.Label36, form.tpShortcut}, {form.Label44, form.tpSettings}, {form.Label49, form.tpTTS}}
                For Each tile In tiles
                    Ui.Click(tile.Key)
                    Assert.Same(tile.Value, form.TabControl1.SelectedTab)
                    ' Button1 is the back button. It is shown on each tile's tab, and clicking it
                    ' returns to tpMain and hides it again.
                    Assert.True(form.Button1.Visible)
                    form.Button1.PerformClick()
                    Assert.Same(form.tpMain, form.TabControl1.SelectedTab)
                    Assert.False(form.Button1.Visible)
                Next
            End Sub)
    End Sub

End Class
