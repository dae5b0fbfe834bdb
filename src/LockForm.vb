Public Class LockForm

    ''' <summary>
    ''' Set only by the right password. Until then every close is refused.
    ''' </summary>
    Private unlocked As Boolean = False

    Private Sub LockForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Borderless and filling the screen, above every other window until it is unlocked.
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Bounds = Screen.PrimaryScreen.Bounds
        Me.TopMost = True

        ' The same look as the preview on the Locker tab.
        Me.BackColor = My.Settings.LockerBackColor
        Me.ForeColor = My.Settings.LockerTextColor
        If My.Settings.LockerUseImage Then
            ' A missing or unreadable image is ignored and the background colour stays.
            Try
                Me.BackgroundImage = Image.FromFile(My.Settings.LockerBackImage)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = My.Settings.LockerPassword Then
            unlocked = True
            Close()
        Else
            Label2.Text = "Wrong password."
            TextBox1.Clear()
        End If
    End Sub

    Private Sub LockForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = Not unlocked
    End Sub

End Class
