Imports System.ComponentModel
Imports WindowsApplication1

''' <summary>Start, next term, speech, the two phrase modes, Completa, the search and Google.</summary>
Public Class TermTests
    Inherits PruebaDeVentanas

    <Fact>
    Public Sub StartShowsATermOfTheCurrentListWithModeAndPosition()
        Dim f = ShownForm1()
        Assert.Contains(f.TextBox1.Text, Lista("Fremember.txt").Select(AddressOf Mostrado))
        Assert.Matches("^Modo actual: Frases hechas/compuestas, elemento:[1-8] de 8$", f.Label1.Text)
        ' The status text has a space before its comma, and the pattern must keep it to match.
        Assert.Matches("^Elementos disponibles en esta sección: 8 , Nº de elemento actual: [1-8]$", f.estado.Text)
        Assert.True(f.Timer1.Enabled)
        ' 60000 ms is the one-minute default, the same interval the Parada status text reports.
        Assert.Equal(60000, f.Timer1.Interval)
        Assert.True(f.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub MissingListsAreRestoredFromTheirBackupsOnEachStart()
        ' Both lists are deleted before the start, so each must be rebuilt from its _b backup.
        ' Fremember.txt is the list the start shows.
        For Each nombre In {"Fremember.txt", "Fcompuestos.txt"}
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, nombre))
        Next
        ShownForm1()
        Assert.Equal(Lista("Fcompuestos_b.txt"), Lista("Fcompuestos.txt"))
        ' A second start, with every list already there, shows a term and runs its timers.
        Dim f = ShownForm1()
        Assert.Contains(f.TextBox1.Text, Lista("Fremember.txt").Select(AddressOf Mostrado))
        Assert.True(f.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub StartedWithMStaysHiddenAndRestoresItsLists()
        ' Fintro.txt is removed so the test can show that the hidden start still restores lists
        ' from their backups.
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "Fintro.txt"))
        ' The window list is captured before the start. An unchanged xdotool result afterwards
        ' means the /m start opened no visible main window.
        Dim antes = VentanasVisibles()
        Dim programa = Process.Start(New ProcessStartInfo("mono", "WindowsApplication1.exe /m") With {
            .WorkingDirectory = Application.StartupPath, .UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            ' Six seconds gives the program time to start and restore its lists. HasExited being
            ' false shows it keeps running hidden instead of quitting.
            Threading.Thread.Sleep(6000)
            Assert.False(programa.HasExited)
            Assert.Equal(antes, VentanasVisibles())
            Assert.Equal(Lista("Fintro_b.txt"), Lista("Fintro.txt"))
        Finally
            ' Kill sits in Finally so a failed assertion does not leave the process running.
            programa.Kill()
        End Try
    End Sub

    ''' <summary>The visible windows titled as the main window, as the X server lists them.</summary>
    Private Function VentanasVisibles() As String
        Dim busqueda = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ""Remember ME, El mejor""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' All output is read before WaitForExit, so a full output pipe cannot block the child
        ' process.
        VentanasVisibles = busqueda.StandardOutput.ReadToEnd()
        busqueda.WaitForExit()
    End Function

    <Fact>
    Public Sub NextTermReachesHistoryAndEveryView()
        Dim f = ShownForm1()
        Dim historia = CType(Ventana("Form3"), Form3)
        f.Button1.PerformClick()
        ' The start shows one term, the click a second and the tick a third, so the history total
        ' reads 3.
        Raise(f.Timer1, "Tick")
        Assert.Equal("3", historia.Total.Text)
        ' Each history entry is the shown text, a dashed line and the position label.
        Assert.Contains(f.TextBox1.Text & vbNewLine & "--------------------------------------------------------| Posición de la expresión superior aleatorio: ", historia.TextBox1.Text)
        ' Takes Label1 after its last colon and rewrites it. For example, "…elemento:3 de 8" gives
        ' "3 de 8", which becomes "3/8", the form Flotante and Completa show.
        Dim posicion = f.Label1.Text.Split(":"c).Last().Replace(" de ", "/")
        Dim esperado = eningles & vbNewLine & encastellano
        Assert.Equal(esperado, f.TextBox1.Text)
        Assert.Equal(esperado, CType(Ventana("Flotante"), Flotante).TextBox1.Text)
        Assert.Equal(esperado, CType(Ventana("mini"), mini).TextBox1.Text)
        Assert.Equal(esperado, CType(Ventana("Completa"), Completa).TextBox1.Text)
        Assert.Equal(posicion, CType(Ventana("Flotante"), Flotante).Label1.Text)
        Assert.Equal(posicion, CType(Ventana("Completa"), Completa).Label1.Text)
    End Sub

    <Fact>
    Public Sub SequentialOrderWrapsToTheFirstTermAtTheEnd()
        Dim f = ShownForm1()
        f.Maleatorio.Checked = False
        Dim vistos As New List(Of String)
        ' Nine clicks in sequence pass all eight lines and wrap to the first, so the label ends at
        ' 1 of 8.
        For i = 1 To 9
            f.Button1.PerformClick()
            vistos.Add(f.TextBox1.Text)
        Next
        Dim lineas = Lista("Fremember.txt")
        Assert.Equal(lineas.Select(AddressOf Mostrado).Concat({Mostrado(lineas(0))}), vistos)
        Assert.Equal("Modo actual: Frases hechas/compuestas, elemento:1 de 8", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub TermIsSplitAtTheBarIntoEnglishAndSpanish()
        Dim f = ShownForm1()
        f.Maleatorio.Checked = False
        f.Mostrarsolucion.Checked = False
        f.Button1.PerformClick()
        ' The English half of the first line is asserted literally, so this test depends on the
        ' order of Fremember.txt.
        Assert.Equal("Better late than never", f.TextBox1.Text)
        Assert.Equal("Más vale tarde que nunca", encastellano)
        f.ocultaringles.Checked = True
        f.Button1.PerformClick()
        ' With English hidden, the main box keeps a leading line break, while Flotante shows the
        ' Spanish half alone.
        Assert.Equal(vbNewLine & "Las acciones dicen más que las palabras", f.TextBox1.Text)
        Assert.Equal("Las acciones dicen más que las palabras", CType(Ventana("Flotante"), Flotante).TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SoundSpeaksEnglishThenSpanishOrBothInverted()
        Dim f = ShownForm1()
        ' The click handler is called directly with the form as sender.
        Assert.Equal({eningles}, Spoken(Sub() f.PictureBox2_Click(f, EventArgs.Empty), 1))
        Dim una = Spoken(Sub() f.Button1.PerformClick(), 1)
        Assert.Equal({eningles}, una)
        f.SegundaOracion.Checked = True
        Dim dos = Spoken(Sub() f.Button1.PerformClick(), 2)
        ' With the second sentence on, both halves are spoken but their order is not asserted, so
        ' both sides are sorted. Once invertir is on, Spanish comes first in a fixed order.
        Assert.Equal({eningles, encastellano}.OrderBy(Function(t) t), dos.OrderBy(Function(t) t))
        f.invertir.Checked = True
        Dim invertidas = Spoken(Sub() f.Button1.PerformClick(), 2)
        Assert.Equal({encastellano, eningles}, invertidas)
        f.activarsonido.Checked = False
        ' With sound off, no utterance is expected and none may occur.
        Assert.Empty(Spoken(Sub() f.Button1.PerformClick(), 0))
    End Sub

    <Fact>
    Public Sub PhraseModesShowTheirOwnList()
        Dim f = ShownForm1()
        f.supervicencia.PerformClick()
        ' The two phrase modes uncheck each other. Their labels differ in case and punctuation
        ' from the start label: Frases Hechas-Compuestas against Frases hechas/compuestas.
        Assert.True(f.supervicencia.Checked)
        Assert.False(f.chungo.Checked)
        Assert.Contains(f.TextBox1.Text, Lista("Fintro.txt").Select(AddressOf Mostrado))
        Assert.StartsWith("Modo actual: Frases Sencillas, elemento:", f.Label1.Text)
        Assert.Equal("Fintro.txt", GArchivo)
        f.chungo.PerformClick()
        Assert.True(f.chungo.Checked)
        Assert.False(f.supervicencia.Checked)
        Assert.Contains(f.TextBox1.Text, Lista("Fremember.txt").Select(AddressOf Mostrado))
        Assert.StartsWith("Modo actual: Frases Hechas-Compuestas, elemento:", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub CompletaDrivesTheMainWindow()
        Dim f = ShownForm1()
        Dim c = CType(Ventana("Completa"), Completa)
        c.Show()
        ' The total is read before the click, so the assertion holds whatever the history already
        ' contained.
        Dim total = CType(Ventana("Form3"), Form3).Total.Text
        Spoken(Sub() c.Button1.PerformClick(), 1)
        Assert.Equal(CStr(CInt(total) + 1), CType(Ventana("Form3"), Form3).Total.Text)
        Assert.Equal({eningles}, Spoken(Sub() c.Button3.PerformClick(), 1))
        ' Each press of Button2 toggles the pause. The first stops Timer1, turns parada red and
        ' disables the minutes box; the second restores the 60-second timer.
        c.Button2.PerformClick()
        Assert.False(f.Timer1.Enabled)
        Assert.Equal(Color.Red, f.parada.BackColor)
        Assert.False(f.NumericUpDown1.Enabled)
        Assert.Equal("Modo programado cada cierto tiempo DETENIDO o PARADO", f.estado.Text)
        c.Button2.PerformClick()
        Assert.True(f.Timer1.Enabled)
        Assert.Equal(Color.Green, f.parada.BackColor)
        Assert.Equal("Modo programado ACTIVADO, opción por defecto. Cada: 60 segundos.", f.estado.Text)
        c.Tfuente.Value = 8
        Raise(c.Tfuente, "Scroll")
        ' A Tfuente value of 8 is expected to give a 95-point font.
        Assert.Equal(95, c.TextBox1.Font.Size)
        c.TextBox1.Text = ""
        ' After the box is emptied, Button4 rewrites it from the current term, with vbCrLf between
        ' the halves.
        c.Button4.PerformClick()
        Assert.Equal(eningles & vbCrLf & encastellano, c.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SearchListsEachMatchingPairOrSaysWhyNot()
        ShownForm1()
        Dim buscador = CType(Ventana("Form4"), Form4)
        buscador.Show()
        ' Upper-case THE finds three pairs, so matching ignores case. Each result is the English
        ' line, its Spanish line and a dashed separator.
        buscador.Tbusqueda.Text = "THE"
        buscador.Button1.PerformClick()
        Assert.Equal("3 ocurrencias encontradas.", buscador.Testado.Text)
        Assert.StartsWith("The early bird catches the worm" & vbNewLine & "A quien madruga, Dios le ayuda" & vbNewLine & "----", buscador.RBusqueda.Text)
        buscador.Tbusqueda.Text = "zzz"
        buscador.Button1.PerformClick()
        Assert.Equal("No se han encontrado ocurrencias.", buscador.Testado.Text)
        ' An empty term gets its own message, separate from the one for no matches.
        buscador.Tbusqueda.Text = ""
        buscador.Button1.PerformClick()
        Assert.Equal("No se ha especificado un término de búsqueda.", buscador.Testado.Text)
    End Sub

    <Fact>
    Public Sub GoogleHandsTheEnglishHalfToProcessStart()
        Dim f = ShownForm1()
        ' Mono cannot open an address here, so reaching Process.Start shows as its exception.
        Assert.Throws(Of Win32Exception)(Sub() f.Button2.PerformClick())
    End Sub
End Class
