Imports System.ComponentModel
Imports System.Management
Public Class CensorForm

    ''' <summary>
    ''' Set only by a left-button press and cleared only by a left-button release, so moving the
    ''' mouse drags the form only while the left button is held.
    ''' </summary>
    Private isMouseDown As Boolean = False
    Private mouseOffset As Point
#Region "General"

#Region "Form"

    Private Sub Label1_Click(sender As Object, e As EventArgs)
        End
    End Sub
    ''' <summary>
    ''' Any attempt to open the context menu closes the form.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Close()
    End Sub
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.Style = &H60F0000
            If Me.DesignMode Then
                cp.Style = cp.Style Or 1073741824
            End If
            Dim val As Integer = &H8
            ' Major and minor are packed into one number, so version 5.1 gives 51 and 6.0 gives
            ' 60, and both pass the check below.
            Dim ver As Integer = Environment.OSVersion.Version.Major * 10
            ver += Environment.OSVersion.Version.Minor
            If ver >= 51 Then
                val = val Or &H20000
            End If
            cp.ClassStyle = val
            Return cp
        End Get
    End Property

#End Region
#End Region
    Private Sub CensorForm_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        If (e.Button <> MouseButtons.Left) Then
            Return
        End If
        ' Stores the negated click point, so with a click at (30,10) and the cursor at screen
        ' (500,300), MouseMove puts the form at (470,290) and the grab point stays under the
        ' cursor.
        mouseOffset = New Point(-e.X, -e.Y)
        isMouseDown = True
    End Sub

    Private Sub CensorForm_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If (isMouseDown) Then
            Dim mousePos As Point = MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

    Private Sub CensorForm_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        If (e.Button <> MouseButtons.Left) Then
            Return
        End If
        isMouseDown = False
    End Sub

End Class
