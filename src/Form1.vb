''' <summary>
''' Note window titled with the date and time it opened, whose TextBox1 resizes to match the window.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Date.Now
    End Sub

    Private Sub Form1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Me.TextBox1.Size = Me.Size
    End Sub
End Class
