' Event handlers for the main window of a small utility program: labels switch the tab control
' between tool pages, and each page's controls run a tool or save its options to My.Settings. The
' tools are a temp-folder cleaner, a coloured overlay window, a lock-screen setup, a shortcut
' maker, a page fetcher with a download speed test, and text-to-speech. The window has no standard
' title bar, so three mouse handlers drag it using two shared fields. The cleaner and the speed
' test each spread their work across separate calls: a timer tick for the cleaner, and an async
' download completion for the speed test.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Drawing.Imaging
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the three TitleBar handlers: MouseDown sets both, MouseMove reads them while
    ''' isMouseDown is True, and MouseUp clears the flag.
    ''' </summary>
    Dim isMouseDown As Boolean, mouseOffset As Point

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Standard designer disposal: the component container is only released on an explicit
            ' Dispose, and the base call in Finally runs even if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer controls declared WithEvents, so Handles clauses in this class can attach to the
    ''' ones whose events are handled here, such as HScrollBar1, Timer2 and ComboBox1.
    ''' </summary>
    Friend WithEvents tpTemizle As System.Windows.Forms.TabPage
    Friend WithEvents tpSansurcu As System.Windows.Forms.TabPage
    Friend WithEvents tpKilit As System.Windows.Forms.TabPage
    Friend WithEvents tpUrunler As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents tpInternet As System.Windows.Forms.TabPage
    Friend WithEvents tpShortcut As System.Windows.Forms.TabPage
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar3 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tpTTS As System.Windows.Forms.TabPage
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Settings are saved first because End stops the program at once, without the normal
        ' form-closing sequence. This button is also listed in Button5_Click's Handles clause.
        My.Settings.Save()

        End
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Returns to the main page and hides this back button; every label that opens a tool page
        ' makes it visible again.
        Me.TabControl1.SelectedTab = tpMain
        Button1.Visible = False
    End Sub

    Private Sub TitleBar_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lbVersion.MouseUp, PictureBox1.MouseUp, Label7.MouseUp, Panel7.MouseUp

        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.isMouseDown = False
        End If
    End Sub

    Private Sub TitleBar_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lbVersion.MouseMove, PictureBox1.MouseMove, Label7.MouseMove, Panel7.MouseMove
        ' The form's new corner is the cursor plus the offset from MouseDown. With the form at
        ' (100,100) and the press at (130,110), the offset is (-30,-10), so a cursor at (200,200)
        ' puts the form at (170,190).
        If Me.isMouseDown Then
            Dim mousePos As Point = Control.MousePosition
            mousePos.Offset(Me.mouseOffset.X, Me.mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

    Private Sub TitleBar_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lbVersion.MouseDown, PictureBox1.MouseDown, Label7.MouseDown, Panel7.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The form's corner less the cursor, so that Offset below keeps the form where it was
            ' against the cursor, whichever control the drag starts on.
            Me.mouseOffset = New Point(Me.Left - Control.MousePosition.X, Me.Top - Control.MousePosition.Y)
            Me.isMouseDown = True
        End If
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Me.TabControl1.SelectedTab = tpTemizle
        Button1.Visible = True
    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        Me.TabControl1.SelectedTab = tpSansurcu
        Button1.Visible = True
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        Me.TabControl1.SelectedTab = tpKilit
        Button1.Visible = True
    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        Me.TabControl1.SelectedTab = tpUrunler

        Button1.Visible = True
        ' Apart from showing the back button, this page switch also hides Label5.
        Label5.Visible = False
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        Me.TabControl1.SelectedTab = tpSYSInfo
        Button1.Visible = True
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        ' Starts the installer if it exists at that fixed path, otherwise opens the web page, and
        ' then saves settings and ends the program through Button2_Click. Calling the method
        ' directly does not raise Button2's Click event.
        If FileIO.FileSystem.FileExists("C:\TheGalsaria Installer\Installer.exe") Then
            Process.Start("C:\TheGalsaria Installer\Installer.exe")
        Else
            Process.Start("http://tools-site.example")
        End If
        Button2_Click(Nothing, Nothing)
    End Sub

    Private Sub Label26_Click(sender As System.Object, e As System.EventArgs) Handles Label26.Click
        Me.TabControl1.SelectedTab = tpInternet
        Button1.Visible = True
    End Sub

    Private Sub Label36_Click(sender As System.Object, e As System.EventArgs) Handles Label36.Click
        Me.TabControl1.SelectedTab = tpShortcut
        Button1.Visible = True
    End Sub

    Private Sub Label49_Click(sender As System.Object, e As System.EventArgs) Handles Label49.Click
        Me.TabControl1.SelectedTab = tpTTS
        Button1.Visible = True
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://tools-site.example")
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Dim cd As New ColorDialog
        If cd.ShowDialog = Windows.Forms.DialogResult.OK Then
            PictureBox2.BackColor = cd.Color
            ' The chosen colour is saved at once, so the next session starts with it; Button6
            ' reads it back from PictureBox2.
            My.Settings.CensorBackColor = cd.Color
        End If
    End Sub
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Each click opens a new, independent overlay window. A scroll value of 75 becomes an
        ' Opacity of 0.75.
        Dim newform = New CensorForm
        newform.BackColor = PictureBox2.BackColor
        newform.TopMost = CheckBox1.Checked
        newform.Opacity = HScrollBar1.Value / 100
        newform.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click, Button5.Click
        ' Walks backward because closing a form removes it from OpenForms, which would skip
        ' entries in a forward loop. Index 0, the first form opened, is left open and then shown.
        For index As Integer = My.Application.OpenForms.Count - 1 To 1 Step -1
            My.Application.OpenForms.Item(index).Close()
        Next
        Me.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        My.Settings.CensorTopMost = CheckBox1.Checked
    End Sub

    Private Sub HScrollBar1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        My.Settings.CensorOpacity = HScrollBar1.Value
        Label8.Text = HScrollBar1.Value
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        Me.HScrollBar1.Value = 100
        ' Setting Value in code does not raise Scroll, so the label is updated here directly
        ' rather than by HScrollBar1_Scroll.
        Label8.Text = HScrollBar1.Value
    End Sub

    Private Sub Label12_Click(sender As System.Object, e As System.EventArgs) Handles Label12.Click
        PictureBox2.BackColor = Color.Black
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' The two radio buttons clear each other and keep LockerUseImage in step. Choosing the
        ' image mode enables the path box and the browse button.
        If RadioButton2.Checked Then
            TextBox2.Enabled = True
            RadioButton1.Checked = False
            My.Settings.LockerUseImage = True
            Button8.Enabled = True
            ' A missing or unreadable path in TextBox2 leaves the preview unchanged instead of
            ' raising an error.
            Try
                PictureBox3.Image = Image.FromFile(TextBox2.Text)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            TextBox2.Enabled = False
            RadioButton2.Checked = False
            My.Settings.LockerUseImage = False
            Button8.Enabled = False
            ' Plain-colour mode clears both image slots of the preview.
            PictureBox3.Image = Nothing
            PictureBox3.BackgroundImage = Nothing
        End If
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        Dim cd As New ColorDialog
        If cd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The lock colour is saved and copied to the swatch, the preview box and the preview
            ' label, so all three match.
            My.Settings.LockerBackColor = cd.Color
            PictureBox4.BackColor = cd.Color
            PictureBox3.BackColor = cd.Color
            Label14.BackColor = cd.Color
        End If
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Dim cd As New ColorDialog
        If cd.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.LockerTextColor = cd.Color
            PictureBox5.BackColor = cd.Color
            Label14.ForeColor = cd.Color
        End If
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Dim cd As New OpenFileDialog
        cd.Multiselect = False
        cd.Filter = "Image Files|*.jpg;*.png;*.bmp|All Files|*.*"
        If cd.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = cd.FileName
            ' The chosen path goes both to the text box, which RadioButton2 reloads from, and to
            ' the saved setting.
            My.Settings.LockerBackImage = cd.FileName
            ' Image.FromFile keeps the file open for as long as the image exists, so the one before
            ' is disposed.
            If PictureBox3.BackgroundImage IsNot Nothing Then PictureBox3.BackgroundImage.Dispose()
            PictureBox3.BackgroundImage = Image.FromFile(cd.FileName)
        End If

    End Sub

    Private Sub Label13_Click(sender As System.Object, e As System.EventArgs) Handles Label13.Click
        ' The label's text names the next action: "Hide" while the password is visible, "Show"
        ' while it is masked.
        If TextBox1.UseSystemPasswordChar = True Then
            TextBox1.UseSystemPasswordChar = False
            Label13.Text = "Hide"
        Else
            TextBox1.UseSystemPasswordChar = True
            Label13.Text = "Show"
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Saved on every keystroke, so the setting always holds the box's current text.
        My.Settings.LockerPassword = TextBox1.Text
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        LockForm.Show()
    End Sub
    Sub DeleteWinTemp()
        Dim directoryPath As String = Path.GetTempPath()
        ' The full list of files in the temp folder and all its subfolders is built before
        ' anything is deleted. If listing fails, the exception reaches Timer2_Tick's handler.
        Dim Files() As String = Directory.GetFiles(directoryPath, "*.*", SearchOption.AllDirectories)
        TextBox3.Text += "Deleting files from " & directoryPath & vbNewLine
        For Each File As String In Files
            TextBox3.Text += "Deleting File: " & File & vbNewLine
            ' One failed delete, for example a file in use, is logged and the loop moves on. Only
            ' files are removed; folders stay.
            Try
                IO.File.Delete(File)
                TextBox3.Text += "File deleted: " & File & vbNewLine
            Catch ex As Exception
                TextBox3.Text += "File could not be deleted: " & File & " | " & ex.Message & vbNewLine
            End Try
        Next
        TextBox3.Text += "Done" & vbNewLine
    End Sub
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Cleanup runs on the fifth tick, not at once, so the busy label and picture set in
        ' Button9_Click can be drawn before the blocking delete loop starts. The counter is reset
        ' and the timer stopped, so the next click starts over.
        cleanerTicks += 1
        If cleanerTicks = 5 Then
            Try
                DeleteWinTemp()
                Label18.Text = "Cleared!Press " & Chr(34) & "Clear" & Chr(34) & " to clean it again."
            Catch ex As Exception
                Label18.Text = "Error While Cleaning:" & ex.Message
            End Try
            ' Restores the buttons that Button9_Click disabled or hid, whether the cleanup
            ' succeeded or failed.
            Button1.Enabled = True
            Button9.Visible = True
            PictureBox6.Visible = False
            cleanerTicks = 0
            Timer2.Stop()
        End If
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Timer2.Start()
        PictureBox6.Visible = True
        Label18.Text = "Cleaning.Program can freeze while cleanup.Please do not touch the program."
        Button9.Visible = False
        ' Disabling the back button keeps the user on this page until Timer2_Tick finishes.
        Button1.Enabled = False
    End Sub

    Public Sub CreateShortcut(ByVal SaveLocation As String, ByVal TargetPath As String, ByVal IconLocation As String, ByVal Description As String)
        Try
            ' Late-bound COM call to the Windows Script Host shell; its shortcut object is filled
            ' in and written to SaveLocation by Save. Any COM or file error ends up in Label41.
            Dim shell As Object = CreateObject("WScript.Shell")

            Dim shortcutLink = shell.CreateShortcut(SaveLocation)

            shortcutLink.Description = Description

            shortcutLink.TargetPath = TargetPath

            ' 1 is the normal-window style for a WScript shortcut.
            shortcutLink.WindowStyle = 1

            ' The working directory is the target's own folder.
            shortcutLink.WorkingDirectory = Path.GetDirectoryName(TargetPath)

            ' An empty icon path is skipped, so the shortcut keeps its default icon.
            If Not String.IsNullOrEmpty(IconLocation) Then
                shortcutLink.IconLocation = IconLocation
            End If

            Label41.Text = "[INFO] Saving..."

            shortcutLink.Save()

            Label41.Text = "[INFO] Saved..."
        Catch ex As Exception
            Label41.Text = "[ERROR]" & ex.Message
        End Try

    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Dim cd As New OpenFileDialog
        cd.Multiselect = False
        cd.Tag = "All Files|*.*"
        cd.Title = "Select Target Path"
        If cd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Buttons 19 to 21 fill the text boxes that Button22 passes to CreateShortcut:
            ' TextBox4 is the target, TextBox5 the save location, TextBox6 the icon.
            TextBox4.Text = cd.FileName
        End If

    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        Dim cd As New SaveFileDialog
        cd.Tag = "All Files|*.*"
        cd.Title = "Select Save Location"
        If cd.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox5.Text = cd.FileName
        End If
    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        Dim cd As New OpenFileDialog
        cd.Multiselect = False
        cd.Tag = "All Files|*.*"
        cd.Title = "Select Icon Location"
        If cd.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox6.Text = cd.FileName
        End If
    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        ' The argument order differs from the text box numbering: save location (TextBox5) comes
        ' first, then target (TextBox4), icon (TextBox6) and description (TextBox7).
        CreateShortcut(TextBox5.Text, TextBox4.Text, TextBox6.Text, TextBox7.Text)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' This button and the ones below each give a different My.Resources item to a new
        ' frmSourceCode and show it without blocking this form.
        Dim frm As New frmSourceCode(My.Resources.cleaner)
        frm.Show()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Dim frm As New frmSourceCode(My.Resources.alwaysontopform)
        frm.Show()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Dim frm As New frmSourceCode(My.Resources.createcensorform)
        frm.Show()
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Dim frm As New frmSourceCode(My.Resources.sizeablepanel)
        frm.Show()
    End Sub

    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        Dim frm As New frmSourceCode(My.Resources.closeallbutthis)
        frm.Show()
    End Sub

    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
        Dim frm As New frmSourceCode(My.Resources.TTS)
        frm.Show()
    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        Dim frm As New frmSourceCode(My.Resources.videocontroller)
        frm.Show()
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Dim frm As New frmSourceCode(My.Resources.drives)
        frm.Show()
    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        Dim frm As New frmSourceCode(My.Resources.computerinfo)
        frm.Show()
    End Sub

    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        Dim frm As New frmSourceCode(My.Resources.shortcut)
        frm.Show()
    End Sub

    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        Dim frm As New frmSourceCode(My.Resources.getcode)
        frm.Show()
    End Sub

    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        Dim frm As New frmSourceCode(My.Resources.benchmark)
        frm.Show()
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Try
            Dim mRequest As Net.HttpWebRequest
            ' The request runs synchronously, so the window does not respond until the whole body
            ' has arrived. A URL whose request is not an HttpWebRequest fails the conversion and
            ' lands in the Catch, like network errors.
            mRequest = System.Net.WebRequest.Create(TextBox9.Text)
            Dim mResponse As Net.HttpWebResponse
            mResponse = mRequest.GetResponse
            Using reader As New IO.StreamReader(mResponse.GetResponseStream)
                TextBox8.Text = reader.ReadToEnd()
            End Using
        Catch ex As Exception
            TextBox8.Text = "Unable to read data from " & Chr(34) & TextBox9.Text & Chr(34) & " ." & ex.Message
        End Try

    End Sub
    Private Sub client_ProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)

        ' Percent of the download done; the bar is 4 pixels wide per whole percent, so 50.7%
        ' truncates to 50 and gives 200 pixels, and 100% gives 400.
        Dim percent As Double = e.BytesReceived / e.TotalBytesToReceive * 100

        ProgressBar3.Size = New Size(CInt(Math.Truncate(percent)) * 4, 20)
    End Sub
    ''' <summary>
    ''' Tick count in milliseconds, set by Button12_Click just before the download starts and read
    ''' back on completion.
    ''' </summary>
    Dim starttime As Double
    Private Sub client_DownloadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        Dim endtime As Double = Environment.TickCount

        ' Elapsed seconds: a start of 1000 and an end of 5000 ticks gives 4.
        Dim dif As Double = Math.Floor(endtime - starttime) / 1000

        If e.Error Is Nothing Then
            ' Kilobits per second from the downloaded size. With 1 MB and dif = 4 this gives 2048,
            ' and the label below shows 2048 / 1024 = 2.
            Dim number As Double = Math.Round(New FileInfo(Application.StartupPath & "\speedtest.txt").Length * 8 / 1024 / dif)

            Label43.Text = "Internet Speed : " & (number / 1024) & " mbit/s"
        Else
            Label43.Text = "Internet Speed : " & e.Error.Message
        End If

        ' Done on success and on error alike; File.Delete does not throw if the file is not there.
        Panel11.Visible = False

        File.Delete(Application.StartupPath & "\speedtest.txt")
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Label43.Text = "Testing..."

        Panel11.Visible = True

        Dim savefile As String = Application.StartupPath & "\speedtest.txt"

        Dim downloadfile As String

        ' The saved size setting picks the download: "10" or "1", as kept by ComboBox1's handler.
        If My.Settings.BenchmarkFileSize = "10" Then
            downloadfile = speedtest10mb
        ElseIf My.Settings.BenchmarkFileSize = "1" Then
            downloadfile = speedtest1mb
        End If

        ' The start time is taken immediately before the async call. The download then runs
        ' without blocking, and client_DownloadCompleted finishes the measurement.
        starttime = Environment.TickCount
        wc.DownloadFileAsync(New Uri(downloadfile), savefile)
    End Sub

    ''' <summary>
    ''' Also handles TextChanged, so typed text is checked on each keystroke. Anything other than
    ''' the two exact item texts saves "1" and selects the first item.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox1.TextChanged
        If ComboBox1.Text = "1 MB" Then
            My.Settings.BenchmarkFileSize = "1"
        ElseIf ComboBox1.Text = "10 MB" Then
            My.Settings.BenchmarkFileSize = "10"
        Else
            My.Settings.BenchmarkFileSize = "1"
            Dim messagenew As New msgkts("Gallalix Utilities - Error", "Value should be 1MB or 10MB.", 3)
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
        Dim voice As Object
        ' Late-bound COM call to the system speech voice. Speak with no flags reads the text aloud
        ' and returns only when it has finished.
        voice = CreateObject("SAPI.spvoice")
        voice.Speak(TextBox10.Text)
    End Sub

End Class
