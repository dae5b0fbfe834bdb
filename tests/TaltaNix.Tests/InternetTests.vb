''' <summary>
''' Tests the internet tab through the main window, with every step run on the UI thread by Ui.Run.
''' The speed test downloads a file served from the repository's stubs/www/files folder. It checks
''' the speed label, the progress bar and the panels, both for a completed download and for one the
''' server refuses. Reading a URI fetches a page the test writes into stubs/www, then a missing one,
''' and compares what TextBox8 shows.
''' </summary>
Public Class InternetTests

    <Fact>
    Public Sub SpeedTestDownloadsTheFileAndShowsTheSpeed()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label44)
                ' Label44 opens settings and 10 MB is chosen there, so the test fetches 10mb.bin.
                ' Button1 returns to the main tab and Label26 opens the internet tab.
                form.ComboBox1.Text = "10 MB"
                form.Button1.PerformClick()
                Ui.Click(form.Label26)

                Dim clock As Stopwatch = Stopwatch.StartNew()
                form.Button12.PerformClick()
                ' The label must read Testing... straight after the click, so the download cannot
                ' block the UI thread. WaitFor pumps messages until the result shows.
                Assert.Equal("Testing...", form.Label43.Text)
                Assert.True(Ui.WaitFor(Function() form.Label43.Text.StartsWith("Internet Speed : ")), form.Label43.Text)
                clock.Stop()

                Assert.Matches("^Internet Speed : [\d.,E+-]+ mbit/s$", form.Label43.Text)
                ' 80 mbit in at most the time the test waited.
                Dim speed As Double = Double.Parse(form.Label43.Text.Split(" "c)(3))
                ' The stopwatch spans more than the download, so speed times elapsed seconds can
                ' only be at least the file's size. For example, 20 mbit/s over a 4.2 s wait gives
                ' 84. The bound of 79 leaves slack for the rounded speed shown.
                Assert.InRange(speed * clock.Elapsed.TotalSeconds, 79.0, Double.MaxValue)
                Assert.Equal(400, form.ProgressBar3.Width)
                Assert.False(form.Panel11.Visible)
                ' No speedtest.txt may be left in the startup folder, whether the download
                ' succeeds or fails.
                Assert.False(IO.File.Exists(Path.Combine(Application.StartupPath, "speedtest.txt")))

                ' A refused download is reported, not shown as a speed.
                Dim served As String = Ui.RepoPath("stubs", "www", "files", "10mb.bin")
                ' With the file moved away the server answers 404. The Finally puts it back even
                ' when the wait fails, so later runs still find it.
                IO.File.Move(served, served & ".away")
                Try
                    form.Button12.PerformClick()
                    Assert.True(Ui.WaitFor(Function() form.Label43.Text <> "Testing..."))
                Finally
                    IO.File.Move(served & ".away", served)
                End Try
                Assert.Contains("(404)", form.Label43.Text)
                Assert.DoesNotContain("mbit/s", form.Label43.Text)
                Assert.False(form.Panel11.Visible)
                Assert.False(IO.File.Exists(Path.Combine(Application.StartupPath, "speedtest.txt")))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadUriShowsTheBodyOrTheError()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label26)
                IO.File.WriteAllText(Ui.RepoPath("stubs", "www", "page.html"), "<html>stand-in page</html>")

                form.TextBox9.Text = "https://updates.example/page.html"
                form.Button15.PerformClick()
                Assert.Equal("<html>stand-in page</html>", form.TextBox8.Text)

                form.TextBox9.Text = "https://updates.example/missing.html"
                form.Button15.PerformClick()
                Assert.StartsWith("Unable to read data from ""https://updates.example/missing.html"" .", form.TextBox8.Text)
            End Sub)
    End Sub

End Class
