' Runs a vocabulary trainer whose lists are text files beside the executable, one term per line as
' "English|Spanish". Button1_Click is the hub: start-up, Timer1, mode changes, "go to" and list
' updates all end in it, and it reads the current file (archivo), picks a line at random or in
' order, splits it into phrase, eningles and encastellano, and fills the main box, the floating,
' full-screen, mini, image and history windows, the tray balloon and the speech threads. Mode
' handlers must set archivo and, in sequential mode, reset elementoActual to 0 and recount
' ElementosTotales before calling it. Timer2 counts down the displayed time to the next term, and
' the Run registry value makes Windows start the program hidden in the tray with "/m".
Imports System.IO
Imports Microsoft.VisualBasic.ControlChars
Imports System.Timers
Imports System.Threading
Imports Microsoft.Win32
Imports System.Security
Imports System.Security.Permissions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both branches create each working list from its "_b" copy only when the working file is
    ''' missing, so lists the user has edited or updated are kept. Any exception, such as a missing
    ''' "_b" file, skips the remaining steps and leaves only the error text in the status bar.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            solounavez = True

            ' Command() is the raw command line, so only exactly "/m" matches; the Run value
            ' written by Iniciarenwindows_Click adds that argument. This branch starts hidden in
            ' the tray and shows no term until Timer1 fires for the first time.
            If Command() = "/m" Then
                TextBox1.Text = "Bienvenidos" + vbNewLine + "Welcome"

                TRestante.Text = ""
                NFI.Text = "RememberMe Inglés"
                Maleatorio.Checked = True
                arranque = 0
                total = 0
                archivo = "Fremember.txt"
                GArchivo = archivo
                GModoactual = "Frases hechas/compuestas"
                TextBox1.HideSelection = True

                estado.Text = "Remember ME, versión 3.6v, por Autor Ejemplo, www.autor.example - @autorejemplo"

                TextBox1.SelectionStart = 0
                TextBox1.SelectionLength = 0
                Timer1.Enabled = True
                ' The spinner holds minutes and Timer1 wants milliseconds: for 5 minutes the
                ' interval is 5 * 60 * 1000 = 300000.
                Timer1.Interval = (NumericUpDown1.Value * 60) * 1000
                Timer2.Enabled = True
                ' The countdown label holds seconds, so 5 minutes shows 300 here.
                TRestante.Text = NumericUpDown1.Value * 60
                ' Hiding in Load alone is not enough, because the start form is shown after Load;
                ' Form1_Shown hides it again.
                Me.Visible = False
                NFI.Visible = True
                If Not System.IO.File.Exists(Application.StartupPath & "\Fremember.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Fremember_b.txt", Application.StartupPath & "\Fremember.txt")

                End If
                If Not System.IO.File.Exists(Application.StartupPath & "\Expresiones.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Expresiones_b.txt", Application.StartupPath & "\Expresiones.txt")

                End If
                If Not System.IO.File.Exists(Application.StartupPath & "\Fregulares.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Fregulares_b.txt", Application.StartupPath & "\Fregulares.txt")

                End If
                If Not System.IO.File.Exists(Application.StartupPath & "\Fverbos.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Fverbos_b.txt", Application.StartupPath & "\Fverbos.txt")

                End If
                If Not System.IO.File.Exists(Application.StartupPath & "\Fintro.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Fintro_b.txt", Application.StartupPath & "\Fintro.txt")

                End If
                If Not System.IO.File.Exists(Application.StartupPath & "\Fpalabras.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Fpalabras_b.txt", Application.StartupPath & "\Fpalabras.txt")

                End If
                If Not System.IO.File.Exists(Application.StartupPath & "\Fcompuestos.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Fcompuestos_b.txt", Application.StartupPath & "\Fcompuestos.txt")

                End If
                If Not System.IO.File.Exists(Application.StartupPath & "\Expresiones.txt") Then
                    System.IO.File.Copy(Application.StartupPath & "\Expresiones_b.txt", Application.StartupPath & "\Expresiones.txt")

                End If
                ' Leaving here skips the Run key check, the menu captions and the first
                ' Button1_Click of a normal start.
                Exit Sub
            End If


            Dim arranqueiniciosesion As String
            ' Non-empty means a start-up command is stored under "Remember", so both start-up menu
            ' items show it as active.
            arranqueiniciosesion = comprobarEnInicio("Remember")
            NFI.Text = "RememberMe Inglés"
            If arranqueiniciosesion = "" Then
                Iniciarenwindows.Text = "Ejecutar al  iniciar Windows /desactivado"
            Else

                Iniciarenwindows.Text = "Ejecutar al  iniciar Windows /Activado"
                ToolStripMenuItem19.Text = "Ejecutar al  iniciar Windows /Activado"
            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Fremember.txt") Then

                System.IO.File.Copy(Application.StartupPath & "\Fremember_b.txt", Application.StartupPath & "\Fremember.txt")


            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Expresiones.txt") Then
                System.IO.File.Copy(Application.StartupPath & "\Expresiones_b.txt", Application.StartupPath & "\Expresiones.txt")
            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Fregulares.txt") Then
                System.IO.File.Copy(Application.StartupPath & "\Fregulares_b.txt", Application.StartupPath & "\Fregulares.txt")
            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Fverbos.txt") Then
                System.IO.File.Copy(Application.StartupPath & "\Fverbos_b.txt", Application.StartupPath & "\Fverbos.txt")
            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Fintro.txt") Then
                System.IO.File.Copy(Application.StartupPath & "\Fintro_b.txt", Application.StartupPath & "\Fintro.txt")
            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Fpalabras.txt") Then
                System.IO.File.Copy(Application.StartupPath & "\Fpalabras_b.txt", Application.StartupPath & "\Fpalabras.txt")
            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Fcompuestos.txt") Then
                System.IO.File.Copy(Application.StartupPath & "\Fcompuestos_b.txt", Application.StartupPath & "\Fcompuestos.txt")
            End If
            If Not System.IO.File.Exists(Application.StartupPath & "\Expresiones.txt") Then
                System.IO.File.Copy(Application.StartupPath & "\Expresiones_b.txt", Application.StartupPath & "\Expresiones.txt")
            End If

            Maleatorio.Checked = True
            arranque = 0
            total = 0
            ' Each normal start begins on the compound phrases list in random mode, whatever mode
            ' was used before.
            archivo = "Fremember.txt"
            GArchivo = archivo
            GModoactual = "Frases hechas/compuestas"
            TextBox1.HideSelection = True

            estado.Text = "Remember ME, versión 3.6v, por Autor Ejemplo, www.autor.example - @autorejemplo"
            ' Must come after archivo and GModoactual are set, because Button1_Click reads the
            ' file and mode name from them to show the first term.
            Call Button1_Click(sender, New System.EventArgs())
            TextBox1.SelectionStart = 0
            TextBox1.SelectionLength = 0
            Timer1.Enabled = True
            ' The countdown is set after the first term, so it starts from the full interval
            ' rather than from what Button1_Click wrote.
            Timer1.Interval = (NumericUpDown1.Value * 60) * 1000

            Timer2.Enabled = True
            TRestante.Text = NumericUpDown1.Value * 60
            ' With the minutes label hidden, the seconds label and its caption move left to 83 and
            ' 101 to fill its place.
            Tminrestante.Visible = False
            If Not Tminrestante.Visible Then
                TRestante.Location = New Point(83, 51)
                Label8.Location = New Point(101, 51)
            Else
                TRestante.Location = New Point(101, 51)
                Label8.Location = New Point(118, 51)
            End If


        Catch ex As Exception
            estado.Text = "Se ha producido un error en la lectura ..."
        End Try
    End Sub

    ''' <summary>
    ''' Shows the next term of the current list and sends it to every view; Load, Timer1, the mode
    ''' handlers, "go to" and the list update all call it. A missing file skips reading, but the
    ''' other windows, the countdown and speech still run with the previous eningles and
    ''' encastellano.
    ''' </summary>
    Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, SiguienteToolStripMenuItem.Click
        Dim lineasleidas As Integer
        Dim elementos As Integer
        lineasleidas = 0
        ' The list always lives beside the executable; archivo is only the file name set by the
        ' mode handlers.
        Dim fichero As String = Application.StartupPath & "\" & archivo
        Dim devuelta As String
        Dim sr As System.IO.StreamReader = Nothing
        Try
            If (System.IO.File.Exists(fichero)) Then
                sr = New System.IO.StreamReader(Application.StartupPath & "\" & archivo)
                Dim lista As List(Of String)
                lista = New List(Of String)
                Dim r As Random
                r = New Random()

                ' The term about to be replaced is kept for Button4_Click: both halves for
                ' solution mode and the English half alone otherwise.
                Tanterior = phrase(0) & vbNewLine & phrase(1)
                Tanterioreningles = phrase(0)

                ' Peek returns -1 at end of stream, so every line, blank ones included, goes into
                ' lista and is counted.
                While sr.Peek() <> -1
                    lista.Add(sr.ReadLine())


                    lineasleidas = lineasleidas + 1

                End While

                ' lineastotales is the baseline the update handler compares with after downloading
                ' a newer list.
                lineastotales = lineasleidas




                If Maleatorio.Checked = False Then
                    ' elementoActual is 1-based and ElementosTotales comes from contarlineas. With
                    ' 10 lines, 10 wraps to 1; otherwise it grows by one, so 3 becomes 4 and shows
                    ' lista(3).
                    If elementoActual >= ElementosTotales Then
                        elementoActual = 1

                    Else
                        elementoActual = elementoActual + 1
                    End If

                    Label1.Text = "Modo actual: " & GModoactual & ", elemento:" & elementoActual & " de " & lineasleidas
                    estado.Text = "Elementos disponibles en esta sección: " & lineasleidas & " , Nº de elemento actual: " & elementoActual

                    Flotante.Label1.Text = elementoActual & "/" & lineasleidas
                    Completa.Label1.Text = elementoActual & "/" & lineasleidas
                    If Mostrarsolucion.Checked = True Then
                        ' elementoActual - 1 turns the 1-based position into the list index; a
                        ' value of 0, as "go to 0" produces after the increment, throws and ends
                        ' in the error status.
                        TextBox1.Text = lista.Item(elementoActual - 1).Trim
                    Else
                        devuelta = lista.Item(elementoActual - 1).Trim
                    End If
                    ' gestado keeps this status line so Form1_MouseEnter can restore it after the
                    ' help texts of Pista_MouseEnter have replaced it.
                    gestado = estado.Text
                Else
                    ' Random.Next(n) returns 0 to n - 1, shown as 1 to n. An empty list gives 0,
                    ' lista.Item(0) throws, and the outer Catch reports a read error.
                    elementos = r.Next(lista.Count)
                    estado.Text = "Elementos disponibles en esta sección: " & lineasleidas & " , Nº de elemento actual: " & (elementos + 1)
                    If Mostrarsolucion.Checked = True Then
                        TextBox1.Text = lista.Item(elementos).Trim
                    Else
                        devuelta = lista.Item(elementos).Trim
                    End If

                    Flotante.Label1.Text = (elementos + 1) & "/" & lineasleidas
                    Completa.Label1.Text = (elementos + 1) & "/" & lineasleidas
                    Label1.Text = "Modo actual: " & GModoactual & ", elemento:" & (elementos + 1) & " de " & lineasleidas
                    gestado = estado.Text

                End If
                Flotante.Text = "Ventana Flotante RememberME, Modo: " & GModoactual
                Completa.Text = "Pantalla completa - Modo educativo (proyector), Modo: " & GModoactual
                If Mostrarsolucion.Checked = True Then
                    ' In solution mode the box holds the raw line, so phrase is split from it; -1
                    ' keeps every piece, and a line needs one "|" for phrase(1) to exist.
                    phrase = Split(TextBox1.Text, "|", -1, CompareMethod.Text)

                End If
                If Mostrarsolucion.Checked = False Then

                    ' Without the solution the line is only in devuelta, so phrase is taken from
                    ' it instead of the box.
                    phrase = Split(devuelta, "|", -1, CompareMethod.Text)

                End If
                If Mostrarsolucion.Checked = False Then
                    TextBox1.Text = phrase(0)
                    ' Button3_Click shows this text; it is refreshed only when the solution is
                    ' hidden.
                    Textoparaelclick = phrase(0) & vbNewLine & phrase(1)
                End If
                eningles = phrase(0)
                ' Only the leading space after the bar is removed: "break a leg| mucha suerte"
                ' gives eningles "break a leg" and encastellano "mucha suerte".
                encastellano = LTrim(phrase(1))
                If ocultaringles.Checked = True Then
                    ' Hiding the English replaces whatever was set above with only the Spanish
                    ' half, after an empty first line.
                    TextBox1.Text = vbNewLine & encastellano
                End If
                If Mostrarsolucion.Checked = True Then
                    ' Each "|" becomes a line break, so "cat|gato" shows as two lines.
                    TextBox1.Text = TextBox1.Text.Replace("|", vbNewLine)
                End If
                ' total is 0 only before the first term after Load, so the history starts fresh
                ' then; later terms are appended with their 1-based position, random or
                ' sequential.
                If total = 0 Then
                    Form3.TextBox1.Text = TextBox1.Text & vbNewLine & "--------------------------------------------------------" & vbNewLine
                Else
                    If Maleatorio.Checked Then
                        Form3.TextBox1.Text = Form3.TextBox1.Text & TextBox1.Text & vbNewLine & "--------------------------------------------------------| Posición de la expresión superior aleatorio: " & (elementos + 1) & vbNewLine
                    Else
                        Form3.TextBox1.Text = Form3.TextBox1.Text & TextBox1.Text & vbNewLine & "--------------------------------------------------------| Posición de la expresión superior secuencial: " & elementoActual & vbNewLine
                    End If
                End If

                total = total + 1
                Form3.Total.Text = total

                ' The Finally block closes the reader again, also covering a throw between opening
                ' and here.
                sr.Close()
                sr.Dispose()

            End If


            ' The image window follows the term only while it is visible; it searches images for
            ' the English half.
            If FImagenes.Visible = True Then
                FImagenes.Label1.Visible = False

                Dim DirFoto As String
                DirFoto = "https://www.google.com/search?q=" & eningles & "&tbm=isch"
                FImagenes.WebBrowser1.Navigate(DirFoto)
            End If

            ' The other windows get the same choice as the main box: both halves, only the Spanish
            ' one, or only the English one.
            If Mostrarsolucion.Checked = True Then
                Flotante.TextBox1.Text = eningles & vbNewLine & encastellano
                Completa.TextBox1.Text = eningles & vbNewLine & encastellano
                mini.TextBox1.Text = eningles & vbNewLine & encastellano
            Else
                If ocultaringles.Checked = True Then
                    Flotante.TextBox1.Text = encastellano
                    Completa.TextBox1.Text = encastellano
                    mini.TextBox1.Text = encastellano
                Else

                    Flotante.TextBox1.Text = eningles
                    Completa.TextBox1.Text = eningles
                    mini.TextBox1.Text = eningles

                End If
            End If
            TRestante.ForeColor = Color.Silver
            ' In turbo mode the countdown restarts from the turbo interval in seconds, e.g. 8000
            ' ms shows 8.
            If modoturbo.Checked = True Then
                TRestante.Text = CInt(mturbo.Value / 1000)
            End If
            ' The label text is compared as a number. Below 60 outside turbo, as at the end of a
            ' countdown, it becomes 59 seconds and one minute fewer than the setting: 5 minutes
            ' shows 4 and 59.
            If TRestante.Text < 60 And modoturbo.Checked = False Then
                TRestante.Text = 59
                Tminrestante.Text = NumericUpDown1.Value - 1
            End If
            If Tminrestante.Text > 0 Then
                Tminrestante.Visible = True

            End If
            NFI.Visible = True

            ' The balloon repeats the main box text for 14000 ms.
            If Mglobo.Checked = True Then

                NFI.BalloonTipIcon = ToolTipIcon.Info
                NFI.BalloonTipTitle = "Recuerda ..."
                NFI.BalloonTipText = TextBox1.Text
                NFI.ShowBalloonTip(14000)
            End If
            If activarsonido.Checked = True Then
                Try
                    ' In normal order the English half is spoken through PictureBox2_Click and, if
                    ' chosen, the Spanish half on a second thread; inverted order uses one thread
                    ' that speaks Spanish, then English.
                    If Not invertir.Checked = True Then
                        PictureBox2_Click(sender, New System.EventArgs())
                        If SegundaOracion.Checked = True Then

                            ' Each run starts a new background thread, so speech in progress does
                            ' not stop the program from closing.
                            pcast = New Threading.Thread(AddressOf Paracastellano)
                            pcast.IsBackground = True
                            If pcast.IsAlive Then
                                pcast.Abort()
                            Else
                                pcast.Start()
                            End If

                        End If
                    Else
                        trd = New Threading.Thread(AddressOf PronunciarInvertido)
                        trd.IsBackground = True
                        trd.Start()

                    End If

                Catch
                End Try

            End If
        Catch ex As Exception
            ' Any failure while reading or splitting, such as a line without "|", leaves the views
            ' with what they showed before.
            estado.Text = "Se ha producido un error en la lectura ..."

        Finally
            If sr IsNot Nothing Then sr.Close()
        End Try

    End Sub



    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' Only the list of the current mode (archivo) is downloaded, so the user is told to
            ' choose the mode first.
            MsgBox("Esta acción actualizará el modo seleccionado actualmente." + vbNewLine + "Recuerda cambiar de modo y pulsar actualizar.", MsgBoxStyle.Exclamation)
            cargando.Visible = True
            ' Lets the form paint the loading image before the download blocks the UI thread.
            Application.DoEvents()
            Dim direccion As String
            estado.Text = "Buscando actualizaciones de frases..."
            ' The author's server, unless the setting ACTUALIZAR_URL names another base address.
            direccion = "http://www.autor.example/rememberme/"
            If Environ("ACTUALIZAR_URL") <> "" Then direccion = Environ("ACTUALIZAR_URL")
            ' The file name is appended to the base address, so a base set through the environment
            ' variable must end with "/".
            direccion = direccion + archivo
            If My.Computer.Network.IsAvailable Then
                ' The download helper reports success with the string "OK"; any other result keeps
                ' the current list and suggests running with administrator rights.
                If DescargarActualizacion(direccion) = "OK" Then
                    If archivo = "Fremember.txt" Then
                        estado.Text = "Frases actualizadas a fecha de " & DateTime.Now.ToString()
                    Else
                        estado.Text = "Términos actualizados para " & archivo & " a fecha de " & DateTime.Now.ToString()

                    End If

                    If System.IO.File.Exists(Application.StartupPath & "\" & archivo) Then

                        Dim sr As System.IO.StreamReader
                        sr = New System.IO.StreamReader(Application.StartupPath & "\" & archivo)

                        Dim nuevaslineas As Integer
                        Dim lineasleidas As Integer

                        ' Only counts lines, to compare with lineastotales, the count from the
                        ' last Button1_Click on this list.
                        While sr.Peek() <> -1

                            sr.ReadLine()
                            lineasleidas += 1
                        End While

                        ' E.g. 100 lines before and 110 after: the message reports 10 new terms
                        ' and lineastotales becomes 110. With no growth nothing more happens.
                        If lineastotales < lineasleidas Then
                            nuevaslineas = lineasleidas - lineastotales
                            MsgBox("Se han agregado " & nuevaslineas & " nuevo/s término/s para el modo seleccionado. Total: " & lineasleidas & vbNewLine & "AVISO: Puede que necesite cambiar de modo para ver los cambios", MsgBoxStyle.OkOnly)
                            lineastotales = lineasleidas
                            ' elementoActual goes past the count, and Button1_Click in sequential
                            ' mode wraps it to 1 when it is at or past ElementosTotales.
                            elementoActual = lineastotales + 1
                            Call Button1_Click(sender, New System.EventArgs())
                        End If

                        sr.Close()
                        sr.Dispose()

                    End If

                Else
                    estado.Text = "No se ha actualizado la base de frases.Para actualizar, ejecute como administrador, segundo botón del ratón sobre el programa."

                End If

                cargando.Visible = False
            Else
                MsgBox("No existe conexión a Internet.", MsgBoxStyle.Critical)
                estado.Text = "Estado: No existe conexión a Internet."

            End If


        Catch ex As Exception

            ' Any exception, including an error writing the file beside the program, hides the
            ' loading image and suggests running with administrator rights.
            estado.Text = "Se ha producido un error. Para actualizar, ejecute como administrador, segundo botón del ratón sobre el programa."
            cargando.Visible = False
            MsgBox("Se ha producido un error, para actualizar ejecuta el programa como administrador, segundo botón del ratón sobre el programa.", MsgBoxStyle.Critical)


        End Try

    End Sub

    Private Sub TextBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub SobreMíToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreMíToolStripMenuItem.Click


        ' Opens the article about the program in the default browser.
        System.Diagnostics.Process.Start("http://www.autor.example/blog/software-para-aprender-frases-en-ingles-nuevo-metodo")
    End Sub

    Private Sub WebDelAutorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebDelAutorToolStripMenuItem.Click
        ' Opens the author's site in the default browser.
        System.Diagnostics.Process.Start("http://www.autor.example")
    End Sub

    ''' <summary>
    ''' Switches to the simple phrases list: every mode item listed is unchecked and only this one
    ''' is checked.
    ''' </summary>
    Private Sub supervicencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles supervicencia.Click
        Try
            elementoActual = 1
            Animales.Checked = False
            alimentos.Checked = False
            adultos.Checked = False
            transporte.Checked = False
            cocina.Checked = False
            Deportes.Checked = False
            Ropa.Checked = False
            Plantas.Checked = False
            Utensilios.Checked = False
            delautor.Checked = False
            Hogar.Checked = False
            ciencia.Checked = False
            Urbano.Checked = False
            calendario.Checked = False
            naturaleza.Checked = False
            Ocio.Checked = False
            personas.Checked = False
            Salud.Checked = False
            sociedad.Checked = False
            vivienda.Checked = False
            Expresiones.Checked = False
            Compuestos.Checked = False
            propios.Checked = False
            supervicencia.Checked = True
            archivo = "Fintro.txt"
            chungo.Checked = False
            Palabrasdificiles.Checked = False
            regulares.Checked = False
            verbos.Checked = False
            GModoactual = "Frases Sencillas"
            Label1.Text = "Modo actual: Frases Sencillas"
            GArchivo = archivo
            ' In sequential mode elementoActual goes to 0 so Button1_Click's increment shows the
            ' first line, and ElementosTotales is recounted for the new file. In random mode the
            ' value is not used.
            If Maleatorio.Checked = False Then
                elementoActual = 0
                contarlineas()
            End If
            Call Button1_Click(sender, New System.EventArgs())
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as supervicencia_Click for the compound phrases list, the one a normal start
    ''' opens.
    ''' </summary>
    Private Sub chungo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chungo.Click
        Try
            elementoActual = 1
            Animales.Checked = False
            alimentos.Checked = False
            adultos.Checked = False
            transporte.Checked = False
            cocina.Checked = False
            Deportes.Checked = False
            Ropa.Checked = False
            Plantas.Checked = False
            Utensilios.Checked = False
            delautor.Checked = False
            Hogar.Checked = False
            ciencia.Checked = False
            Urbano.Checked = False
            calendario.Checked = False
            naturaleza.Checked = False
            Ocio.Checked = False
            personas.Checked = False
            Salud.Checked = False
            sociedad.Checked = False
            vivienda.Checked = False
            Expresiones.Checked = False
            Compuestos.Checked = False
            propios.Checked = False
            supervicencia.Checked = False
            Palabrasdificiles.Checked = False
            verbos.Checked = False
            chungo.Checked = True
            regulares.Checked = False
            archivo = "Fremember.txt"
            GModoactual = "Frases Hechas-Compuestas"
            Label1.Text = "Modo actual: Frases Hechas-Compuestas"
            GArchivo = archivo
            If Maleatorio.Checked = False Then
                elementoActual = 0
                contarlineas()
            End If
            Call Button1_Click(sender, New System.EventArgs())
        Catch
        End Try
    End Sub

    Private Sub TwitterAutorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Opens the author's profile page in the browser; no Handles clause is attached here.
        System.Diagnostics.Process.Start("https://twitter.com/autorejemplo")
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim traducirgoogle As String
        ' Opens the translator with automatic source language and Spanish target for the current
        ' English half, not the text in the box.
        traducirgoogle = "http://translate.google.es/?hl=es&tab=TT#auto/es/" & eningles
        System.Diagnostics.Process.Start(traducirgoogle)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        estado.Text = "Traduce lo que escribes en el área superior directamente en google."
    End Sub

    ''' <summary>
    ''' Each Timer1 interval shows the next term; anything Button1_Click throws is dropped so the
    ''' timer keeps running.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Call Button1_Click(sender, New System.EventArgs())
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Speaks what the box shows, so both halves in solution mode and only the Spanish one when the
    ''' English is hidden.
    ''' </summary>
    Private Sub PronunciarMostrado()
        Pronunciar(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Speaks the English half of the current term on a background thread.
    ''' </summary>
    Public Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click, PronunciarToolStripMenuItem.Click
        ' A new background thread each click keeps the window responsive while the voice speaks.
        trd = New Threading.Thread(AddressOf Paraingles)
        trd.IsBackground = True
        trd.Start()
    End Sub

    Private Sub Paraingles()
        Pronunciar(eningles)
    End Sub

    Private Sub Paracastellano()
        Pronunciar(encastellano)
    End Sub

    ''' <summary>
    ''' Inverted speech: the Spanish half first, then the English one.
    ''' </summary>
    Private Sub PronunciarInvertido()
        Pronunciar(encastellano)
        Pronunciar(eningles)
    End Sub

    ''' <summary>
    ''' Creates a new late-bound SAPI voice per call; Speak is synchronous by default, which is why
    ''' callers run it on a separate thread. Any COM error, such as no voice installed, is ignored.
    ''' </summary>
    Private Sub Pronunciar(ByVal texto As String)
        Try
            Dim objVoice As Object
            objVoice = CreateObject("SAPI.spvoice")
            objVoice.Speak(texto)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Counts the lines of the current list, the end of the sequential order.
    ''' </summary>
    Private Sub contarlineas()
        ' The count ends the sequential order in Button1_Click. ReadAllLines throws when the file
        ' is missing, and every caller catches it.
        ElementosTotales = System.IO.File.ReadAllLines(Application.StartupPath & "\" & archivo).Length
    End Sub

    ''' <summary>
    ''' The command stored under this name to run at Windows start-up, or "" when there is none.
    ''' </summary>
    Private Function comprobarEnInicio(ByVal nombre As String) As String
        Dim clave As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        If clave Is Nothing Then Return ""
        ' GetValue returns the default "" when the value is absent, and the result is converted to
        ' String on return.
        Return clave.GetValue(nombre, "")
    End Function

    ''' <summary>
    ''' Started with /m the window stays hidden in the tray: Application.Run shows the start form
    ''' after Load, so Load's Me.Visible = False is applied again once it is shown.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If Command() = "/m" Then Me.Visible = False
    End Sub

    Private Sub Historial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistorialToolStripMenuItem.Click, ToolStripMenuItem5.Click
        ' Form3 is the default instance whose box Button1_Click fills, so the history shows every
        ' term since start.
        Form3.Show()
    End Sub

    Private Sub Buscador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscadorToolStripMenuItem.Click, ToolStripMenuItem12.Click
        Form4.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Completa, Flotante, mini and FImagenes are default instances that Button1_Click updates
        ' on every term.
        Completa.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Flotante.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        mini.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        FImagenes.Show()
    End Sub

    ''' <summary>
    ''' The tray title brings back the window, hidden when started with /m.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Me.Show()
        Me.Activate()
    End Sub

    Private Sub SalidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalidaToolStripMenuItem.Click
        ' Hiding the tray icon first removes it from the tray when the program ends.
        NFI.Visible = False
        Application.Exit()
    End Sub

    Private Sub AcercToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercToolStripMenuItem.Click
        ' The credit labels appear here, and clicking Autor hides both again.
        Autor.Visible = True
        Gracias.Visible = True
    End Sub

    Private Sub Autor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Autor.Click
        Autor.Visible = False
        Gracias.Visible = False
    End Sub

    ''' <summary>
    ''' Counts down the seconds, and the minutes, left to the next term.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Val reads an empty or non-numeric label as 0. Each tick takes one second; at 0 seconds
        ' with 3 minutes left it becomes 2 minutes and 59 seconds, and at 0 and 0 nothing changes
        ' until Button1_Click resets it.
        If Val(TRestante.Text) > 0 Then
            TRestante.Text = Val(TRestante.Text) - 1
        ElseIf Val(Tminrestante.Text) > 0 Then
            Tminrestante.Text = Val(Tminrestante.Text) - 1
            TRestante.Text = 59
        End If
    End Sub

    Private Sub parada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles parada.Click
        ' The click goes to Completa's own Button2 handler with this click's sender and arguments.
        Completa.Button2_Click(sender, e)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Uses what Button1_Click saved before the last change: both halves with the solution,
        ' only the English half without it.
        If Mostrarsolucion.Checked = True Then
            TextBox1.Text = Tanterior
        Else
            TextBox1.Text = Tanterioreningles
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Textoparaelclick holds both halves on two lines, saved when the solution is hidden.
        TextBox1.Text = Textoparaelclick
    End Sub

    ''' <summary>
    ''' Sequential mode: shows the element asked for; a number past the end wraps to the first.
    ''' </summary>
    Private Sub ira_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ira.Click
        ' InputBox returns "" on Cancel, which is not numeric, so nothing changes.
        Dim numero As String = InputBox("Número de elemento (1 a " & ElementosTotales & "):", "Ir al elemento")
        If IsNumeric(numero) Then
            ' One less because Button1_Click adds one first: 5 becomes 4 and then shows element 5,
            ' lista(4). A value at or past ElementosTotales wraps to 1, and CInt rounds "2.5" to
            ' 2.
            elementoActual = CInt(numero) - 1
            Call Button1_Click(sender, New System.EventArgs())
        End If
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        trd = New Threading.Thread(AddressOf PronunciarMostrado)
        trd.IsBackground = True
        trd.Start()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Opens the Windows speech settings, where the voice used by SAPI is chosen.
        System.Diagnostics.Process.Start("control.exe", "/name Microsoft.TextToSpeech")
    End Sub

    Private Sub Form1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' Brings back the term status line saved by Button1_Click once the mouse leaves the
        ' controls with help text.
        estado.Text = gestado
    End Sub

    ''' <summary>
    ''' One line of help in the status bar for the control under the mouse or the item clicked.
    ''' </summary>
    Private Sub Pista_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.MouseEnter,
            Button6.MouseEnter, Button7.MouseEnter, Button8.MouseEnter, Button9.MouseEnter, parada.MouseEnter, Button4.MouseEnter,
            Button3.MouseEnter, ira.MouseEnter, PictureBox3.MouseEnter, ToolStripMenuItem15.Click, aportaciones.Click,
            vivienda.MouseEnter, adultos.MouseEnter, ToolStripMenuItem11.MouseEnter, Maleatorio.MouseEnter, Mglobo.MouseEnter,
            Mostrarsolucion.MouseEnter, Mostrarsolucion.Click, SegundaOracion.MouseEnter, invertir.MouseEnter, invertir.Click,
            ocultaringles.MouseEnter, mturbo.MouseEnter
        ' sender is late-bound, so any control with a Name works; names not listed leave the
        ' status bar unchanged.
        Select Case sender.Name
            Case "ToolStripMenuItem12" : estado.Text = "Busca un término, en inglés o en castellano, en la lista del modo actual."
            Case "Button6" : estado.Text = "Abre la ventana flotante, siempre visible, con el término actual."
            Case "Button7" : estado.Text = "Abre la pantalla completa, modo educativo para proyector."
            Case "Button8" : estado.Text = "Abre la ventana mini, con sólo el término actual."
            Case "Button9" : estado.Text = "Abre la ventana de imágenes asociadas al término en inglés."
            Case "parada" : estado.Text = "Pausa o reanuda el paso automático de términos."
            Case "Button4" : estado.Text = "Vuelve a mostrar el término anterior."
            Case "Button3" : estado.Text = "Muestra las dos partes del término, en inglés y en castellano."
            Case "ira" : estado.Text = "Va a un elemento de la lista por su número (modo secuencial)."
            Case "PictureBox3" : estado.Text = "Pronuncia el texto que se muestra."
            Case "ToolStripMenuItem15" : estado.Text = "Ayuda: pase el ratón sobre cada control para ver qué hace."
            Case "aportaciones" : estado.Text = "Listas de términos por temas, aportadas por usuarios."
            Case "vivienda" : estado.Text = "Términos sobre la vivienda: casa, alquiler, hipoteca ..."
            Case "adultos" : estado.Text = "Inglés para adultos; se puede borrar desde el menú Principal."
            Case "ToolStripMenuItem11" : estado.Text = "Carga una lista .txt con una línea inglés|castellano por término."
            Case "Maleatorio" : estado.Text = "Marcado: términos al azar. Desmarcado: en orden, con ""ir al""."
            Case "Mglobo" : estado.Text = "Muestra cada término en un globo junto al icono de la bandeja."
            Case "Mostrarsolucion" : estado.Text = "Muestra la traducción junto al término en inglés."
            Case "SegundaOracion" : estado.Text = "Pronuncia también la parte en castellano."
            Case "invertir" : estado.Text = "Pronuncia primero la parte en castellano y después la inglesa."
            Case "ocultaringles" : estado.Text = "Oculta la parte en inglés y muestra sólo la castellana."
            Case "mturbo" : estado.Text = "Segundos entre términos en modo turbo."
        End Select
    End Sub

    ''' <summary>
    ''' Every mode item without its own handler: its list becomes the current mode, as chungo_Click
    ''' does it.
    ''' </summary>
    Private Sub Modo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Expresiones.Click, regulares.Click,
            verbos.Click, Compuestos.Click, Palabrasdificiles.Click, propios.Click, Animales.Click, alimentos.Click, transporte.Click,
            cocina.Click, Deportes.Click, Ropa.Click, Plantas.Click, Utensilios.Click, Hogar.Click, delautor.Click, ciencia.Click,
            Urbano.Click, calendario.Click, naturaleza.Click, Ocio.Click, personas.Click, Salud.Click, sociedad.Click, vivienda.Click,
            adultos.Click
        ' By default the list is named after the item, e.g. Animales opens "Animales.txt" and
        ' Expresiones opens "Expresiones.txt"; the Case lines map the items whose files are named
        ' otherwise.
        Dim fichero As String = sender.Name & ".txt"
        Select Case sender.Name
            Case "regulares" : fichero = "Fregulares.txt"
            Case "verbos" : fichero = "Fverbos.txt"
            Case "Compuestos" : fichero = "Fcompuestos.txt"
            Case "Palabrasdificiles" : fichero = "Fpalabras.txt"
            Case "propios" : fichero = "PalabrasPersonales.txt"
        End Select
        ' The item's caption becomes the mode name shown in the status and the window titles.
        CambiarModo(sender, fichero, sender.Text)
    End Sub

    ''' <summary>
    ''' Makes a list the current mode: only its menu item checked (none for an external list), the
    ''' sequential order back at its first line, and a term of it shown.
    ''' </summary>
    Private Sub CambiarModo(ByVal item As ToolStripMenuItem, ByVal fichero As String, ByVal modo As String)
        Try
            ' Only direct menu items of the two menus are visited; comparing with item checks just
            ' the chosen one, and Nothing from an external list unchecks them all.
            For Each otro In ToolStripMenuItem3.DropDownItems.OfType(Of ToolStripMenuItem)().Concat(aportaciones.DropDownItems.OfType(Of ToolStripMenuItem)())
                otro.Checked = otro Is item
            Next
            ' archivo must be set before contarlineas, which counts the file it names.
            archivo = fichero
            GArchivo = archivo
            GModoactual = modo
            Label1.Text = "Modo actual: " & GModoactual
            If Maleatorio.Checked = False Then
                elementoActual = 0
                contarlineas()
            End If
            Call Button1_Click(item, New System.EventArgs())
        Catch
        End Try
    End Sub

    Private Sub BorrarModoAdultoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarModoAdultoToolStripMenuItem.Click
        ' File.Delete does not fail when the file is already gone; the menu item is hidden so the
        ' list cannot be opened again.
        System.IO.File.Delete(Application.StartupPath & "\adultos.txt")
        adultos.Visible = False
    End Sub

    ''' <summary>
    ''' A user's list is copied beside the program and becomes the current mode.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Dim dialogo As New OpenFileDialog
        dialogo.Filter = "Listas de términos (*.txt)|*.txt"
        If dialogo.ShowDialog() = DialogResult.OK Then
            Dim fichero As String = System.IO.Path.GetFileName(dialogo.FileName)
            ' The copy overwrites a file of the same name beside the program, so a list chosen a
            ' second time replaces the earlier copy.
            System.IO.File.Copy(dialogo.FileName, Application.StartupPath & "\" & fichero, True)
            CambiarModo(Nothing, fichero, System.IO.Path.GetFileNameWithoutExtension(fichero))
        End If
    End Sub

    Private Sub EditarModoActualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarModoActualToolStripMenuItem.Click
        ' Edits are read on the next Button1_Click, but the sequential end stays at the count made
        ' when the mode was chosen.
        System.Diagnostics.Process.Start("notepad.exe", Application.StartupPath & "\" & archivo)
    End Sub

    Private Sub Maleatorio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Maleatorio.CheckedChanged
        Try
            ' Going back to sequential order restarts at the first line and recounts the list.
            If Maleatorio.Checked = False Then
                elementoActual = 0
                contarlineas()
            End If
        Catch
        End Try
        ' "Go to" only makes sense in sequential order, so it is shown only then.
        ira.Visible = Not Maleatorio.Checked
    End Sub

    ''' <summary>
    ''' The current term is shown again at once, as Button1_Click shows it under these options.
    ''' </summary>
    Private Sub Mostrarsolucion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mostrarsolucion.CheckedChanged, ocultaringles.CheckedChanged
        If Mostrarsolucion.Checked = True Then
            ' Joining phrase with line breaks gives the same text Button1_Click shows after
            ' replacing "|".
            TextBox1.Text = Join(phrase, vbNewLine)
        Else
            TextBox1.Text = phrase(0)
            Textoparaelclick = phrase(0) & vbNewLine & phrase(1)
        End If
        ' Hiding the English wins over both solution cases, as in Button1_Click.
        If ocultaringles.Checked = True Then
            TextBox1.Text = vbNewLine & encastellano
        End If
    End Sub

    Private Sub Opcion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mglobo.CheckedChanged, SegundaOracion.CheckedChanged, invertir.CheckedChanged
        ' Late-bound: the caption of the clicked item names the option, except for invertir, which
        ' has its own label.
        Dim nombre As String = sender.Text
        If sender Is invertir Then nombre = "Pronunciar primero en castellano"
        If sender.Checked Then
            estado.Text = "Opción """ & nombre & """ activada."
        Else
            estado.Text = "Opción """ & nombre & """ desactivada."
        End If
    End Sub

    ''' <summary>
    ''' The time between terms: the turbo bar in milliseconds while turbo is on, else the minutes.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, modoturbo.CheckedChanged, mturbo.Scroll
        ' The turbo bar can only be moved while turbo mode is on.
        mturbo.Enabled = modoturbo.Checked
        If modoturbo.Checked = True Then
            Timer1.Interval = mturbo.Value
            Tminrestante.Text = 0
            ' E.g. a turbo value of 8000 ms gives 8 seconds with 0 minutes; outside turbo, 3
            ' minutes gives 180000 ms and 2 minutes and 59 seconds on the countdown.
            TRestante.Text = CInt(mturbo.Value / 1000)
        Else
            Timer1.Interval = (NumericUpDown1.Value * 60) * 1000
            Tminrestante.Text = NumericUpDown1.Value - 1
            TRestante.Text = 59
        End If
    End Sub

    ''' <summary>
    ''' Each page of the author's site.
    ''' </summary>
    Private Sub Pagina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click, ToolStripMenuItem18.Click,
            ToolStripMenuItem7.Click, EscucharRadioEnInglésToolStripMenuItem.Click, EnviaTusFicherosDePalabrasToolStripMenuItem.Click,
            EnviaTusFicherosDePalabrasToolStripMenuItem1.Click, DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem.Click,
            TrucosYConsideracionesToolStripMenuItem.Click
        ' Items without their own Case open the translator page.
        Dim pagina As String = "traductor"
        Select Case sender.Name
            Case "ToolStripMenuItem14" : pagina = "rememberme-android"
            Case "EscucharRadioEnInglésToolStripMenuItem" : pagina = "donativo"
            Case "EnviaTusFicherosDePalabrasToolStripMenuItem", "EnviaTusFicherosDePalabrasToolStripMenuItem1" : pagina = "rememberme/envia-tus-ficheros"
            Case "DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem" : pagina = "rememberme/aportaciones"
            Case "TrucosYConsideracionesToolStripMenuItem" : pagina = "rememberme/trucos"
        End Select
        System.Diagnostics.Process.Start("http://www.autor.example/" & pagina)
    End Sub

    ''' <summary>
    ''' Switches running at Windows start-up, hidden in the tray (/m), on or off.
    ''' </summary>
    Private Sub Iniciarenwindows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Iniciarenwindows.Click, ToolStripMenuItem19.Click
        ' CreateSubKey opens the Run key for writing, creating it if needed; the same registry
        ' value that comprobarEnInicio reads switches on or off.
        Dim clave As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        If comprobarEnInicio("Remember") = "" Then
            ' The "/m" argument makes Form1_Load start the program hidden in the tray.
            clave.SetValue("Remember", Application.ExecutablePath & " /m")
            Iniciarenwindows.Text = "Ejecutar al  iniciar Windows /Activado"
        Else
            ' False means no error if the value is already missing.
            clave.DeleteValue("Remember", False)
            Iniciarenwindows.Text = "Ejecutar al  iniciar Windows /desactivado"
        End If
        ' Both start-up menu items always show the same state.
        ToolStripMenuItem19.Text = Iniciarenwindows.Text
        clave.Close()
    End Sub
End Class
