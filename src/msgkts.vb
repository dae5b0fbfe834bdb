''' <summary>
''' A message for the user: creating one shows the text under the title until it is dismissed.
''' Kind 3 shows it as an error.
''' </summary>
Public Class msgkts

    Public Sub New(ByVal title As String, ByVal message As String, ByVal kind As Integer)
        MessageBox.Show(message, title, MessageBoxButtons.OK, If(kind = 3, MessageBoxIcon.Error, MessageBoxIcon.None))
    End Sub

End Class
