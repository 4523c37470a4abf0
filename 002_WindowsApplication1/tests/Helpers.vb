Imports System.Reflection
Imports WindowsApplication1

' The forms live on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: the default instances that the program starts,
''' shown, with its dialogs answered and what it speaks read from the speech stand-in's output.
''' </summary>
Module Helpers
    ReadOnly Forms As Object = WindowsApplication1.My.MyProject.Forms

    ''' <summary>Closes and disposes every window of the program.</summary>
    Sub CerrarVentanas()
        ' The tray icon is taken down first: Mono's finalizer of a tray icon still up crashes at exit.
        For Each principal In Application.OpenForms.OfType(Of Form1)().ToList()
            principal.NFI.Visible = False
        Next
        For Each nombre In {"Completa", "Flotante", "mini", "Form3", "Form4", "FImagenes", "Form1"}
            CallByName(Forms, nombre, CallType.Set, New Object() {Nothing})
        Next
        ' Default instances belong to the thread that made them; a test may run on another one.
        ' Only the program's own windows: they dispose the tray icon's windows themselves.
        For Each abierta In Application.OpenForms.Cast(Of Form)().Where(Function(v) v.GetType().Assembly Is GetType(Form1).Assembly).ToList()
            abierta.Dispose()
        Next
    End Sub

    ''' <summary>A fresh, shown start form; the other windows start afresh too.</summary>
    Function ShownForm1() As Form1
        CerrarVentanas()
        ' The pointer stays off the window, whose MouseEnter rewrites the status line.
        Cursor.Position = New Point(0, 0)
        Dim f As Form1 = CallByName(Forms, "Form1", CallType.Get)
        ' The first term is spoken as the window starts.
        Spoken(Sub() f.Show(), 1)
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The default instance of one of the program's other windows.</summary>
    Function Ventana(nombre As String) As Form
        Return CallByName(Forms, nombre, CallType.Get)
    End Function

    ''' <summary>
    ''' Runs the action and answers each dialog it opens: message boxes are closed and their texts
    ''' returned; an input box or an open-file dialog gets the answer, or is cancelled without one.
    ''' </summary>
    Function Dialogs(action As Action, Optional answer As String = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms
                                        Select Case box.GetType().Name
                                            Case "MessageBoxForm"
                                                texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                                                box.Close()
                                            Case "Form", "DialogForm"
                                                If answer Is Nothing Then
                                                    box.CancelButton.PerformClick()
                                                Else
                                                    Dim entry = box.Controls.OfType(Of TextBox)().Cast(Of Control)().Concat(
                                                        box.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("*"))).First()
                                                    entry.Text = answer
                                                    box.AcceptButton.PerformClick()
                                                End If
                                            Case Else
                                                Continue For
                                        End Select
                                        Exit For
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return texts
    End Function

    ''' <summary>Runs the action and returns what the speech stand-in was asked to say.</summary>
    Function Spoken(action As Action, expected As Integer) As List(Of String)
        Dim salida As New IO.StringWriter
        Dim anterior = Console.Out
        Console.SetOut(IO.TextWriter.Synchronized(salida))
        Try
            action()
            Dim limite = Date.Now.AddSeconds(10)
            Do While Lineas(salida).Count < expected AndAlso Date.Now < limite
                Threading.Thread.Sleep(20)
            Loop
            Threading.Thread.Sleep(200)
        Finally
            Console.SetOut(anterior)
        End Try
        Return Lineas(salida)
    End Function

    Private Function Lineas(salida As IO.StringWriter) As List(Of String)
        Return salida.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("SAPI.spvoice: ")).Select(Function(l) l.Substring(14).TrimEnd(vbCr)).ToList()
    End Function

    Private Declare Function dup Lib "libc" (descriptor As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (descriptor As Integer, destino As Integer) As Integer
    Private Declare Function open Lib "libc" (ruta As String, flags As Integer) As Integer
    Private Declare Function close Lib "libc" (descriptor As Integer) As Integer

    ''' <summary>
    ''' Runs the action and returns the lines that the programs it starts (the stand-ins on PATH)
    ''' write on the standard output they take over from this process.
    ''' </summary>
    Function Ejecutado(action As Action, expected As Integer) As String()
        Dim archivo = IO.Path.GetTempFileName()
        Dim anterior = dup(1)
        Dim destino = open(archivo, 1)
        dup2(destino, 1)
        Try
            action()
            Dim limite = Date.Now.AddSeconds(10)
            Do While IO.File.ReadAllLines(archivo).Length < expected AndAlso Date.Now < limite
                Threading.Thread.Sleep(20)
            Loop
            Threading.Thread.Sleep(200)
        Finally
            dup2(anterior, 1)
            close(anterior)
            close(destino)
        End Try
        Ejecutado = IO.File.ReadAllLines(archivo)
        IO.File.Delete(archivo)
    End Function

    ''' <summary>Raises a control's event (MouseEnter, Scroll, Tick ...) through its protected On method.</summary>
    Sub Raise(target As Object, eventName As String)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>A word list beside the program, line by line.</summary>
    Function Lista(nombre As String) As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(Application.StartupPath, nombre))
    End Function

    ''' <summary>A term as the main window shows it with the answer: both halves, one a line.</summary>
    Function Mostrado(linea As String) As String
        Return linea.Replace("|", vbNewLine)
    End Function
End Module

''' <summary>Each test leaves no window of the program behind.</summary>
Public MustInherit Class PruebaDeVentanas
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarVentanas()
    End Sub
End Class
