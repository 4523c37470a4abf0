''' <summary>
''' Searches a text file of "|"-separated pairs, case-insensitively, for lines containing the term
''' typed in Tbusqueda and lists each matching pair in RBusqueda. The file is GArchivo in the
''' application startup folder, and GModoactual is shown as the current mode. Pressing Enter in
''' Tbusqueda runs the same search as Button1.
''' </summary>
Public Class Form4

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Declared outside Try so Finally can close the reader whether the search succeeds or
        ' fails.
        Dim Flector As System.IO.StreamReader = Nothing
        Try
            Dim Linea As String
            Dim Splitt() As String
            Dim Coincidencia As Integer
            Dim total As Integer
            RBusqueda.Text = ""
            If Tbusqueda.Text <> "" Then
                Mactual.Text = GModoactual
                ReDim Splitt(2)
                Flector = New System.IO.StreamReader(Application.StartupPath & "\" & GArchivo)
                total = 0
' Each pass reads one line, and the loop ends once ReadLine returns Nothing at end of file.
SiguienteLinea:
                Linea = Flector.ReadLine
                ' InStr ignores case here and returns 0 for no match or when Linea is Nothing at
                ' end of file.
                Coincidencia = InStr(Linea, Tbusqueda.Text, vbTextCompare)
                If Not Linea Is Nothing Then
                    If Coincidencia Then
                        ' Each line holds a pair separated by "|"; a line without one makes
                        ' Splitt(1) fail and ends the search with the read error shown.
                        Splitt = Split(Linea, "|", -1, vbTextCompare)
                        ' For example, the line "perro|dog" appends "perro", then "dog", then a
                        ' dashed separator, each on its own line.
                        RBusqueda.Text = RBusqueda.Text & Splitt(0) & vbNewLine & Splitt(1) & vbNewLine & "-------------------------------------" & vbNewLine
                        total = total + 1
                        Testado.Text = total & " ocurrencias encontradas."
                    End If
                End If
                If Not Linea Is Nothing Then GoTo SiguienteLinea
                Flector.Close()
                ' When there are matches, Testado keeps the count last written inside the loop.
                If total = 0 Then Testado.Text = "No se han encontrado ocurrencias."
            Else
                Testado.Text = "No se ha especificado un término de búsqueda."
            End If
        Catch ex As Exception
            Testado.Text = "Se ha producido un error en la lectura ..."
        Finally
            ' Flector is still Nothing when no term was given or the file could not be opened, so
            ' Close is skipped then.
            If Flector IsNot Nothing Then Flector.Close()
        End Try
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mactual.Text = GModoactual
        Testado.Text = "Esperando a que se introduzca el texto, Modo actual : " & GModoactual
    End Sub

    Private Sub Tbusqueda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tbusqueda.KeyPress
        Try
            ' Keys.Enter equals 13, the carriage-return character that Enter produces in KeyPress.
            If Asc(e.KeyChar) = Keys.Enter Then Button1_Click(sender, New System.EventArgs)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Tbusqueda_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tbusqueda.MouseEnter
    End Sub

    Private Sub Tbusqueda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbusqueda.TextChanged

    End Sub
End Class
