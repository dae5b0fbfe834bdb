' Backs the main window: it loads saved censor and locker settings into the preview controls,
' fills the system-information tab, and compares three version strings fetched over HTTP with
' local version numbers. frmMain_Load drives this work. GetDrives and the version helpers only
' feed text into controls. Button10 and Label5 are revealed when any of the three comparisons
' finds a difference. The constructor must keep the saved LockerUseImage value, because
' frmMain_Load branches on it.
Imports System.Net
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Dim cleanerTicks As Integer = 0
    ''' <summary>
    ''' The progress and completion handlers are attached in frmMain_Load with AddHandler, not
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents wc As New WebClient

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpMain As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tpSYSInfo As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lbVirtRAM As System.Windows.Forms.Label
    Friend WithEvents lbPhyMem As System.Windows.Forms.Label
    Friend WithEvents lbOSPlatform As System.Windows.Forms.Label
    Friend WithEvents lbOS As System.Windows.Forms.Label
    Friend WithEvents lbVersion As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.TextBox
    Friend WithEvents lbOSVersion As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents lbKOnlineVersion As System.Windows.Forms.Label
    Friend WithEvents lbKUOnlineVersion As System.Windows.Forms.Label
    Friend WithEvents lbPTOnlineVersion As System.Windows.Forms.Label
    Friend WithEvents lbKVersion As System.Windows.Forms.Label
    Friend WithEvents lbPTVersion As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents tpSettings As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label

    Public Sub New()
        ' InitializeComponent checks RadioButton1, whose handler clears LockerUseImage, so the saved
        ' value is put back for frmMain_Load.
        Dim lockerUseImage As Boolean = My.Settings.LockerUseImage
        InitializeComponent()
        My.Settings.LockerUseImage = lockerUseImage
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object. Any failure, such as DNS, HTTP error
    ''' status or timeout, is swallowed and the function returns Nothing. A label assigned Nothing
    ''' shows an empty string.
    ''' </summary>
    Function ReadOnlineData(ByVal Url As String)
        Try
            ' The request is synchronous, so the caller blocks until the whole body arrives or the
            ' request fails.
            Dim myhttpweb As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(Url), System.Net.HttpWebRequest)
            Dim myResponse As Net.HttpWebResponse = DirectCast(myhttpweb.GetResponse(), System.Net.HttpWebResponse)
            ' Closing the reader closes the response and frees its connection for the next request.
            Using myStreamReader As StreamReader = New StreamReader(myResponse.GetResponseStream())
                Return myStreamReader.ReadToEnd()
            End Using
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing when the file is missing or unreadable. FileVersion itself can also be
    ''' Nothing for an executable without a version resource.
    ''' </summary>
    Function readDataVersion(ByVal filePath As String)
        Try
            Return Diagnostics.FileVersionInfo.GetVersionInfo(filePath).FileVersion
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Switches to the settings tab and shows Button1. LinkLabel1_LinkClicked undoes both changes.
    ''' </summary>
    Private Sub Label44_Click(sender As Object, e As EventArgs) Handles Label44.Click
        Me.TabControl1.SelectedTab = Me.tpSettings
        Me.Button1.Visible = True
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when it is attached with AddHandler.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Me.TabControl1.SelectedTab = Me.tpMain
        Me.Button1.Visible = False
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tpSYSInfo.VerticalScroll.Enabled = True
        AddHandler wc.DownloadProgressChanged, AddressOf client_ProgressChanged
        AddHandler wc.DownloadFileCompleted, AddressOf client_DownloadCompleted

        Me.AutoScroll = True
        Me.TextBox3.ScrollBars = ScrollBars.Both
        Me.Label20.ScrollBars = ScrollBars.Both

        Me.PictureBox2.BackColor = My.Settings.CensorBackColor
        Me.CheckBox1.Checked = My.Settings.CensorTopMost
        Me.TextBox1.Text = My.Settings.LockerPassword
        Me.PictureBox4.BackColor = My.Settings.LockerBackColor
        Me.PictureBox3.BackColor = My.Settings.LockerBackColor
        Me.TextBox2.Text = My.Settings.LockerBackImage
        ' Setting Checked raises CheckedChanged only if the value actually changes. The explicit
        ' call makes the image-mode handler run regardless, with Nothing as sender and e.
        If My.Settings.LockerUseImage Then
            Me.RadioButton2.Checked = True
            Me.RadioButton2_CheckedChanged(Nothing, Nothing)
        End If
        ' Label14 previews the locker text color on the locker background color.
        Me.PictureBox5.BackColor = My.Settings.LockerTextColor
        Me.Label14.ForeColor = My.Settings.LockerTextColor
        Me.Label14.BackColor = My.Settings.LockerBackColor

        Me.lbVersion.Text = My.Application.Info.Version.ToString

        ' These labels use += so that their designer text stays as a caption in front of each
        ' value.
        Me.lbOS.Text += My.Computer.Info.OSFullName
        Me.lbOSVersion.Text += My.Computer.Info.OSVersion
        Me.lbOSPlatform.Text += My.Computer.Info.OSPlatform

        Me.lbPhyMem.Text += My.Computer.Info.AvailablePhysicalMemory & " bytes available from " & My.Computer.Info.TotalPhysicalMemory & " bytes."
        Me.lbVirtRAM.Text += My.Computer.Info.AvailableVirtualMemory & " bytes available from " & My.Computer.Info.TotalVirtualMemory & " bytes."

        GetDrives()
        GetVideoControllers()


        ' The local and online versions must all be read before the comparisons below. Each online
        ' fetch blocks Load in turn.
        Me.lbPTVersion.Text = readDataVersion(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) + "\TheGalsaria\Playtroy\Playtroy.exe")
        Me.lbPTOnlineVersion.Text = ReadOnlineData("https://updates.example/versions/pt.txt")
        Me.lbKUOnlineVersion.Text = ReadOnlineData("https://updates.example/versions/ku.txt")
        Me.lbKOnlineVersion.Text = ReadOnlineData("https://updates.example/versions/k.txt")
        Me.lbKVersion.Text = readDataVersion(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) + "\TheGalsaria\Korot\Korot.exe")
        If Me.lbPTOnlineVersion.Text <> Me.lbPTVersion.Text Then
            Me.Label22.Text += " - Update available."
            Me.Button10.Visible = True
            Me.Label5.Visible = True
        End If
        ' This one is checked against this application's own four-part version, set on lbVersion
        ' earlier.
        If Me.lbKUOnlineVersion.Text <> Me.lbVersion.Text Then
            Me.Label27.Text += " - Update available."
            ' Each mismatch only ever shows these controls. None of these checks hides them again.
            Me.Button10.Visible = True
            Me.Label5.Visible = True
        End If
        If Me.lbKOnlineVersion.Text <> Me.lbKVersion.Text Then
            Me.Label28.Text += " - Update available."
            Me.Button10.Visible = True
            Me.Label5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Appends to Label20, which is a TextBox, after whatever text it already holds.
    ''' </summary>
    Sub GetDrives()
        Me.Label20.Text += "------------------------------------" & vbNewLine
        Me.Label20.Text += "Driver Info" & vbNewLine
        Me.Label20.Text += "------------------------------------" & vbNewLine
        Try
            Dim allDrives() As DriveInfo = DriveInfo.GetDrives()
            Dim d As DriveInfo
            For Each d In allDrives
                Me.Label20.Text += "Drive " & d.Name & vbNewLine
                Me.Label20.Text += "  Drive type: " & d.DriveType & vbNewLine
                ' VolumeLabel, DriveFormat and the size properties throw on a drive that is not
                ' ready, such as an empty optical drive. This check skips them for such drives.
                If d.IsReady = True Then
                    Me.Label20.Text += "  Volume label: " & d.VolumeLabel & vbNewLine
                    Me.Label20.Text += "  File system: " & d.DriveFormat & vbNewLine
                    Me.Label20.Text += "  Available space to current user: " & d.AvailableFreeSpace & " bytes." & vbNewLine
                    Me.Label20.Text += "  Total available space: " & d.TotalFreeSpace & " bytes." & vbNewLine
                    Me.Label20.Text += "  Total size of drive: " & d.TotalSize & " bytes." & vbNewLine
                End If
            Next
        Catch ex As Exception
            ' An exception ends the listing at the drive where it happened. Lines already appended
            ' stay, followed by the error message without a trailing newline.
            Me.Label20.Text += "Error while getting data : " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Field initializers run before the constructor body, so both URLs are set before
    ''' InitializeComponent runs.
    ''' </summary>
    Dim speedtest1mb As String = "https://speedtest.example/files/1mb.bin"
    Dim speedtest10mb As String = "https://speedtest.example/files/10mb.bin"

End Class
