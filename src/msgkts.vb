''' <summary>
''' A message for the user: creating one shows the text under the title until it is dismissed.
''' The kind picks the icon: 1 information, 2 warning, 3 error, anything else none.
''' </summary>
Public Class msgkts

    Public Sub New(ByVal title As String, ByVal message As String, ByVal kind As Integer)
        Dim icon As MessageBoxIcon = MessageBoxIcon.None
        Select Case kind
            Case 1
                icon = MessageBoxIcon.Information
            Case 2
                icon = MessageBoxIcon.Warning
            Case 3
                icon = MessageBoxIcon.Error
        End Select
        MessageBox.Show(message, title, MessageBoxButtons.OK, icon)
    End Sub

End Class
