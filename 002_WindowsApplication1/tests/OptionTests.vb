Imports WindowsApplication1

''' <summary>The option check boxes and the timer settings.</summary>
Public Class OptionTests
    Inherits PruebaDeVentanas

    <Fact>
    Public Sub UncheckingRandomOrderRestartsAtTheFirstTermAndShowsIrAl()
        Dim f = ShownForm1()
        f.Maleatorio.Checked = False
        f.Button1.PerformClick()
        f.Button1.PerformClick()
        f.Maleatorio.Checked = True
        ' ira is shown only while the order is sequential.
        Assert.False(f.ira.Visible)
        f.Maleatorio.Checked = False
        Assert.True(f.ira.Visible)
        f.Button1.PerformClick()
        Assert.Equal("Modo actual: Frases hechas/compuestas, elemento:1 de 8", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub AnswerAndHideEnglishReshowTheTermAtOnce()
        Dim f = ShownForm1()
        f.Mostrarsolucion.Checked = False
        ' Unchecking the answer option redraws the box at once with the English half alone,
        ' without waiting for the next term.
        Assert.Equal(eningles, f.TextBox1.Text)
        f.ocultaringles.Checked = True
        ' Hiding English keeps the leading line break, so the Spanish stays on the second line.
        Assert.Equal(vbNewLine & encastellano, f.TextBox1.Text)
        f.Button1.PerformClick()
        Assert.Equal(vbNewLine & encastellano, f.TextBox1.Text)
        f.ocultaringles.Checked = False
        f.Mostrarsolucion.Checked = True
        Assert.Equal(eningles & vbNewLine & encastellano, f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub BalloonSecondSentenceAndInvertedSaySoInTheStatus()
        Dim f = ShownForm1()
        f.Mglobo.Checked = False
        Assert.Equal("Opción ""Mostrar globo"" desactivada.", f.estado.Text)
        f.SegundaOracion.Checked = True
        Assert.Equal("Opción ""Pronunciar 2ª oración"" activada.", f.estado.Text)
        f.invertir.Checked = True
        Assert.Equal("Opción ""Pronunciar primero en castellano"" activada.", f.estado.Text)
    End Sub

    <Fact>
    Public Sub MinutesAndTurboSetTheTimerAndTheCountdown()
        Dim f = ShownForm1()
        f.NumericUpDown1.Value = 5
        ' The interval is in milliseconds: 5 × 60000 = 300000. The countdown starts one second
        ' below, at 4 minutes 59.
        Assert.Equal(300000, f.Timer1.Interval)
        Assert.Equal({"4", "59"}, {f.Tminrestante.Text, f.TRestante.Text})
        f.modoturbo.Checked = True
        Assert.True(f.mturbo.Enabled)
        ' Turbo switches to the slider's value in milliseconds. With 5000 the seconds label reads
        ' 5.
        Assert.Equal(5000, f.Timer1.Interval)
        Assert.Equal("5", f.TRestante.Text)
        f.mturbo.Value = 20000
        ' Setting Value does not raise Scroll, so the event is raised by hand for the form to read
        ' the slider. 20000 ms shows as 20 seconds.
        Raise(f.mturbo, "Scroll")
        Assert.Equal(20000, f.Timer1.Interval)
        Assert.Equal("20", f.TRestante.Text)
        ' The minutes changed while turbo is on leave the turbo interval.
        f.NumericUpDown1.Value = 7
        Assert.Equal(20000, f.Timer1.Interval)
        ' Turbo off goes back to the minutes.
        f.modoturbo.Checked = False
        Assert.False(f.mturbo.Enabled)
        ' 7 × 60000 = 420000 ms, and the countdown restarts at 6 minutes 59.
        Assert.Equal(420000, f.Timer1.Interval)
        Assert.Equal({"6", "59"}, {f.Tminrestante.Text, f.TRestante.Text})
    End Sub
End Class
