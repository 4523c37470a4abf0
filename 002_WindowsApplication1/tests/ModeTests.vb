Imports WindowsApplication1

''' <summary>The modes of the Modo menu and their word lists.</summary>
Public Class ModeTests
    Inherits PruebaDeVentanas

    ''' <summary>
    ''' Builds the list file each mode item is expected to load. Six items are paired with fixed
    ''' file names. Each topic item in the loop is expected to read the file named after its Name
    ''' property plus .txt, so renaming a topic control changes the file the test looks for.
    ''' </summary>
    Private Shared Function Modos(f As Form1) As Dictionary(Of ToolStripMenuItem, String)
        Dim listas As New Dictionary(Of ToolStripMenuItem, String) From {
            {f.Expresiones, "Expresiones.txt"}, {f.regulares, "Fregulares.txt"}, {f.verbos, "Fverbos.txt"},
            {f.Compuestos, "Fcompuestos.txt"}, {f.Palabrasdificiles, "Fpalabras.txt"}, {f.propios, "PalabrasPersonales.txt"}}
        For Each tema In {f.Animales, f.alimentos, f.transporte, f.cocina, f.Deportes, f.Ropa, f.Plantas, f.Utensilios, f.Hogar,
                f.delautor, f.ciencia, f.Urbano, f.calendario, f.naturaleza, f.Ocio, f.personas, f.Salud, f.sociedad, f.vivienda, f.adultos}
            ' Dictionary.Add throws on a duplicate key, so a topic that is also among the fixed
            ' pairs makes the setup fail instead of replacing the entry.
            listas.Add(tema, tema.Name & ".txt")
        Next
        Return listas
    End Function

    ''' <summary>
    ''' Collects the checked items from both drop-downs, ToolStripMenuItem3 and aportaciones. OfType
    ''' skips entries that are not menu items, such as separators.
    ''' </summary>
    Private Shared Function Marcados(f As Form1) As IEnumerable(Of ToolStripMenuItem)
        Return f.ToolStripMenuItem3.DropDownItems.OfType(Of ToolStripMenuItem)().Concat(f.aportaciones.DropDownItems.OfType(Of ToolStripMenuItem)()).Where(Function(i) i.Checked)
    End Function

    <Fact>
    Public Sub EachModeShowsATermOfItsOwnList()
        Dim f = ShownForm1()
        For Each modo In Modos(f)
            modo.Key.PerformClick()
            ' Comparing against a one-item array checks two things: the clicked item is checked,
            ' and every other mode in either menu was unchecked.
            Assert.Equal({modo.Key}, Marcados(f))
            Assert.Equal(modo.Value, GArchivo)
            Assert.StartsWith("Modo actual: " & modo.Key.Text & ", elemento:", f.Label1.Text)
            ' Which line is shown first is not fixed, so the test only requires the text to match
            ' one line of the mode's list as Mostrado renders it.
            Assert.Contains(f.TextBox1.Text, Lista(modo.Value).Select(AddressOf Mostrado))
        Next
        ' The search window is expected to report adultos, the last entry added to the map, and to
        ' find one hit for a term of its list.
        Dim buscador = CType(Ventana("Form4"), Form4)
        buscador.Show()
        buscador.Tbusqueda.Text = "hangover"
        buscador.Button1.PerformClick()
        Assert.Equal("Inglés para adultos", buscador.Mactual.Text)
        Assert.Equal("1 ocurrencias encontradas.", buscador.Testado.Text)
    End Sub

    <Fact>
    Public Sub NewModeInSequentialOrderStartsAtItsFirstLine()
        Dim f = ShownForm1()
        ' With random order off, the two clicks move the position forward. Switching to Animales
        ' must reset it to element 1 of 5, which means Animales.txt is expected to hold five
        ' lines.
        f.Maleatorio.Checked = False
        f.Button1.PerformClick()
        f.Button1.PerformClick()
        f.Animales.PerformClick()
        Assert.Equal("Modo actual: Animales, elemento:1 de 5", f.Label1.Text)
        Assert.Equal(Mostrado(Lista("Animales.txt")(0)), f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TopicWhoseListIsMissingIsCheckedButShowsNoTerm()
        Dim f = ShownForm1()
        Dim ocio = IO.Path.Combine(Application.StartupPath, "Ocio.txt")
        ' The list is read before it is deleted, so the Finally block can write it back even when
        ' an assertion fails and later tests still find it.
        Dim guardado = IO.File.ReadAllText(ocio)
        IO.File.Delete(ocio)
        Try
            Dim antes = f.TextBox1.Text
            f.Ocio.PerformClick()
            Assert.Equal({f.Ocio}, Marcados(f))
            ' With no list to load, the label holds only the mode name, with no element part, and
            ' the previous term stays in the text box.
            Assert.Equal("Modo actual: Ocio-Pasatiempos", f.Label1.Text)
            Assert.Equal(antes, f.TextBox1.Text)
        Finally
            IO.File.WriteAllText(ocio, guardado)
        End Try
    End Sub

    <Fact>
    Public Sub BorrarModoAdultoDeletesItsListAndHidesItsItem()
        Dim f = ShownForm1()
        Dim adultos = IO.Path.Combine(Application.StartupPath, "adultos.txt")
        Dim guardado = IO.File.ReadAllText(adultos)
        Try
            f.BorrarModoAdultoToolStripMenuItem.PerformClick()
            Assert.False(IO.File.Exists(adultos))
            ' Available is asserted rather than Visible, because an item's Visible also reads
            ' false whenever its menu is not open.
            Assert.False(f.adultos.Available)
        Finally
            IO.File.WriteAllText(adultos, guardado)
        End Try
    End Sub

    <Fact>
    Public Sub ExternalListIsCopiedBesideTheProgramAndBecomesTheMode()
        Dim f = ShownForm1()
        ' A fresh random folder keeps the external list apart from the program folder, so the copy
        ' beside the program can be told from its source.
        Dim carpeta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim externa = IO.Path.Combine(carpeta, "MiLista.txt")
        IO.File.WriteAllLines(externa, {"kettle|hervidor"})
        Dim copia = IO.Path.Combine(Application.StartupPath, "MiLista.txt")
        Try
            ' The first run gives no file answer and must leave Fremember.txt as the current list.
            ' The second answers with the external path.
            Dialogs(Sub() f.ToolStripMenuItem11.PerformClick())
            Assert.Equal("Fremember.txt", GArchivo)
            Dialogs(Sub() f.ToolStripMenuItem11.PerformClick(), externa)
            Assert.Equal({"kettle|hervidor"}, IO.File.ReadAllLines(copia))
            Assert.Equal("MiLista.txt", GArchivo)
            ' An imported list belongs to no menu item, so every mode item ends up unchecked.
            Assert.Empty(Marcados(f))
            Assert.Equal("Modo actual: MiLista, elemento:1 de 1", f.Label1.Text)
            ' The single line kettle|hervidor is split at the bar and shown as two lines, English
            ' above Spanish.
            Assert.Equal("kettle" & vbNewLine & "hervidor", f.TextBox1.Text)
        Finally
            ' Deletes both the copy and the temporary folder, so the next run starts without
            ' MiLista.txt.
            IO.File.Delete(copia)
            IO.Directory.Delete(carpeta, True)
        End Try
    End Sub

    <Fact>
    Public Sub EditarOpensTheCurrentListInNotepad()
        Dim f = ShownForm1()
        Dim lineas = Lista(GArchivo)
        ' Expects one record for the notepad launch with the list's full path, followed by the
        ' list's own lines. The count passed is that total: the number of lines plus one.
        Assert.Equal({"notepad.exe: " & IO.Path.Combine(Application.StartupPath, GArchivo)}.Concat(lineas),
                     Ejecutado(Sub() f.EditarModoActualToolStripMenuItem.PerformClick(), lineas.Length + 1))
    End Sub
End Class
