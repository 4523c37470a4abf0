''' <summary>
''' Full-screen companion form that mirrors Form1's text box and drives Form1's timer and actions
''' from here. On load it fills the primary screen's working area, copies Form1's text once and
''' labels Button2 by Form1.Timer1's state. Button1 and Button3 forward to Form1's handlers, and
''' Button2 toggles Form1's timer along with Form1's status label, colour and NumericUpDown1. The
''' Tfuente trackbar rescales the text, and Button4 replaces it with eningles and encastellano.
''' Closing only hides the form.
''' </summary>
Public Class Completa
    Private Sub Completa_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Hide()
    End Sub

    Private Sub Completa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.Location = Screen.PrimaryScreen.WorkingArea.Location

            Me.Size = Screen.PrimaryScreen.WorkingArea.Size

            ' The text is copied once at load; later changes in Form1 are not pushed here by this
            ' code.
            Me.TextBox1.Text = Form1.TextBox1.Text
            If Form1.Timer1.Enabled = True Then
                Me.Button2.Text = "Temporizador activo"
            Else
                Me.Button2.Text = "Temporizador Pausado"
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Form1.Button1_Click(sender, New EventArgs)
        Catch ex As Exception

        End Try

    End Sub

    Friend Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Toggle: every press flips Form1.Timer1 and keeps Button2's caption, Form1's status text,
        ' colour and NumericUpDown1 consistent with the new state.
        If Form1.Timer1.Enabled = True Then
            Form1.Timer1.Enabled = False
            Me.Button2.Text = "Temporizador Pausado"
            Form1.estado.Text = "Modo programado cada cierto tiempo DETENIDO o PARADO"
            Form1.parada.BackColor = Color.Red

            ' The interval selector stays locked while paused and is unlocked again on resume.
            Form1.NumericUpDown1.Enabled = False

        Else
            Form1.Timer1.Enabled = True
            Me.Button2.Text = "Temporizador Activo"
            ' Interval is in milliseconds, so 5000 shows as "Cada: 5 segundos."
            Form1.estado.Text = "Modo programado ACTIVADO, opción por defecto. Cada: " & (Form1.Timer1.Interval / 1000) & " segundos."
            Form1.parada.BackColor = Color.Green
            Form1.NumericUpDown1.Enabled = True

        End If
    End Sub
    Private Sub transparencia_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Tfuente_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tfuente.Scroll
        Try
            Dim x As Integer 'Guardara el valor actual de lo seleccionado por la barra de desplazamiento
            Dim z As Integer 'Tamaño de fuente seleccionado. Variable obtenida a partir de x

            x = Tfuente.Value

            ' Trackbar positions 1 to 8 map to point sizes, e.g. Value 5 gives 48; any other value
            ' leaves z at 0.
            Select Case x
                Case 1
                    z = 30
                Case 2
                    z = 34
                Case 3
                    z = 36
                Case 4
                    z = 42
                Case 5
                    z = 48
                Case 6
                    z = 70
                Case 7
                    z = 85
                Case 8
                    z = 95
                Case Else
            End Select

            ' Family and style of the current font are kept and only the size changes.
            Using objFont1 As Font = Me.TextBox1.Font
                Me.TextBox1.Font = New Font(objFont1.FontFamily, z, objFont1.Style)
            End Using

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Form1.PictureBox2_Click(sender, New EventArgs)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cmostrarrespuesta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cmostrarrespuesta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Replaces the box text with eningles and encastellano on two lines, joined by CRLF.
        TextBox1.Text = eningles & vbCrLf & encastellano
    End Sub
End Class
