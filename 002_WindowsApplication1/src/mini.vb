''' <summary>
''' Smallest view: only the current term, in a small window on top of the others.
''' </summary>
Public Class mini
    Private Sub mini_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox1.Text = Form1.TextBox1.Text
    End Sub
End Class
