Imports TaltaNix.My

Public Class ToolTests

    <Fact>
    Public Sub CleanDeletesEveryTempFileAndLogsIt()
        Ui.Run(
            Sub()
                Dim temp As String = Path.GetTempPath()
                Directory.CreateDirectory(Path.Combine(temp, "sub"))
                ' The files sit in the temp folder and a subfolder and end in .tmp and .log. This
                ' checks that cleaning reaches files of any extension at either depth.
                Dim files As String() = {Path.Combine(temp, "a.tmp"), Path.Combine(temp, "b.log"), Path.Combine(temp, "sub", "c.tmp")}
                For Each file As String In files
                    IO.File.WriteAllText(file, "x")
                Next
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label1)

                form.Button9.PerformClick()
                ' The back button is disabled while cleaning runs and enabled again afterwards.
                ' WaitFor pumps messages until Label18 reports Cleared!.
                Assert.False(form.Button1.Enabled)
                Assert.True(Ui.WaitFor(Function() form.Label18.Text.StartsWith("Cleared!")), form.Label18.Text)

                For Each file As String In files
                    Assert.False(IO.File.Exists(file), file)
                    Assert.Contains("File deleted: " & file, form.TextBox3.Text)
                Next
                ' The subfolder itself must survive, since only files are deleted.
                Assert.True(Directory.Exists(Path.Combine(temp, "sub")))
                Assert.True(form.Button1.Enabled)
                Assert.True(form.Button9.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub GenerateOpensOverlaysThatRightClickAndKillAllClose()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label2)
                form.PictureBox2.BackColor = Color.Green
                ' Clicking Label12 resets the overlay colour to black, and Label11 resets the
                ' opacity scrollbar to 100. Green and 75 are set again afterwards for the
                ' overlays.
                Ui.Click(form.Label12)
                Assert.Equal(Color.Black, form.PictureBox2.BackColor)
                form.PictureBox2.BackColor = Color.Green
                form.CheckBox1.Checked = True
                form.HScrollBar1.Value = 40
                Ui.Click(form.Label11)
                Assert.Equal(100, form.HScrollBar1.Value)
                form.HScrollBar1.Value = 75

                ' Two clicks open two separate overlays, each taking the colour, TopMost setting
                ' and opacity chosen above.
                form.Button6.PerformClick()
                form.Button6.PerformClick()
                Application.DoEvents()
                Dim overlays As List(Of CensorForm) = Ui.OpenFormsOf(Of CensorForm)()
                Assert.Equal(2, overlays.Count)
                For Each overlay As CensorForm In overlays
                    Assert.Equal(Color.Green, overlay.BackColor)
                    Assert.True(overlay.TopMost)
                    ' A scrollbar value of 75 is expected as Opacity 0.75, compared to two decimal
                    ' places.
                    Assert.Equal(0.75, overlay.Opacity, 2)
                Next

                ' Showing one overlay's context menu must close that overlay and leave one open.
                ' Button5 then closes the rest while the main window stays visible.
                overlays(0).ContextMenuStrip.Show(overlays(0), New Point(5, 5))
                Application.DoEvents()
                Assert.Single(Ui.OpenFormsOf(Of CensorForm)())

                form.Button5.PerformClick()
                Application.DoEvents()
                Assert.Empty(Ui.OpenFormsOf(Of CensorForm)())
                Assert.True(form.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub LockScreenOpensOnlyForTheSavedPassword()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label3)
                ' After Label13 is clicked the password shows in clear and the label offers Hide.
                form.TextBox1.Text = "open sesame"
                Ui.Click(form.Label13)
                Assert.False(form.TextBox1.UseSystemPasswordChar)
                Assert.Equal("Hide", form.Label13.Text)

                ' The lock form takes its colours from MySettings when Button7 opens it, so they
                ' are set just before that.
                MySettings.Default.LockerBackColor = Color.Maroon
                MySettings.Default.LockerTextColor = Color.Yellow
                MySettings.Default.LockerUseImage = False

                form.Button7.PerformClick()
                Application.DoEvents()
                Dim lock As LockForm = Ui.OpenFormsOf(Of LockForm)().Single()
                Assert.True(lock.TopMost)
                Assert.Equal(Color.Maroon, lock.BackColor)
                Assert.Equal(Color.Yellow, lock.Label1.ForeColor)

                lock.TextBox1.Text = "wrong"
                ' A wrong password clears the box and shows an error. Close is then refused, so
                ' the form is not disposed.
                lock.Button1.PerformClick()
                lock.Close()
                Application.DoEvents()
                Assert.False(lock.IsDisposed)
                Assert.Equal("Wrong password.", lock.Label2.Text)
                Assert.Equal("", lock.TextBox1.Text)

                lock.TextBox1.Text = "open sesame"
                ' The password typed on the lock tab unlocks, closing the form and leaving none
                ' open.
                lock.Button1.PerformClick()
                Application.DoEvents()
                Assert.Empty(Ui.OpenFormsOf(Of LockForm)())
            End Sub)
    End Sub

    <Fact>
    Public Sub BenchmarkSizeAcceptsOnlyOneOrTenMegabytes()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label44)
                form.ComboBox1.Text = "10 MB"
                ' Choosing 10 MB saves "10" straight into BenchmarkFileSize.
                Assert.Equal("10", MySettings.Default.BenchmarkFileSize)

                Dim title As String = Nothing
                ' Setting 5 MB shows a modal error box that blocks this thread until closed. This
                ' timer ticks inside the box's message loop, records its title and closes it so
                ' the assignment can return.
                Dim dismiss As New Windows.Forms.Timer With {.Interval = 200}
                AddHandler dismiss.Tick,
                    Sub()
                        For Each message As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                            title = message.Text
                            message.Close()
                        Next
                    End Sub
                dismiss.Start()
                form.ComboBox1.Text = "5 MB"
                dismiss.Stop()

                Assert.Equal("Gallalix Utilities - Error", title)
                ' The rejected size falls back to 1 MB, both in the setting and in the combo box.
                Assert.Equal("1", MySettings.Default.BenchmarkFileSize)
                Assert.Equal("1 MB", form.ComboBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub GenerateWritesTheShortcutOrReportsTheError()
        Ui.Run(
            Sub()
                Dim link As String = Path.Combine(Path.GetTempPath(), "editor.lnk")
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label36)
                form.TextBox4.Text = "/usr/bin/editor"
                form.TextBox5.Text = link
                form.TextBox6.Text = "/usr/share/icons/editor.ico"
                form.TextBox7.Text = "Text editor"

                form.Button22.PerformClick()
                Assert.Equal("[INFO] Saved...", form.Label41.Text)
                Dim lines As String() = IO.File.ReadAllLines(link)
                Assert.Contains("TargetPath=/usr/bin/editor", lines)
                ' WorkingDirectory is expected to be the target's folder: /usr/bin for
                ' /usr/bin/editor.
                Assert.Contains("WorkingDirectory=/usr/bin", lines)
                Assert.Contains("IconLocation=/usr/share/icons/editor.ico", lines)
                Assert.Contains("Description=Text editor", lines)
                ' WindowStyle=1 is the value the shortcut object starts with.
                Assert.Contains("WindowStyle=1", lines)

                ' An empty link path must produce an [ERROR] message instead of a saved file.
                form.TextBox5.Text = ""
                form.Button22.PerformClick()
                Assert.StartsWith("[ERROR]", form.Label41.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SpeakReadsTheTextAloud()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label49)
                form.TextBox10.Text = "Hello from the test."
                ' Speak returns only after the text has been spoken and throws if the speech
                ' program fails, so the test passes when no exception escapes.
                form.Button27.PerformClick()
            End Sub)
    End Sub

End Class
