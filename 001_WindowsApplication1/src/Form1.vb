''' <summary>
''' Turns SQL text in TextBox1 into Visual Basic source that builds the statement in a variable
''' named sql, as quoted pieces joined with &amp; and _ line continuations. Other buttons fill
''' TextBox1 with sample statements or with INSERT and UPDATE templates sized by the number in
''' campos, and one copies the result to the clipboard. TextBox1 is the one working buffer that
''' every handler reads or overwrites. Label3 is a shared status line: handlers set a working
''' message and then a finished one, and its "-" value, set by the clear button, is what enables the
''' long query loaded by double-clicking it.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Empty input does nothing. Any other text runs the whole replacement chain, where the
        ' order of steps matters because each step matches text produced by the ones before it.
        If TextBox1.Text = "" Then
        Else
        Try
                Label3.Text = "Trabajando ..."
                Dim Textorig As String = TextBox1.Text
                ' String.Replace is case-sensitive, so only uppercase keywords are matched. Each
                ' one starts an assignment, so "SELECT a" becomes sql ="SELECT" _ followed by a
                ' new line holding " a".
                Textorig = Textorig.Replace("SELECT", "sql =" & ControlChars.Quote & "SELECT" & ControlChars.Quote & " _" & vbNewLine)
                Textorig = Textorig.Replace("INSERT", "sql =" & ControlChars.Quote & "INSERT" & ControlChars.Quote & " _" & vbNewLine)
                Textorig = Textorig.Replace("DELETE", "sql= " & ControlChars.Quote & "DELETE" & ControlChars.Quote & " _" & vbNewLine)
                Textorig = Textorig.Replace("UPDATE", "sql= " & ControlChars.Quote & "UPDATE" & ControlChars.Quote & " _" & vbNewLine)
                ' FROM gets only the & here. Its opening quote comes from the general & rewrite
                ' below.
                Textorig = Textorig.Replace("FROM", "& FROM" & ControlChars.Quote & " _" & vbNewLine)
                Textorig = Textorig.Replace(vbTab, "")

                ' Each comma closes the current piece with a quote and a continuation, so every
                ' column lands on its own line.
                Textorig = Textorig.Replace(",", "," & ControlChars.Quote & " _" & vbNewLine)
                ' Every line break is followed by "& ", which the next step turns into "& " plus a
                ' quote. For example "a,b" becomes a," _, then & b, then & "b.
                Textorig = Textorig.Replace(vbNewLine, vbNewLine & "& ")
                ' This also rewrites ampersands that were already in the SQL text, not only the
                ' ones added above.
                Textorig = Textorig.Replace("&", "& " & ControlChars.Quote)
                Textorig = Textorig.Replace("& " & vbLf, "& ")
                ' With every carriage return removed, lines end in a bare LF, which is why the
                ' next patterns test vbLf.
                Textorig = Textorig.Replace(vbCr, "")
                Textorig = Textorig.Replace(ControlChars.Quote & " " & vbNewLine, "")
                Textorig = Textorig.Replace(ControlChars.Quote & " " & vbLf, "")
                ' This second pass adds another quote after every &, so "& "b" briefly becomes "&
                ' " "b". The next line folds the quote, space, quote back into a single quote,
                ' while any & that still had no quote keeps the new one.
                Textorig = Textorig.Replace("&", "& " & ControlChars.Quote)
                Textorig = Textorig.Replace(ControlChars.Quote & " " & ControlChars.Quote, ControlChars.Quote)
                Textorig = Textorig.Replace(ControlChars.Quote & vbTab, "")
                ' A closing bracket ends a piece. For [dbo].[t] this gives [dbo]" _.[t]" _, then
                ' the " _." removal gives [dbo]"[t]" _, and the "]"[" rewrite further down
                ' restores [dbo].[t]" _.
                Textorig = Textorig.Replace("]", "]" & ControlChars.Quote & " _")
                Textorig = Textorig.Replace("       ,", ",")
                ' Drops leftover pieces that hold nothing but a comma.
                Textorig = Textorig.Replace("& " & ControlChars.Quote & "," & ControlChars.Quote & " _" & vbNewLine, "")
                Textorig = Textorig.Replace("& " & ControlChars.Quote & " [", "& " & ControlChars.Quote & "[")
                Textorig = Textorig.Replace("& " & ControlChars.Quote & "," & ControlChars.Quote & " _" & vbNewLine, "")

                Textorig = Textorig.Replace("   " & vbTab & vbTab & "& ", "")
                Textorig = Textorig.Replace(" _.", "")
                Textorig = Textorig.Replace("& " & ControlChars.Quote & "," & ControlChars.Quote & " _", "")

                ''''''''''''FIN OTROS  y limpieza


                Textorig = Textorig.Replace(vbNewLine, "")
                ' Clean-up pass. Each Replace is a single non-overlapping scan, so three LFs
                ' collapse to two, not one.
                Textorig = Textorig.Replace(vbCr, "")
                Textorig = Textorig.Replace(vbNewLine & vbNewLine, "")
                Textorig = Textorig.Replace(vbCr, "")
                Textorig = Textorig.Replace(vbNewLine & vbNewLine, vbNewLine)
                Textorig = Textorig.Replace(vbLf & vbLf, vbLf)

                Textorig = Textorig.Replace(ControlChars.Quote & " FROM", "FROM")
                ' Indents every continuation line by three tabs before its &. The next steps then
                ' remove that indent where it follows three spaces, and pull FROM back onto the
                ' previous piece.
                Textorig = Textorig.Replace("& ", vbTab & vbTab & vbTab & "& ")
                Textorig = Textorig.Replace("]" & ControlChars.Quote & "[", "].[")
                Textorig = Textorig.Replace("   " & vbTab & vbTab & vbTab, "")
                Textorig = Textorig.Replace("& FROM", " FROM")
                Textorig = Textorig.Replace("   WHERE", " WHERE")

                ' A semicolon closes the last string literal, so the statement terminator ends up
                ' inside the final quoted piece.
                Textorig = Textorig.Replace(";", ";" & ControlChars.Quote)
                ' Squeezes spaces in two single passes. Four spaces become two after this line and
                ' one after the two-space replace.
                Textorig = Textorig.Replace("   ", " ")
                ' After a space, a quoted piece that starts with a bracket gets a leading comma.
                Textorig = Textorig.Replace(" " & ControlChars.Quote & "[", " " & ControlChars.Quote & ",[")
                Textorig = Textorig.Replace("  ", " ")


                ' The result overwrites the input, so clicking again reprocesses text that is
                ' already converted.
                TextBox1.Text = Textorig
                Label3.Text = "Finalizado, puede copiar el texto"


                ' An exception anywhere above jumps to the Catch, so neither this message nor the
                ' finished status is shown, and Label3 stays at the working text.
                MsgBox("Contenido maquetado para Visual Studio " & vbNewLine & "Ahora puede pegarlo en el IDE. Gracias.", MsgBoxStyle.Information, "SQL Parser")
        Catch
        End Try
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

        TextBox1.Text = TextBox1.Text.Replace(",", vbNewLine & "& " & ControlChars.Quote)
    End Sub

    Private Sub TextBox1_DoubleClick(sender As Object, e As EventArgs) Handles TextBox1.DoubleClick
        ' Double-clicking pastes the clipboard at the caret in place of the usual word selection.
        TextBox1.Paste()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If TextBox1.Text = "" Then
        Else

            If TextBox1.Text <> String.Empty Then
                MsgBox("Copiado", MsgBoxStyle.Information, "INFO SQL PARSER")
                ' The copied text declares sql first. Because VB identifiers are case-insensitive,
                ' both the "SQL=" templates and the "sql =" converter output assign that same
                ' variable.
                Clipboard.SetText("Dim sql as string " & vbNewLine & TextBox1.Text)
            Else
            End If

        End If


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Label3.Text = "Trabajando ..."
        TextBox1.Text = ""
        TextBox1.Text = "SQL= " & ControlChars.Quote & "INSERT INTO " & tabla.Text & " " & ControlChars.Quote & " _" & vbNewLine & vbTab & "& " & ControlChars.Quote
        ' Val returns 0 for non-numeric text, so the loop does not run and only the header is
        ' left. Val("3.7") gives 3.7, which Integer conversion rounds to 4.
        Dim camp As Integer = Val(campos.Text)



        ' Every column except the last ends with a comma and a continuation. The last one closes
        ' the list and adds VALUES. With camp=2 this gives (campo1," _, then campo2)" _, then "
        ' VALUES ('val1','val2')".
        For i = 1 To camp
            If i = camp Then
                If i = 1 Then
                    ' With a single field, the opening and closing parentheses and the single
                    ' value are written in one piece.
                    TextBox1.Text = TextBox1.Text & "(campo" & i & ")" & ControlChars.Quote & " _" & vbNewLine & vbTab & vbTab & "& " & ControlChars.Quote & " VALUES ('val" & i & "')" & ControlChars.Quote
                Else
                    TextBox1.Text = TextBox1.Text & "campo" & i & ")" & ControlChars.Quote & " _" & vbNewLine & vbTab & vbTab & "& " & ControlChars.Quote & " VALUES ("
                    ' Writes one placeholder per field. Only the last one closes the parenthesis
                    ' and the string literal.
                    For i2 = 1 To camp
                        If i2 <> camp Then
                            TextBox1.Text = TextBox1.Text & "'val" & i2 & "',"
                        Else
                            TextBox1.Text = TextBox1.Text & "'val" & i2 & "')" & ControlChars.Quote
                        End If

                    Next

                End If
            Else
                If i = 1 Then
                    ' The first column opens the parenthesis and carries the extra tab indent.
                    TextBox1.Text = TextBox1.Text & vbTab & vbTab & "(campo" & i & "," & ControlChars.Quote & " _" & vbNewLine & vbTab & vbTab & "& " & ControlChars.Quote
                Else
                    TextBox1.Text = TextBox1.Text & "campo" & i & "," & ControlChars.Quote & " _" & vbNewLine & vbTab & vbTab & "& " & ControlChars.Quote
                End If

            End If
        Next
        Label3.Text = "Finalizado, puede copiar el texto"

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LinkLabel1.Text = "Utilidad externa de formateo."
        ' The URL is stored as the LinkData of the first link. The click handler reads it back
        ' from Links(0), so this entry must exist before any click.
        LinkLabel1.Links.Add(0, 40, "http://www.dpriver.com/pp/sqlformat.htm")
    End Sub

    Private Sub LinkLabel1_Click(sender As Object, e As EventArgs) Handles LinkLabel1.Click
        ' Process.Start on a URL hands it to the system's default handler.
        System.Diagnostics.Process.Start(LinkLabel1.Links(0).LinkData.ToString())
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Label3.Text = "Trabajando ..."
            TextBox1.Text = ""
            TextBox1.Text = "SQL= " & ControlChars.Quote & "UPDATE " & tabla.Text & " SET " & ControlChars.Quote & " _" & vbNewLine & "& " & ControlChars.Quote
            Dim camp As Integer = Val(campos.Text)
            ' Same shape as the INSERT template: with camp=2 this gives columna1 = 'valor1'," _,
            ' then & "columna2 = 'valor2'". Only the last column has no comma and no continuation.
            For i = 1 To camp
                If i = camp Then
                    If i = 1 Then
                        TextBox1.Text = TextBox1.Text & "columna" & i & " = 'valor" & i & "'" & ControlChars.Quote
                    Else
                        TextBox1.Text = TextBox1.Text & "columna" & i & " = 'valor" & i & "'" & ControlChars.Quote
                    End If
                Else
                    If i = 1 Then
                        TextBox1.Text = TextBox1.Text & "columna" & i & " = 'valor" & i & "'," & ControlChars.Quote & " _" & vbNewLine & "& " & ControlChars.Quote
                    Else
                        TextBox1.Text = TextBox1.Text & "columna" & i & " = 'valor" & i & "'," & ControlChars.Quote & " _" & vbNewLine & "& " & ControlChars.Quote
                    End If


                End If
            Next
        Catch ex As Exception

        End Try
        ' This runs after the Try, so the finished status is set even when an exception was
        ' swallowed.
        Label3.Text = "Finalizado, puede copiar el texto"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        '*** copy sql text
        TextBox1.Text = TextBox2.Text
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        TextBox1.Text = ""
        ' "-" is the exact value Label3_DoubleClick checks for, so clearing is what enables
        ' loading the long query.
        Label3.Text = "-"
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TextBox1.Text = "UPDATE tabla SET campo1 = REPLACE(campo1, 'elvalor', 'ennuevovalor') WHERE campo LIKE '%valor%';"

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        TextBox1.Text = "SELECT l.comuna, p.provincia, r.region FROM localidad l INNER JOIN Provincias p ON l.idprovincia= p.idprovincia INNER JOIN Regiones r ON r.IdRegion = p.IdRegion;"

    End Sub

    ''' <summary>
    ''' Sample statement with a variable and CASE inside WHERE, GROUP BY and ORDER BY. It is built
    ''' with the same &amp; and _ layout that the converter produces.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TextBox1.Text = "DECLARE @i int = 1;SELECT nombre, " & " primeraletra = MAX(CASE WHEN nombre LIKE N’S%’ THEN 'Comienza con S' ELSE 'No comienza con S' END) " & "FROM sys.databases " & _
                      "WHERE CASE @i WHEN 1 THEN nombre " & _
                        "ELSE recovery_model_desc " & _
                      "END = CASE @i WHEN 2 THEN recovery_model_desc " & _
                                "WHEN 5 THEN nombre ELSE 'alguna constante' End " & _
                      "GROUP BY CASE @i WHEN 2 THEN nombre ELSE REVERSE(nombre) END " & _
                      "ORDER BY CASE WHEN database_id < 5 THEN database_id END;"

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        TextBox1.Text = "SELECT ID, Cantidad, CASE WHEN Cantidad > 30 THEN 'La cantidad es mayor de 30' " & _
                        "WHEN Cantidad = 30 THEN 'La cantidad es igual a 30' " & _
                        "ELSE 'La cantidad es menor que 30' " & _
                        "END AS TextoCantidad " & _
                        "FROM Tabla1;"

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        TextBox1.Text = "SELECT CASE WHEN Salario >=80000 AND Salario <=100000 THEN 'Director' " & _
                            "WHEN Salario >=50000 AND Salario <80000 THEN 'Consultor' " & _
                            "Else 'Director' " & _
                            "END AS Cargo,Min(Salario) as SalarioMinimo ,Max(Salario) as SalarioMaximo " & _
                            "FROM Empleados " & _
                            "GROUP BY CASE WHEN Salario >=80000 AND Salario <=100000 THEN 'Director' " & _
                            "WHEN Salario >=50000 AND Salario <80000 THEN 'Consultor' ELSE 'Director' " & _
                            "END;"

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Keeps the button caption matched to whether TextBox3 is shown.
        If TextBox3.Visible = False Then
            TextBox3.Visible = True
            Button12.Text = "Cerrar ventana procedimiento Almacenado"
        Else
            TextBox3.Visible = False
            Button12.Text = "Abrir ventana del Procedimiento Almacenado"
        End If


    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        TextBox1.Text = "DELETE TOP(1) FROM tabla1 WHERE nombre = 'Juan';"
    End Sub

    Private Sub Button11_MouseClick(sender As Object, e As MouseEventArgs) Handles Button11.MouseClick

    End Sub

    Private Sub Label3_DoubleClick(sender As Object, e As EventArgs) Handles Label3.DoubleClick
        ' Only reacts when Label3 reads "-", the value the clear button sets. After any other
        ' handler has run, double-clicking does nothing.
        If Label3.Text = "-" Then
            Dim sqltext As String = ""
            ' cteFecha subtracts d1max from the delivery date. When datepart(dw) of the result is
            ' 7 it moves back two days, and when it is 6 it moves back one.
            sqltext += "WITH cteFecha (id,FechaEnvio) AS "
            sqltext += " (SELECT  ppcte.id,CASE WHEN datepart(dw,cast((ppcte.fentrega-c.d1max) as datetime))=7 THEN cast((ppcte.fentrega-c.d1max)-2 as datetime) "
            sqltext += " ELSE CASE WHEN datepart(dw,cast((ppcte.fentrega-c.d1max) as datetime))=6 THEN cast((ppcte.fentrega-c.d1max)-1 as datetime)"
            sqltext += " ELSE cast((ppcte.fentrega-c.d1max) as datetime) END END as Fechaenvio"
            sqltext += " FROM pedidospendlist as ppcte "
            sqltext += " INNER JOIN clientes c on ppcte.codcli=c.CODIGO"
            sqltext += " WHERE ppcte.pendialba<>0),"


            ' cteResto labels each pending line. EN STOCK applies when stock covers pendialba.
            ' Otherwise the sec/op of the route applies if its quantity minus stock covers it, and
            ' SIN PROVISIONES applies when neither does. HAVING keeps the unfinished route row
            ' with the highest porciento.
            sqltext += " cteResto(id,Estado,ruta,CantWip,porciento) AS "
            sqltext += " (SELECT  ppcte.id,CASE WHEN e.stocktotal >= ppcte.pendialba THEN 'EN STOCK' ELSE CASE WHEN (r.cantidad-e.stocktotal)>=ppcte.pendialba THEN CAST(r.sec + '/' + r.op AS VARCHAR) "
            sqltext += " ELSE 'SIN PROVISIONES' END END AS Estado, "
            sqltext += " CASE WHEN e.stocktotal >= ppcte.pendialba THEN '' ELSE CASE WHEN (r.cantidad-e.stocktotal)>=ppcte.pendialba THEN r.ruta ELSE 'SIN RUTA' END END AS Ruta, "
            sqltext += " CASE WHEN e.stocktotal >= ppcte.pendialba THEN ''  ELSE CASE WHEN (r.cantidad-e.stocktotal)>=ppcte.pendialba THEN r.cantidad ELSE '' END END AS CantWIP, "
            sqltext += " CASE WHEN e.stocktotal >= ppcte.pendialba THEN 0 ELSE CASE WHEN (r.cantidad-e.stocktotal)>=ppcte.pendialba THEN (SELECT DISTINCT MAX(porciento) FROM rutas_wip WHERE carpeta=ppcte.carpeta AND "
            sqltext += " acabada<>'S') "
            sqltext += " ELSE '' END END AS porciento "
            sqltext += " FROM pedidospendlist as ppcte "
            sqltext += " INNER JOIN empaquetado AS e ON ppcte.carpeta=e.carpeta "
            sqltext += " INNER JOIN rutas_wip AS r ON ppcte.carpeta=r.carpeta "
            sqltext += " WHERE r.acabada<>'S' "
            sqltext += " GROUP BY ppcte.carpeta,e.stocktotal,r.porciento,ppcte.pendialba,r.cantidad,ppcte.id,r.sec,r.op,r.ruta "
            sqltext += " HAVING r.porciento=(SELECT DISTINCT MAX(porciento) FROM rutas_wip WHERE carpeta=ppcte.carpeta AND acabada<>'S')) "

            sqltext += " SELECT DISTINCT pp.id,pp.npedido AS Pedido,pp.posicion AS Pos,pp.codcli AS Cod,pp.cliente AS Ciente,pp.programa AS Programa,pp.motivo AS Motivo, pp.carpeta,pp.codpieza AS 'P/N',cp.descripcion "
            sqltext += " AS Designación , pp.cantidad AS QTY, pp.pendialba AS 'QTY PNT',e.stocktotal AS Stock , "
            sqltext += " cteFecha.Fechaenvio, "
            sqltext += " c.d1max,pp.olasignada AS 'OL.Asignada', "
            sqltext += " cteResto.Estado, "
            sqltext += " cteResto.CantWip, "
            sqltext += " cteResto.Ruta, "
            sqltext += " cteResto.porciento "
            sqltext += " FROM pedidospendlist AS pp "
            sqltext += " INNER JOIN empaquetado AS e ON pp.carpeta=e.carpeta  "
            sqltext += " INNER JOIN rutas_wip AS r ON pp.carpeta=r.carpeta "
            sqltext += " INNER JOIN carpetas AS cp ON pp.carpeta=cp.carpeta "
            sqltext += " INNER JOIN clientes AS c ON pp.codcli=c.CODIGO "
            sqltext += " INNER JOIN cteFecha ON pp.id=cteFecha.id "
            sqltext += " INNER JOIN cteResto ON pp.id=cteResto.id "

            ' Today is joined into the text in the current culture's date format, so the server
            ' must parse that format. With both bounds equal, only rows whose FechaEnvio equals
            ' today's date pass.
            sqltext += " WHERE pp.pendialba<>0 and r.acabada<>'S' AND FechaEnvio>='" & Today & "' AND FechaEnvio<='" & Today & "' "

            sqltext += " GROUP BY Fechaenvio,pp.carpeta,pp.npedido,pp.posicion,pp.cantidad,pp.pendialba,e.stocktotal,Estado,r.pasos,r.sec,r.op,cteResto.CantWip,cteResto.ruta,cteResto.porciento, "
            sqltext += " pp.codcli,pp.cliente,pp.programa,pp.motivo,pp.codpieza,c.d1max,cp.descripcion,pp.olasignada,pp.id "
            sqltext += " ORDER BY Fechaenvio asc,pp.npedido,Pos asc ,Estado asc,e.stocktotal desc;"

            ' Replaces the working buffer with the full query, ready for conversion or copying.
            TextBox1.Text = sqltext

        Else

        End If


    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
    End Sub
End Class
