<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is declared Friend WithEvents, so other code in the same assembly can reach it,
    ''' and any handler declared with a Handles clause on a field is attached whenever the field is
    ''' assigned. Assigning a new instance moves those handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Acerca As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the thread that owns the form, so its handler can
    ''' update the labels and picture boxes directly without Invoke. Ticks do not overlap, because
    ''' each one waits for the message loop.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A NotifyIcon shows an icon in the system tray only while its Visible property is True. The
    ''' icon can outlive a hidden form, so it is released through the components container when the
    ''' form is disposed.
    ''' </summary>
    Friend WithEvents NFI As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents estado As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal clamped to the Minimum and Maximum set on the control.
    ''' Setting a value outside that range throws ArgumentOutOfRangeException instead of clamping.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SobreMíToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebDelAutorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents activarsonido As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents supervicencia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chungo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Palabrasdificiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cargando As System.Windows.Forms.PictureBox
    Friend WithEvents verbos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents regulares As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents propios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColaboraConElProyectoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Compuestos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents modoturbo As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents vivienda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Salud As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ira As System.Windows.Forms.Button
    Friend WithEvents ocultaringles As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TRestante As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a second, independent Windows Forms timer with its own Interval and Enabled state.
    ''' Starting or stopping one timer does not affect the other, though both tick on the same UI
    ''' thread.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tminrestante As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegundaOracion As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to a control's ContextMenuStrip property
    ''' or shown explicitly. Declaring it here does not attach it to anything.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SiguienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PronunciarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TrucosYConsideracionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditarModoActualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents BuscadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HistorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscucharRadioEnInglésToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnviaTusFicherosDePalabrasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnviaTusFicherosDePalabrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Maleatorio As System.Windows.Forms.CheckBox
    Friend WithEvents Mglobo As System.Windows.Forms.CheckBox
    Friend WithEvents aportaciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Animales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents alimentos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents adultos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents transporte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cocina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Deportes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ropa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents delautor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Plantas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Utensilios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TrackBar.Value stays within Minimum and Maximum. Setting it outside that range throws
    ''' ArgumentOutOfRangeException, so any code that derives a value for it must keep to those
    ''' bounds.
    ''' </summary>
    Friend WithEvents mturbo As System.Windows.Forms.TrackBar
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Autor As System.Windows.Forms.PictureBox
    Friend WithEvents Gracias As System.Windows.Forms.Label
    Friend WithEvents Mostrarsolucion As System.Windows.Forms.CheckBox
    Friend WithEvents parada As System.Windows.Forms.Button
    Friend WithEvents Hogar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Iniciarenwindows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BorrarModoAdultoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ciencia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Urbano As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents invertir As System.Windows.Forms.CheckBox
    Friend WithEvents Expresiones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents calendario As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents naturaleza As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ocio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents personas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sociedad As System.Windows.Forms.ToolStripMenuItem

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this form and keep their values
    ''' between event handlers. A Thread object can be started only once, so each run needs a new
    ''' Thread assigned here. Code that runs on such a thread must use Invoke or BeginInvoke to
    ''' touch any control above, because Windows Forms controls belong to the thread that created
    ''' them.
    ''' </summary>
    Dim trd As System.Threading.Thread
    ''' <summary>
    ''' This is a second thread reference, independent of trd. Starting one does not start, wait for
    ''' or stop the other.
    ''' </summary>
    Dim pcast As System.Threading.Thread
    ''' <summary>
    ''' Bounds 0 To 20 give 21 slots, so indices 0 through 20 are valid. For example, index 20 is
    ''' the last slot, and reading index 21 throws IndexOutOfRangeException. Every slot starts as
    ''' Nothing until it is assigned.
    ''' </summary>
    Dim direccionweb(0 To 20) As String
    Dim archivo As String
    Dim frase As String
    ''' <summary>
    ''' Bounds 0 To 2 give three entries, indices 0, 1 and 2, each Nothing until it is set.
    ''' </summary>
    Dim phrase(0 To 2) As String
    ''' <summary>
    ''' Integer fields start at 0 and are shared by every handler on this form instance. A count
    ''' kept here therefore carries over from one event to the next until it is reset explicitly.
    ''' </summary>
    Dim arranque, total As Integer
    Dim gestado As String
    ''' <summary>
    ''' These counters also start at 0. Used as a position within a total, a value of 0 fits
    ''' zero-based indexing, whereas a count of 0 for the total means nothing is loaded yet.
    ''' </summary>
    Dim lineastotales, elementoActual, ElementosTotales As Integer
    ''' <summary>
    ''' Both strings start as Nothing. The Visual Basic = operator treats Nothing as equal to "", so
    ''' comparing a new text against an unset previous value with = behaves as if the previous text
    ''' were empty.
    ''' </summary>
    Dim Tanterior, Tanterioreningles As String
    ''' <summary>
    ''' This field holds a string that persists between events. It stays Nothing until some handler
    ''' assigns it.
    ''' </summary>
    Dim Textoparaelclick As String

    ''' <summary>
    ''' The control fields above remain Nothing until InitializeComponent creates and assigns them.
    ''' Any code that touches a control must therefore run after this call, which includes code
    ''' added to this constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base Form.Dispose runs even if disposing the contained
        ' components throws. Without it, the window handle and the base resources would not be
        ' released on that failure.
        Try
            ' When disposing is False, the call comes from finalization, and managed objects such
            ' as the component container must not be touched. The container may also be Nothing
            ' when no component on the form required one, so both conditions are checked before it
            ' is used.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container releases every component added to it, such as timers and
                ' tray icons. Components never added to the container are not released here.
                components.Dispose()
            End If
        Finally
            ' The base class disposes the form's child controls and window handle. It receives the
            ' same disposing flag so that it can choose the same managed or finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
