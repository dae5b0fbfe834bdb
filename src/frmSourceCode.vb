''' <summary>
''' Window that shows the code string it receives in its text box.
''' </summary>
Public Class frmSourceCode

    Public Sub New(ByVal code As String)
        InitializeComponent()
        TextBox1.Text = code
    End Sub

End Class
