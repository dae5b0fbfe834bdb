Imports Code = TaltaNix.My.Resources.Resources

Public Class ProductTests

    <Fact>
    Public Sub UpdateCheckMarksOnlyTheProductsWhoseVersionDiffers()
        Ui.Run(
            Sub()
                Dim versions As String = Ui.RepoPath("stubs", "www", "versions")
                IO.File.WriteAllText(Path.Combine(versions, "ku.txt"), GetType(frmMain).Assembly.GetName().Version.ToString())
                IO.File.WriteAllText(Path.Combine(versions, "pt.txt"), "9.9.9.9")

                Dim form As frmMain = Ui.ShowMain()

                Assert.Equal("9.9.9.9", form.lbPTOnlineVersion.Text)
                Assert.Equal("Playtroy - Update available.", form.Label22.Text)
                Assert.Equal("TaltaNix", form.Label27.Text)
                ' Label5 shows after load while an update is pending. Opening the products tab
                ' with Label6 hides it and shows Button10.
                Assert.True(form.Label5.Visible)
                Ui.Click(form.Label6)
                Assert.True(form.Button10.Visible)
                Assert.False(form.Label5.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachSourceCodeButtonShowsItsCodeFromTheProgram()
        Ui.Run(
            Sub()
                Dim form As frmMain = Ui.ShowMain()
                Ui.Click(form.Label6)
                ' Each button is paired with the resource text it must show and the source file
                ' under src whose lines that text must come from.
                Dim buttons As New Dictionary(Of Button, String()) From {
                    {form.Button4, {Code.cleaner, "frmMain.Handlers.vb"}}, {form.Button11, {Code.alwaysontopform, "LockForm.vb"}},
                    {form.Button13, {Code.createcensorform, "frmMain.Handlers.vb"}}, {form.Button14, {Code.sizeablepanel, "CensorForm.vb"}},
                    {form.Button24, {Code.closeallbutthis, "frmMain.Handlers.vb"}}, {form.Button28, {Code.TTS, "frmMain.Handlers.vb"}},
                    {form.Button16, {Code.videocontroller, "frmMain.VideoControllers.vb"}}, {form.Button17, {Code.drives, "frmMain.vb"}},
                    {form.Button18, {Code.computerinfo, "frmMain.vb"}}, {form.Button23, {Code.shortcut, "frmMain.Handlers.vb"}},
                    {form.Button25, {Code.getcode, "frmMain.Handlers.vb"}}, {form.Button26, {Code.benchmark, "frmMain.Handlers.vb"}}}
                For Each button In buttons
                    button.Key.PerformClick()
                    ' DoEvents lets the new viewer be shown so it appears in
                    ' Application.OpenForms.
                    Application.DoEvents()
                    ' Earlier viewers stay open, so Last picks the one this click just opened.
                    Dim viewer As frmSourceCode = Ui.OpenFormsOf(Of frmSourceCode)().Last()
                    Assert.Equal(button.Value(0), viewer.TextBox1.Text)
                    Assert.False(String.IsNullOrWhiteSpace(viewer.TextBox1.Text), button.Key.Text)
                    ' The text is a copy of the program's own code: every line stands in the file named.
                    Dim source As String = IO.File.ReadAllText(Ui.RepoPath("src", button.Value(1)))
                    ' Splitting on LF and trimming each line keeps CR endings and indentation from
                    ' failing the Contains check.
                    For Each line As String In viewer.TextBox1.Text.Split(ChrW(10))
                        Assert.True(source.Contains(line.Trim()), button.Key.Text & ": " & line)
                    Next
                Next
                ' Twelve buttons give twelve viewers, so each click opens a window of its own
                ' instead of reusing one.
                Assert.Equal(12, Ui.OpenFormsOf(Of frmSourceCode)().Count)
            End Sub)
    End Sub

End Class
