''' <summary>
''' Floating window that stays on top of the others with the current term and its position.
''' </summary>
Public Class Flotante
    Private Sub Flotante_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox1.Text = Form1.TextBox1.Text
    End Sub
End Class
