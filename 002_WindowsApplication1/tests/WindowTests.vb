Imports WindowsApplication1

''' <summary>Windows, tray menu, countdown, navigation and hints.</summary>
Public Class WindowTests
    Inherits PruebaDeVentanas

    <Fact>
    Public Sub HistoryOpensFromBothMenusAndKeepsItsListWhenClosed()
        Dim f = ShownForm1()
        Dim historia = CType(Ventana("Form3"), Form3)
        ' Both menus open the same Form3 instance. Button1 only hides it, and the newest entry is
        ' on top, so the text still begins with the current term when reopened.
        f.ToolStripMenuItem5.PerformClick()
        Assert.True(historia.Visible)
        Assert.StartsWith(f.TextBox1.Text, historia.TextBox1.Text)
        historia.Button1.PerformClick()
        Assert.False(historia.Visible)
        f.HistorialToolStripMenuItem.PerformClick()
        Assert.True(historia.Visible)
        Assert.StartsWith(f.TextBox1.Text, historia.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SearchOpensFromBothMenusOnTheCurrentMode()
        Dim f = ShownForm1()
        f.supervicencia.PerformClick()
        ' The search window shows the current mode's name, here Frases Sencillas after
        ' supervicencia.
        f.ToolStripMenuItem12.PerformClick()
        Dim buscador = CType(Ventana("Form4"), Form4)
        Assert.True(buscador.Visible)
        Assert.Equal("Frases Sencillas", buscador.Mactual.Text)
        ' Hide, not Close, so the same instance can be shown again from the second menu.
        buscador.Hide()
        f.BuscadorToolStripMenuItem.PerformClick()
        Assert.True(buscador.Visible)
    End Sub

    <Fact>
    Public Sub ViewsOpenWithTheTermAndFollowTheNextOne()
        Dim f = ShownForm1()
        ' Each of the four buttons opens one view. The test only checks that all four end up
        ' visible.
        f.Button7.PerformClick()
        f.Button6.PerformClick()
        f.Button8.PerformClick()
        f.Button9.PerformClick()
        Dim completa = CType(Ventana("Completa"), Completa), flotante = CType(Ventana("Flotante"), Flotante), pequeña = CType(Ventana("mini"), mini)
        Assert.True(completa.Visible AndAlso flotante.Visible AndAlso pequeña.Visible AndAlso Ventana("FImagenes").Visible)
        Assert.Equal(f.TextBox1.Text, flotante.TextBox1.Text)
        Assert.Equal(f.TextBox1.Text, pequeña.TextBox1.Text)
        ' The next term must reach every open view, not only the main box.
        f.Button1.PerformClick()
        For Each vista In {completa.TextBox1, flotante.TextBox1, pequeña.TextBox1}
            Assert.Equal(f.TextBox1.Text, vista.Text)
        Next
        ' FImagenes' Label1 is expected to be hidden after the next term.
        Assert.False(CType(Ventana("FImagenes"), FImagenes).Label1.Visible)
    End Sub

    <Fact>
    Public Sub TrayMenuShowsSpeaksAndBringsBackTheWindow()
        Dim f = ShownForm1()
        Dim historia = CType(Ventana("Form3"), Form3)
        ' The tray's Siguiente item shows a term and speaks its English half once, raising the
        ' history total to 2.
        Dim siguiente = Spoken(Sub() f.SiguienteToolStripMenuItem.PerformClick(), 1)
        Assert.Equal("2", historia.Total.Text)
        Assert.Equal({eningles}, siguiente)
        Assert.Equal({eningles}, Spoken(Sub() f.PronunciarToolStripMenuItem.PerformClick(), 1))
        f.Hide()
        ' ToolStripMenuItem17 shows the hidden form again.
        f.ToolStripMenuItem17.PerformClick()
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub SalidaHidesTheTrayIconAndEndsTheProgram()
        ' Both flags start True, so the assertions pass only if the thread overwrote them.
        Dim iconoVisible As Boolean = True, abierta As Boolean = True
        ' Application.Exit ends the message loop of the thread that calls it: a thread of its own.
        Dim programa As New Threading.Thread(Sub()
                                                 ' The form is built inside the thread, so its
                                                 ' messages belong to that thread's loop.
                                                 Dim f As New Form1
                                                 f.Show()
                                                 f.SalidaToolStripMenuItem.PerformClick()
                                                 ' DoEvents runs the queued messages left by the exit
                                                 ' before the icon and window state are read.
                                                 Application.DoEvents()
                                                 iconoVisible = f.NFI.Visible
                                                 abierta = f.Visible
                                                 f.Dispose()
                                             End Sub)
        programa.Start()
        ' Join waits for the thread, so the flags hold their final values when asserted.
        programa.Join()
        Assert.False(iconoVisible)
        Assert.False(abierta)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAuthorUntilItsPictureIsClicked()
        Dim f = ShownForm1()
        f.AcercToolStripMenuItem.PerformClick()
        Assert.True(f.Autor.Visible AndAlso f.Gracias.Visible)
        ' Raising Autor's Click directly hides both Autor and Gracias.
        Raise(f.Autor, "Click")
        Assert.False(f.Autor.Visible OrElse f.Gracias.Visible)
    End Sub

    <Fact>
    Public Sub CountdownGoesDownEachSecondAndStartsAgainWithEachTerm()
        Dim f = ShownForm1()
        ' Timer2 is stopped, so only the raised ticks change the countdown.
        f.Timer2.Enabled = False
        f.NumericUpDown1.Value = 3
        ' Setting 3 minutes would start the countdown at 2:59; the labels are overwritten with
        ' 1:01 to begin the trace.
        f.TRestante.Text = "1"
        f.Tminrestante.Text = "1"
        ' The tick takes 1:01 to 1:00.
        Raise(f.Timer2, "Tick")
        Assert.Equal({"1", "0"}, {f.Tminrestante.Text, f.TRestante.Text})
        ' At 0 seconds with a minute left, one minute less and 59 seconds.
        Raise(f.Timer2, "Tick")
        Assert.Equal({"0", "59"}, {f.Tminrestante.Text, f.TRestante.Text})
        ' With no minutes left it stays at 0 until the next term.
        f.TRestante.Text = "0"
        Raise(f.Timer2, "Tick")
        Assert.Equal({"0", "0"}, {f.Tminrestante.Text, f.TRestante.Text})
        ' The next term restarts the countdown from the 3 minutes set, so it reads 2:59.
        f.Button1.PerformClick()
        Assert.Equal({"2", "59"}, {f.Tminrestante.Text, f.TRestante.Text})
    End Sub

    <Fact>
    Public Sub ParadaPausesAndResumesTheTimer()
        Dim f = ShownForm1()
        ' Each click of parada flips Timer1 and the colour. The resumed status names the 60-second
        ' default.
        f.parada.PerformClick()
        Assert.False(f.Timer1.Enabled)
        Assert.Equal(Color.Red, f.parada.BackColor)
        Assert.Equal("Modo programado cada cierto tiempo DETENIDO o PARADO", f.estado.Text)
        f.parada.PerformClick()
        Assert.True(f.Timer1.Enabled)
        Assert.Equal(Color.Green, f.parada.BackColor)
        Assert.Equal("Modo programado ACTIVADO, opción por defecto. Cada: 60 segundos.", f.estado.Text)
    End Sub

    <Fact>
    Public Sub PreviousAndBothHalvesShowTheirTerm()
        Dim f = ShownForm1()
        Dim primero = f.TextBox1.Text
        f.Button1.PerformClick()
        ' Button4 goes back to the term shown at start, after Button1 moved on.
        f.Button4.PerformClick()
        Assert.Equal(primero, f.TextBox1.Text)
        f.Mostrarsolucion.Checked = False
        f.Button1.PerformClick()
        Assert.Equal(eningles, f.TextBox1.Text)
        ' Button3 adds the Spanish half of the current term while the answer option stays off.
        f.Button3.PerformClick()
        Assert.Equal(eningles & vbNewLine & encastellano, f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub IrAlShowsTheElementAskedForAndWrapsPastTheEnd()
        Dim f = ShownForm1()
        f.Maleatorio.Checked = False
        Assert.True(f.ira.Visible)
        ' The answer 3 jumps to the third line, index 2 of the list. 99 is past the end of eight
        ' and gives element 1. The word tres is no number and also ends at element 1.
        Dialogs(Sub() f.ira.PerformClick(), "3")
        Assert.Equal("Modo actual: Frases hechas/compuestas, elemento:3 de 8", f.Label1.Text)
        Assert.Equal(Mostrado(Lista("Fremember.txt")(2)), f.TextBox1.Text)
        Dialogs(Sub() f.ira.PerformClick(), "99")
        Assert.Equal("Modo actual: Frases hechas/compuestas, elemento:1 de 8", f.Label1.Text)
        Dialogs(Sub() f.ira.PerformClick(), "tres")
        Assert.Equal("Modo actual: Frases hechas/compuestas, elemento:1 de 8", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub SpeakerSpeaksTheTextShownAndSoundSettingsOpenTheControlPanel()
        Dim f = ShownForm1()
        f.Mostrarsolucion.Checked = False
        ' With the answer hidden, the speaker speaks exactly the English text in the box.
        Assert.Equal({f.TextBox1.Text}, Spoken(Sub() Raise(f.PictureBox3, "Click"), 1))
        ' Button5 launches control.exe with the text-to-speech panel name.
        Assert.Equal({"control.exe: /name Microsoft.TextToSpeech"}, Ejecutado(Sub() f.Button5.PerformClick(), 1))
    End Sub

    <Fact>
    Public Sub EachControlHintsInTheStatusLineAndTheFormPutsBackTheStatus()
        Dim f = ShownForm1()
        Dim estadoAnterior = f.estado.Text
        Dim pistas As New List(Of String)
        ' An Object array holds menu items, buttons, check boxes and the slider together, so one
        ' loop can raise MouseEnter on all 21.
        For Each control As Object In New Object() {f.ToolStripMenuItem12, f.Button6, f.Button7, f.Button8, f.Button9, f.parada,
                f.Button4, f.Button3, f.ira, f.PictureBox3, f.vivienda, f.adultos, f.ToolStripMenuItem11, f.Button2, f.Maleatorio,
                f.Mglobo, f.Mostrarsolucion, f.SegundaOracion, f.invertir, f.ocultaringles, f.mturbo}
            Raise(control, "MouseEnter")
            pistas.Add(f.estado.Text)
        Next
        ' These two menu items give their hint on click rather than on hover.
        For Each item In {f.ToolStripMenuItem15, f.aportaciones}
            item.PerformClick()
            pistas.Add(f.estado.Text)
        Next
        ' 21 hover hints plus 2 click hints make 23. Distinct requires every hint to differ, and
        ' none may equal the status from before.
        Assert.Equal(23, pistas.Distinct().Count())
        Assert.DoesNotContain(estadoAnterior, pistas)
        ' MouseEnter on the form itself puts back the status saved before the hints.
        Raise(f, "MouseEnter")
        Assert.Equal(estadoAnterior, f.estado.Text)
    End Sub
End Class
