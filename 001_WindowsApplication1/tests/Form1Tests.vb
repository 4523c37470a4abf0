Imports System.ComponentModel
Imports System.Reflection

Public Class Form1Tests
    ''' <summary>
    ''' Three tabs, the indent that the expected output puts before each continuation line after the
    ''' first. Building the strings from T3 keeps them readable.
    ''' </summary>
    Private Const T3 As String = vbTab & vbTab & vbTab

    <Fact>
    Public Sub PrepareTurnsSqlIntoVisualBasicLines()
        Dim f = ShownForm1()
        f.TextBox1.Text = "SELECT a,b FROM t;"
        ' MessageBoxCaptions closes the box Button1 opens and returns its caption. Without it,
        ' PerformClick would wait on the modal box.
        Dim boxes = MessageBoxCaptions(Sub() f.Button1.PerformClick())
        ' Each comma and FROM opens a continuation line; the semicolon closes the literal.
        Assert.Equal("sql =""SELECT"" _" & vbLf & T3 & "& "" a,"" _" & vbLf & T3 & "& "" b " & T3 & " FROM"" _" & vbLf & T3 & "& "" t;""", f.TextBox1.Text)
        Assert.Equal("Finalizado, puede copiar el texto", f.Label3.Text)
        Assert.Equal({"SQL Parser"}, boxes)
    End Sub

    <Fact>
    Public Sub EmptyTextIsNeitherPreparedNorCopied()
        Dim f = ShownForm1()
        ' The clipboard is seeded first, so the last assert can show that Button3 left it
        ' unchanged for an empty editor.
        Clipboard.SetText("antes")
        Dim boxes = MessageBoxCaptions(Sub()
                                           f.Button1.PerformClick()
                                           f.Button3.PerformClick()
                                       End Sub)
        ' An empty list means neither button opened a message box.
        Assert.Empty(boxes)
        Assert.Equal("-", f.Label3.Text)
        Assert.Equal("antes", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub CopyPutsTheDeclarationAndTheResultOnTheClipboard()
        Dim f = ShownForm1()
        f.TextBox1.Text = "sql = ""SELECT 1"""
        Dim boxes = MessageBoxCaptions(Sub() f.Button3.PerformClick())
        ' The expected clipboard holds a declaration line ending in a space, a newline, and then
        ' the editor text unchanged.
        Assert.Equal("Dim sql as string " & vbNewLine & "sql = ""SELECT 1""", Clipboard.GetText())
        Assert.Equal({"INFO SQL PARSER"}, boxes)
    End Sub

    <Fact>
    Public Sub InsertTemplateWritesFirstMiddleAndLastField()
        Dim f = ShownForm1()
        ' campos holds the field count as text. With 3, the template names campo1 to campo3 and
        ' val1 to val3.
        f.campos.Text = "3"
        f.tabla.Text = "clientes"
        f.Button4.PerformClick()
        Dim t2 = vbTab & vbTab
        ' The first field line has two tabs inside its opening quote. Later lines start with two
        ' tabs before "&", and the last one closes the list with ")" and then VALUES.
        Assert.Equal("SQL= ""INSERT INTO clientes "" _" & vbNewLine & vbTab & "& """ &
                     t2 & "(campo1,"" _" & vbNewLine & t2 & "& """ &
                     "campo2,"" _" & vbNewLine & t2 & "& """ &
                     "campo3)"" _" & vbNewLine & t2 & "& "" VALUES ('val1','val2','val3')""", f.TextBox1.Text)
        Assert.Equal("Finalizado, puede copiar el texto", f.Label3.Text)
    End Sub

    <Fact>
    Public Sub InsertTemplateWithOneField()
        Dim f = ShownForm1()
        f.campos.Text = "1"
        f.tabla.Text = "t"
        f.Button4.PerformClick()
        ' With one field the first line is also the last, so "(campo1)" opens and closes the list
        ' on one line.
        Assert.EndsWith("& ""(campo1)"" _" & vbNewLine & vbTab & vbTab & "& "" VALUES ('val1')""", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub UpdateTemplateWritesEachColumn()
        Dim f = ShownForm1()
        f.campos.Text = "2"
        f.tabla.Text = "clientes"
        f.Button2.PerformClick()
        ' UPDATE lines are not indented. Each column except the last ends with a comma.
        Assert.Equal("SQL= ""UPDATE clientes SET "" _" & vbNewLine & "& ""columna1 = 'valor1',"" _" & vbNewLine & "& ""columna2 = 'valor2'""", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub FieldCountThatIsNoNumberGivesOnlyTheHeader()
        Dim f = ShownForm1()
        f.campos.Text = "abc"
        f.tabla.Text = "t"
        f.Button4.PerformClick()
        ' A count that is not a number adds no field lines. Only the header and an open `& "`
        ' remain, for INSERT and for UPDATE.
        Assert.Equal("SQL= ""INSERT INTO t "" _" & vbNewLine & vbTab & "& """, f.TextBox1.Text)
        f.Button2.PerformClick()
        Assert.Equal("SQL= ""UPDATE t SET "" _" & vbNewLine & "& """, f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub DeleteAndFixedTemplatesFillTheEditor()
        Dim f = ShownForm1()
        ' Each button maps to the start of the text it writes. Only that prefix is checked.
        Dim expected As New Dictionary(Of Button, String) From {
            {f.Button13, "DELETE TOP(1) FROM tabla1"}, {f.Button7, "UPDATE tabla SET campo1 = REPLACE("},
            {f.Button8, "SELECT l.comuna, p.provincia"}, {f.Button9, "DECLARE @i int = 1;"},
            {f.Button10, "SELECT ID, Cantidad, CASE"}, {f.Button11, "SELECT CASE WHEN Salario"}}
        For Each pair In expected
            pair.Key.PerformClick()
            Assert.StartsWith(pair.Value, f.TextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub SampleLoadsAndPreparesIntoOneLinePerColumn()
        Dim f = ShownForm1()
        ' Button5 loads a sample query with one bracketed column per line, joined by vbCrLf and
        ' leading spaces.
        f.Button5.PerformClick()
        Assert.StartsWith("SELECT TOP (1000) [IdCliente]" & vbCrLf & "      ,[Nombre]", f.TextBox1.Text)
        MessageBoxCaptions(Sub() f.Button1.PerformClick())
        ' Splitting on vbLf gives the header in lines(0), the first column in lines(1), and the
        ' second column with its leading comma in lines(2).
        Dim lines = f.TextBox1.Text.Split(vbLf)
        Assert.Equal("sql =""SELECT"" _", lines(0))
        Assert.Equal(T3 & "& "",[Nombre]"" _", lines(2))
        ' The bracketed three-part name stays joined after FROM.
        Assert.Equal(T3 & "& "" [base].[dbo].[tabla]"" _", lines.Last())
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEditorAndDoubleClickPastes()
        Dim f = ShownForm1()
        f.TextBox1.Text = "algo"
        f.Label3.Text = "Finalizado, puede copiar el texto"
        f.Button6.PerformClick()
        Assert.Equal("", f.TextBox1.Text)
        ' Clearing also resets the status label to its dash.
        Assert.Equal("-", f.Label3.Text)
        Clipboard.SetText("SELECT pegado")
        ' TextBox gives no public way to raise DoubleClick, so Raise calls the protected
        ' OnDoubleClick through reflection.
        Raise(f.TextBox1, "DoubleClick")
        Assert.Equal("SELECT pegado", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub StoredProcedureWindowOpensAndCloses()
        Dim f = ShownForm1()
        ' Button12 toggles. The first click shows TextBox3 with a CREATE PROCEDURE template and
        ' changes the caption, and the second click hides it again.
        f.Button12.PerformClick()
        Assert.True(f.TextBox3.Visible)
        Assert.Contains("CREATE PROCEDURE", f.TextBox3.Text)
        Assert.Equal("Cerrar ventana procedimiento Almacenado", f.Button12.Text)
        f.Button12.PerformClick()
        Assert.False(f.TextBox3.Visible)
        Assert.Equal("Abrir ventana del Procedimiento Almacenado", f.Button12.Text)
    End Sub

    <Fact>
    Public Sub StatusDoubleClickLoadsTheCteQueryOnlyWhileItShowsADash()
        Dim f = ShownForm1()
        f.Label3.Text = "Finalizado, puede copiar el texto"
        ' While the label shows the finished message, a double-click leaves the editor empty. Only
        ' the dash state loads the query.
        Raise(f.Label3, "DoubleClick")
        Assert.Equal("", f.TextBox1.Text)
        f.Label3.Text = "-"
        Raise(f.Label3, "DoubleClick")
        Assert.StartsWith("WITH cteFecha (id,FechaEnvio) AS", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub FormatterLinkIsHandedToProcessStart()
        Dim f = ShownForm1()
        ' The first link's LinkData holds the address used by the click.
        Assert.Equal("http://www.dpriver.com/pp/sqlformat.htm", f.LinkLabel1.Links(0).LinkData)
        ' Mono cannot open an address here, so reaching Process.Start shows as its exception.
        Dim ex = Assert.Throws(Of TargetInvocationException)(Sub() Raise(f.LinkLabel1, "Click"))
        Assert.IsType(Of Win32Exception)(ex.InnerException)
    End Sub
End Class
