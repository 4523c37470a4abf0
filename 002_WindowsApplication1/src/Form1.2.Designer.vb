Partial Class Form1
    Inherits System.Windows.Forms.Form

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

End Class
