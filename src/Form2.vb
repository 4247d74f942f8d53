''' <summary>
''' Form that closes itself when Button1 is clicked, while edits in TextBox1 trigger no action.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Button1 and TextBox1 exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
