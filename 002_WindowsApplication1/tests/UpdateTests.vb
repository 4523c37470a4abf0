Imports System.ComponentModel
Imports Microsoft.Win32
Imports WindowsApplication1

''' <summary>The update from the author's server (its stand-in), the start-up switch and the web pages.</summary>
Public Class UpdateTests
    Inherits PruebaDeVentanas

    ''' <summary>
    ''' The expected status whenever the list is not replaced: both when no server answers and when
    ''' the mode is the personal list.
    ''' </summary>
    Private Const NoActualizado As String = "No se ha actualizado la base de frases.Para actualizar, ejecute como administrador, segundo botón del ratón sobre el programa."

    ''' <summary>
    ''' Runs the test with the update setting pointed at the stand-in server on this machine (or at
    ''' a port where nothing listens), and puts the word lists back afterwards.
    ''' </summary>
    Private Shared Sub ConServidor(servir As Boolean, prueba As Action)
        ' Snapshots every .txt beside the program as bytes, keyed by full path. The Finally block
        ' uses it to delete lists the update added and restore the rest exactly.
        Dim listas = IO.Directory.GetFiles(Application.StartupPath, "*.txt").ToDictionary(Function(l) l, Function(l) IO.File.ReadAllBytes(l))
        ' Port 0 makes the system pick a free loopback port. The listener is stopped at once so
        ' that port is left for the server, or left unused when servir is False.
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto = CType(libre.LocalEndpoint, Net.IPEndPoint).Port
        libre.Stop()
        Dim servidor As Process = Nothing
        If servir Then
            Dim carpeta = New IO.DirectoryInfo(Application.StartupPath)
            Do Until IO.Directory.Exists(IO.Path.Combine(carpeta.FullName, "stubs", "servidor"))
                carpeta = carpeta.Parent
            Loop
            servidor = Process.Start(New ProcessStartInfo("python3", "-m http.server " & puerto & " --bind 127.0.0.1 --directory " & IO.Path.Combine(carpeta.FullName, "stubs", "servidor")) With {
                .UseShellExecute = False, .RedirectStandardError = True})
            ' Polls with a TCP connect every 100 ms for up to ten seconds. The When filter lets
            ' the connection error escape once the limit passes, so the test fails instead of
            ' looping.
            Dim limite = Date.Now.AddSeconds(10)
            Do
                Try
                    Using prueba_conexion As New Net.Sockets.TcpClient("127.0.0.1", puerto)
                    End Using
                    Exit Do
                Catch When Date.Now < limite
                    Threading.Thread.Sleep(100)
                End Try
            Loop
        End If
        ' The update address goes through ACTUALIZAR_URL. It is cleared in Finally so later tests
        ' run without it.
        Environment.SetEnvironmentVariable("ACTUALIZAR_URL", "http://127.0.0.1:" & puerto & "/")
        Try
            prueba()
        Finally
            Environment.SetEnvironmentVariable("ACTUALIZAR_URL", Nothing)
            If servidor IsNot Nothing Then servidor.Kill()
            ' Files that were not in the snapshot are deleted first. Then each saved list is
            ' written back byte for byte.
            For Each fichero In IO.Directory.GetFiles(Application.StartupPath, "*.txt")
                If Not listas.ContainsKey(fichero) Then IO.File.Delete(fichero)
            Next
            For Each guardada In listas
                IO.File.WriteAllBytes(guardada.Key, guardada.Value)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub UpdateDownloadsTheNewerListAndCountsTheNewTerms()
        ConServidor(True, Sub()
                              Dim f = ShownForm1()
                              Dim historia = CType(Ventana("Form3"), Form3)
                              Dim avisos = Dialogs(Sub() f.ToolStripMenuItem1.PerformClick())
                              ' Two messages are expected: the confirmation before updating and
                              ' the report of the new terms.
                              Assert.Equal(2, avisos.Count)
                              Assert.StartsWith("Esta acción actualizará el modo seleccionado actualmente.", avisos(0))
                              ' The served Fremember.txt has ten lines against the eight kept in
                              ' Fremember_b.txt, so two terms are new, and the backup still has
                              ' eight.
                              Assert.StartsWith("Se han agregado 2 nuevo/s término/s para el modo seleccionado. Total: 10" & vbNewLine, avisos(1))
                              Assert.Equal(10, Lista("Fremember.txt").Length)
                              Assert.Equal(8, Lista("Fremember_b.txt").Length)
                              Assert.Equal("2", historia.Total.Text)
                              Assert.False(f.cargando.Visible)
                              ' The same number of lines again: updated, with no new terms.
                              avisos = Dialogs(Sub() f.ToolStripMenuItem1.PerformClick())
                              ' Ten lines again: only the confirmation appears, the status shows
                              ' the update date, and the history total stays at 2.
                              Assert.Equal(1, avisos.Count)
                              Assert.StartsWith("Frases actualizadas a fecha de ", f.estado.Text)
                              Assert.Equal("2", historia.Total.Text)
                          End Sub)
    End Sub

    <Fact>
    Public Sub UpdateWithoutTheServerSaysSoAndKeepsTheBackups()
        ConServidor(False, Sub()
                               Dim f = ShownForm1()
                               Dim avisos = Dialogs(Sub() f.ToolStripMenuItem1.PerformClick())
                               ' Only the confirmation appears, and both backups keep their eight
                               ' lines.
                               Assert.Equal(1, avisos.Count)
                               Assert.Equal(NoActualizado, f.estado.Text)
                               Assert.Equal(Lista("Fremember_b.txt").Length, 8)
                               Assert.Equal(Lista("Fintro_b.txt").Length, 8)
                           End Sub)
    End Sub

    <Fact>
    Public Sub PersonalListIsNeverReplaced()
        ConServidor(True, Sub()
                              Dim f = ShownForm1()
                              ' PalabrasPersonales.txt is refused even with the server up. It gets
                              ' the failed-update status and the file is left unchanged.
                              f.propios.PerformClick()
                              Dim antes = Lista("PalabrasPersonales.txt")
                              Dialogs(Sub() f.ToolStripMenuItem1.PerformClick())
                              Assert.Equal(NoActualizado, f.estado.Text)
                              Assert.Equal(antes, Lista("PalabrasPersonales.txt"))
                          End Sub)
    End Sub

    <Fact>
    Public Sub StartUpSwitchWritesTheRunValueAndTheNextStartReadsIt()
        Const Run = "Software\Microsoft\Windows\CurrentVersion\Run"
        ' CreateSubKey opens the Run key or creates it. DeleteValue with False ignores a missing
        ' value, so the test starts with the switch off.
        Registry.CurrentUser.CreateSubKey(Run).DeleteValue("Remember", False)
        Dim f = ShownForm1()
        f.Iniciarenwindows.PerformClick()
        ' The value holds the executable path plus /m, the hidden start switch that TermTests
        ' runs.
        Assert.Equal(Application.ExecutablePath & " /m", Registry.CurrentUser.OpenSubKey(Run).GetValue("Remember"))
        ' A second form is created to check that its menu text reflects the registry value at
        ' start.
        f = ShownForm1()
        ' The double space in "al  iniciar" is part of the expected text.
        Assert.Equal("Ejecutar al  iniciar Windows /Activado", f.Iniciarenwindows.Text)
        Assert.Equal("Ejecutar al  iniciar Windows /Activado", f.ToolStripMenuItem19.Text)
        ' The tray item toggles the same value. Clicking it removes Remember, and both labels
        ' switch to desactivado.
        f.ToolStripMenuItem19.PerformClick()
        Assert.Null(Registry.CurrentUser.OpenSubKey(Run).GetValue("Remember"))
        Assert.Equal("Ejecutar al  iniciar Windows /desactivado", f.Iniciarenwindows.Text)
        Assert.Equal("Ejecutar al  iniciar Windows /desactivado", f.ToolStripMenuItem19.Text)
    End Sub

    <Fact>
    Public Sub EachWebPageIsHandedToProcessStart()
        Dim f = ShownForm1()
        ' Mono cannot open an address here, so reaching Process.Start shows as its exception.
        For Each pagina In {f.ToolStripMenuItem14, f.ToolStripMenuItem18, f.ToolStripMenuItem7, f.EscucharRadioEnInglésToolStripMenuItem,
                f.EnviaTusFicherosDePalabrasToolStripMenuItem, f.EnviaTusFicherosDePalabrasToolStripMenuItem1,
                f.DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem, f.TrucosYConsideracionesToolStripMenuItem,
                f.SobreMíToolStripMenuItem, f.WebDelAutorToolStripMenuItem}
            Assert.Throws(Of Win32Exception)(Sub() pagina.PerformClick())
        Next
    End Sub
End Class
