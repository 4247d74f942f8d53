''' <summary>
''' Form that closes when Button1 is clicked, while its TextBox1 change handler does nothing.
''' </summary>
Public Class Form22

    ''' <summary>
    ''' InitializeComponent must run first so that the handled controls exist.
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
