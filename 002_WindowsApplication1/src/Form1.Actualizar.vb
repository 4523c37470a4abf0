' Holds a shared URL pattern and the word-list update step. DescargarActualizacion rotates a
' backup of five list files in the startup folder. It then deletes the file named by archivo and
' downloads a fresh copy from direccion, reporting the result as "OK" or "NO". The form's
' activation and closing handlers do no work.
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Threading
Imports System.Media
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Shared URL As New Regex("(http|ftp|https):\/\/[\w\-_]+(\.[\w\-_]+)+([\w\-\.,@?^=%&amp;:/~\+#]*[\w\-\@?^=%&amp;/~\+#])", RegexOptions.Compiled)

    ''' <summary>
    ''' Backs up the five word-list files, then replaces archivo with the file at direccion. Returns
    ''' "OK" on success and "NO" if any step throws. Nothing is done for PalabrasPersonales.txt.
    ''' </summary>
    Public Function DescargarActualizacion(ByRef direccion As String) As String
        ' When archivo equals PalabrasPersonales.txt no branch returns a value, so the caller
        ' receives Nothing rather than "OK" or "NO".
        If archivo <> "PalabrasPersonales.txt" Then
            Try
                'VACIAMOS BACKUP DE SEGURIDAD
                If System.IO.File.Exists(Application.StartupPath & "\Fremember_b.txt") Then System.IO.File.Delete(Application.StartupPath & "\Fremember_b.txt")
                ' Old backups are removed first because File.Copy without overwrite throws when
                ' the destination exists, which would end the update with "NO".
                If System.IO.File.Exists(Application.StartupPath & "\Fregulares_b.txt") Then System.IO.File.Delete(Application.StartupPath & "\Fregulares_b.txt")
                If System.IO.File.Exists(Application.StartupPath & "\Fverbos_b.txt") Then System.IO.File.Delete(Application.StartupPath & "\Fverbos_b.txt")
                If System.IO.File.Exists(Application.StartupPath & "\Fintro_b.txt") Then System.IO.File.Delete(Application.StartupPath & "\Fintro_b.txt")
                If System.IO.File.Exists(Application.StartupPath & "\Fcompuestos_b.txt") Then System.IO.File.Delete(Application.StartupPath & "\Fcompuestos_b.txt")

                'HACER YA EL BACKUP DE SEGURIDAD
                System.IO.File.Copy(Application.StartupPath & "\Fremember.txt", Application.StartupPath & "\Fremember_b.txt")
                ' If any source list is missing, one of these copies throws before archivo is
                ' deleted, so the current file is left in place.
                System.IO.File.Copy(Application.StartupPath & "\Fregulares.txt", Application.StartupPath & "\Fregulares_b.txt")
                System.IO.File.Copy(Application.StartupPath & "\Fverbos.txt", Application.StartupPath & "\Fverbos_b.txt")
                System.IO.File.Copy(Application.StartupPath & "\Fintro.txt", Application.StartupPath & "\Fintro_b.txt")
                System.IO.File.Copy(Application.StartupPath & "\Fcompuestos.txt", Application.StartupPath & "\Fcompuestos_b.txt")

                'BORRA EL FICHERO A ACTUALIZAR ANTES DE DESCARGARLO, PARA ESO ES EL BACKUP DE SEGURIDAD...
                If System.IO.File.Exists(Application.StartupPath & "\" & archivo) Then System.IO.File.Delete(Application.StartupPath & "\" & archivo)
                estado.Text = "Estado: Comprobando actualizaciones, por favor espere ..."
                ' DoEvents lets the status label repaint before the blocking download starts.
                Application.DoEvents()
                ' If this download throws, the target stays deleted, and the _b copies made above
                ' are the only saved versions.
                My.Computer.Network.DownloadFile(direccion, Application.StartupPath & "\" & archivo)

                Return "OK"

            Catch ex As Exception
                Return "NO"
            End Try
        Else

        End If

    End Function
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    End Sub

    ''' <summary>
    ''' Runs on every close but never sets e.Cancel, so closing always proceeds.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
        Catch
        End Try
    End Sub
End Class
