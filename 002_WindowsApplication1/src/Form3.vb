''' <summary>
''' Hides the form when Button1 is clicked instead of closing it, so it can be shown again.
''' </summary>
Public Class Form3
    'Aquí cerramos el presente formulario
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
