Public Class InternetTests

    <Fact>
    Public Sub SpeedTestDownloadsTheFileAndShowsTheSpeed()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label44)
                form.ComboBox1.Text = "1 MB"
                form.Button1.PerformClick()
                Ui.Click(form.Label26)

                form.Button12.PerformClick()
                Assert.Equal("Testing...", form.Label43.Text)
                Assert.True(Ui.WaitFor(Function() form.Label43.Text.StartsWith("Internet Speed : ")), form.Label43.Text)

                Assert.Matches("^Internet Speed : [\d.,E+-]+ mbit/s$", form.Label43.Text)
                Assert.Equal(400, form.ProgressBar3.Width)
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
