Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.estado = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Acerca = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreMíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarModoAdultoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebDelAutorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColaboraConElProyectoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Iniciarenwindows = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.propios = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.regulares = New System.Windows.Forms.ToolStripMenuItem()
        Me.verbos = New System.Windows.Forms.ToolStripMenuItem()
        Me.Compuestos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.aportaciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.Animales = New System.Windows.Forms.ToolStripMenuItem()
        Me.alimentos = New System.Windows.Forms.ToolStripMenuItem()
        Me.transporte = New System.Windows.Forms.ToolStripMenuItem()
        Me.cocina = New System.Windows.Forms.ToolStripMenuItem()
        Me.Deportes = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ropa = New System.Windows.Forms.ToolStripMenuItem()
        Me.Plantas = New System.Windows.Forms.ToolStripMenuItem()
        Me.Utensilios = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hogar = New System.Windows.Forms.ToolStripMenuItem()
        Me.delautor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ciencia = New System.Windows.Forms.ToolStripMenuItem()
        Me.Urbano = New System.Windows.Forms.ToolStripMenuItem()
        Me.calendario = New System.Windows.Forms.ToolStripMenuItem()
        Me.naturaleza = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ocio = New System.Windows.Forms.ToolStripMenuItem()
        Me.personas = New System.Windows.Forms.ToolStripMenuItem()
        Me.Salud = New System.Windows.Forms.ToolStripMenuItem()
        Me.sociedad = New System.Windows.Forms.ToolStripMenuItem()
        Me.vivienda = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.adultos = New System.Windows.Forms.ToolStripMenuItem()
        Me.Palabrasdificiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.supervicencia = New System.Windows.Forms.ToolStripMenuItem()
        Me.chungo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Expresiones = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditarModoActualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.TrucosYConsideracionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NFI = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SiguienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PronunciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuscadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscucharRadioEnInglésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.activarsonido = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.modoturbo = New System.Windows.Forms.CheckBox()
        Me.Maleatorio = New System.Windows.Forms.CheckBox()
        Me.Mglobo = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.mturbo = New System.Windows.Forms.TrackBar()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Gracias = New System.Windows.Forms.Label()
        Me.Mostrarsolucion = New System.Windows.Forms.CheckBox()
        Me.parada = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.invertir = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ira = New System.Windows.Forms.Button()
        Me.ocultaringles = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TRestante = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tminrestante = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SegundaOracion = New System.Windows.Forms.CheckBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.cargando = New System.Windows.Forms.PictureBox()
        Me.Autor = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mturbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cargando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Autor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(455, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Método ÚNICO por repetición para aprender Inglés"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.estado})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 257)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(704, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'estado
        '
        Me.estado.Name = "estado"
        Me.estado.Size = New System.Drawing.Size(12, 17)
        Me.estado.Text = "-"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Acerca, Me.ToolStripMenuItem4, Me.ToolStripMenuItem3, Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem7, Me.ToolStripMenuItem13, Me.ToolStripMenuItem12, Me.ToolStripMenuItem6, Me.ToolStripMenuItem1, Me.ToolStripMenuItem16, Me.ToolStripMenuItem15})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(704, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Acerca
        '
        Me.Acerca.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SobreMíToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem14, Me.ToolStripSeparator12, Me.ToolStripMenuItem10, Me.BorrarModoAdultoToolStripMenuItem, Me.ToolStripSeparator5, Me.WebDelAutorToolStripMenuItem, Me.ColaboraConElProyectoToolStripMenuItem, Me.ToolStripSeparator2, Me.EnviaTusFicherosDePalabrasToolStripMenuItem, Me.DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem, Me.ToolStripSeparator3, Me.Iniciarenwindows})
        Me.Acerca.Image = My.Resources.Resources.icono_inicio
        Me.Acerca.Name = "Acerca"
        Me.Acerca.Size = New System.Drawing.Size(81, 20)
        Me.Acerca.Text = "Principal"
        '
        'SobreMíToolStripMenuItem
        '
        Me.SobreMíToolStripMenuItem.Image = My.Resources.Resources.info_icon1
        Me.SobreMíToolStripMenuItem.Name = "SobreMíToolStripMenuItem"
        Me.SobreMíToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.SobreMíToolStripMenuItem.Text = "Sobre RememberME- versión 3.6 v"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(297, 6)
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.google_play
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(300, 22)
        Me.ToolStripMenuItem14.Text = "RememberMe para Android en GooglePlay"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(297, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = My.Resources.Resources.herramientas
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(300, 22)
        Me.ToolStripMenuItem10.Text = "Informa de un error (Feedback)"
        '
        'BorrarModoAdultoToolStripMenuItem
        '
        Me.BorrarModoAdultoToolStripMenuItem.Image = My.Resources.Resources.herramientas
        Me.BorrarModoAdultoToolStripMenuItem.Name = "BorrarModoAdultoToolStripMenuItem"
        Me.BorrarModoAdultoToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.BorrarModoAdultoToolStripMenuItem.Text = "Borrar el Modo Inglés para Adultos ..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(297, 6)
        '
        'WebDelAutorToolStripMenuItem
        '
        Me.WebDelAutorToolStripMenuItem.Image = My.Resources.Resources.autor
        Me.WebDelAutorToolStripMenuItem.Name = "WebDelAutorToolStripMenuItem"
        Me.WebDelAutorToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.WebDelAutorToolStripMenuItem.Text = "Web del autor - Juan Ejemplo"
        '
        'ColaboraConElProyectoToolStripMenuItem
        '
        Me.ColaboraConElProyectoToolStripMenuItem.Image = My.Resources.Resources.icon_paypal
        Me.ColaboraConElProyectoToolStripMenuItem.Name = "ColaboraConElProyectoToolStripMenuItem"
        Me.ColaboraConElProyectoToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.ColaboraConElProyectoToolStripMenuItem.Text = "Colabora con el proyecto (Paypal seguro)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(297, 6)
        '
        'EnviaTusFicherosDePalabrasToolStripMenuItem
        '
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem.Image = My.Resources.Resources.flecha_verde
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem.Name = "EnviaTusFicherosDePalabrasToolStripMenuItem"
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem.Text = "Envia tus ficheros de palabras ..."
        '
        'DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem
        '
        Me.DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem.Image = My.Resources.Resources.flecha_roja
        Me.DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem.Name = "DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem"
        Me.DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.DescargaUnaAportaciónDeUnUsuarioToolStripMenuItem.Text = "Descargar una aportación de un usuario ..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(297, 6)
        '
        'Iniciarenwindows
        '
        Me.Iniciarenwindows.Image = My.Resources.Resources.load
        Me.Iniciarenwindows.Name = "Iniciarenwindows"
        Me.Iniciarenwindows.Size = New System.Drawing.Size(300, 22)
        Me.Iniciarenwindows.Text = "Ejecutar al  iniciar Windows /desactivado"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripMenuItem4.Text = "|"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.propios, Me.ToolStripMenuItem9, Me.ToolStripSeparator10, Me.regulares, Me.verbos, Me.Compuestos, Me.ToolStripSeparator8, Me.aportaciones, Me.Palabrasdificiles, Me.ToolStripSeparator7, Me.supervicencia, Me.chungo, Me.ToolStripSeparator6, Me.Expresiones, Me.ToolStripSeparator9, Me.ToolStripMenuItem11, Me.ToolStripSeparator13, Me.EditarModoActualToolStripMenuItem})
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.flag1
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(67, 20)
        Me.ToolStripMenuItem3.Text = "Modo"
        '
        'propios
        '
        Me.propios.Image = My.Resources.Resources.h_destacadas
        Me.propios.Name = "propios"
        Me.propios.Size = New System.Drawing.Size(341, 22)
        Me.propios.Text = "Frases/palabras personales -crea tus términos."
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.save
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(341, 22)
        Me.ToolStripMenuItem9.Text = "Abrir mis palabras/frases personales ..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(338, 6)
        '
        'regulares
        '
        Me.regulares.Name = "regulares"
        Me.regulares.Size = New System.Drawing.Size(341, 22)
        Me.regulares.Text = "Verbos regulares"
        '
        'verbos
        '
        Me.verbos.Name = "verbos"
        Me.verbos.Size = New System.Drawing.Size(341, 22)
        Me.verbos.Text = "Verbos irregulares"
        '
        'Compuestos
        '
        Me.Compuestos.Name = "Compuestos"
        Me.Compuestos.Size = New System.Drawing.Size(341, 22)
        Me.Compuestos.Text = "Verbos compuestos (más de 350)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(338, 6)
        '
        'aportaciones
        '
        Me.aportaciones.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Animales, Me.alimentos, Me.transporte, Me.cocina, Me.Deportes, Me.Ropa, Me.Plantas, Me.Utensilios, Me.Hogar, Me.delautor, Me.ciencia, Me.Urbano, Me.calendario, Me.naturaleza, Me.Ocio, Me.personas, Me.Salud, Me.sociedad, Me.vivienda, Me.ToolStripSeparator4, Me.adultos})
        Me.aportaciones.Image = My.Resources.Resources.autor
        Me.aportaciones.Name = "aportaciones"
        Me.aportaciones.Size = New System.Drawing.Size(341, 22)
        Me.aportaciones.Text = "Por temas (aportaciones incorporadas de usuarios)"
        '
        'Animales
        '
        Me.Animales.Name = "Animales"
        Me.Animales.Size = New System.Drawing.Size(173, 22)
        Me.Animales.Text = "Animales"
        '
        'alimentos
        '
        Me.alimentos.Name = "alimentos"
        Me.alimentos.Size = New System.Drawing.Size(173, 22)
        Me.alimentos.Text = "Alimentos"
        '
        'transporte
        '
        Me.transporte.Name = "transporte"
        Me.transporte.Size = New System.Drawing.Size(173, 22)
        Me.transporte.Text = "Transporte"
        '
        'cocina
        '
        Me.cocina.Name = "cocina"
        Me.cocina.Size = New System.Drawing.Size(173, 22)
        Me.cocina.Text = "Cocina"
        '
        'Deportes
        '
        Me.Deportes.Name = "Deportes"
        Me.Deportes.Size = New System.Drawing.Size(173, 22)
        Me.Deportes.Text = "Deportes"
        '
        'Ropa
        '
        Me.Ropa.Name = "Ropa"
        Me.Ropa.Size = New System.Drawing.Size(173, 22)
        Me.Ropa.Text = "Ropa"
        '
        'Plantas
        '
        Me.Plantas.Name = "Plantas"
        Me.Plantas.Size = New System.Drawing.Size(173, 22)
        Me.Plantas.Text = "Plantas"
        '
        'Utensilios
        '
        Me.Utensilios.Name = "Utensilios"
        Me.Utensilios.Size = New System.Drawing.Size(173, 22)
        Me.Utensilios.Text = "Utensilios"
        '
        'Hogar
        '
        Me.Hogar.Name = "Hogar"
        Me.Hogar.Size = New System.Drawing.Size(173, 22)
        Me.Hogar.Text = "Hogar"
        '
        'delautor
        '
        Me.delautor.Name = "delautor"
        Me.delautor.Size = New System.Drawing.Size(173, 22)
        Me.delautor.Text = "Del autor"
        '
        'ciencia
        '
        Me.ciencia.Name = "ciencia"
        Me.ciencia.Size = New System.Drawing.Size(173, 22)
        Me.ciencia.Text = "Ciencia"
        '
        'Urbano
        '
        Me.Urbano.Name = "Urbano"
        Me.Urbano.Size = New System.Drawing.Size(173, 22)
        Me.Urbano.Text = "Urbano"
        '
        'calendario
        '
        Me.calendario.Name = "calendario"
        Me.calendario.Size = New System.Drawing.Size(173, 22)
        Me.calendario.Text = "Calendario"
        '
        'naturaleza
        '
        Me.naturaleza.Name = "naturaleza"
        Me.naturaleza.Size = New System.Drawing.Size(173, 22)
        Me.naturaleza.Text = "Naturaleza"
        '
        'Ocio
        '
        Me.Ocio.Name = "Ocio"
        Me.Ocio.Size = New System.Drawing.Size(173, 22)
        Me.Ocio.Text = "Ocio-Pasatiempos"
        '
        'personas
        '
        Me.personas.Name = "personas"
        Me.personas.Size = New System.Drawing.Size(173, 22)
        Me.personas.Text = "Personas"
        '
        'Salud
        '
        Me.Salud.Name = "Salud"
        Me.Salud.Size = New System.Drawing.Size(173, 22)
        Me.Salud.Text = "Salud"
        '
        'sociedad
        '
        Me.sociedad.Name = "sociedad"
        Me.sociedad.Size = New System.Drawing.Size(173, 22)
        Me.sociedad.Text = "Sociedad"
        '
        'vivienda
        '
        Me.vivienda.Name = "vivienda"
        Me.vivienda.Size = New System.Drawing.Size(173, 22)
        Me.vivienda.Text = "Vivienda"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(170, 6)
        '
        'adultos
        '
        Me.adultos.Image = My.Resources.Resources.publish
        Me.adultos.Name = "adultos"
        Me.adultos.Size = New System.Drawing.Size(173, 22)
        Me.adultos.Text = "Inglés para adultos"
        '
        'Palabrasdificiles
        '
        Me.Palabrasdificiles.Name = "Palabrasdificiles"
        Me.Palabrasdificiles.Size = New System.Drawing.Size(341, 22)
        Me.Palabrasdificiles.Text = "Palabras/vocabulario"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(338, 6)
        '
        'supervicencia
        '
        Me.supervicencia.Name = "supervicencia"
        Me.supervicencia.Size = New System.Drawing.Size(341, 22)
        Me.supervicencia.Text = "Frases sencillas o de uso común"
        '
        'chungo
        '
        Me.chungo.Checked = True
        Me.chungo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chungo.Name = "chungo"
        Me.chungo.Size = New System.Drawing.Size(341, 22)
        Me.chungo.Text = "Frases complejas/dichos/refranes"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(338, 6)
        '
        'Expresiones
        '
        Me.Expresiones.Name = "Expresiones"
        Me.Expresiones.Size = New System.Drawing.Size(341, 22)
        Me.Expresiones.Text = "Expresiones "
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(338, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.libro
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(341, 22)
        Me.ToolStripMenuItem11.Text = "Cargar diccionario externo de un usuario ..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(338, 6)
        '
        'EditarModoActualToolStripMenuItem
        '
        Me.EditarModoActualToolStripMenuItem.Image = My.Resources.Resources.herramientas1
        Me.EditarModoActualToolStripMenuItem.Name = "EditarModoActualToolStripMenuItem"
        Me.EditarModoActualToolStripMenuItem.Size = New System.Drawing.Size(341, 22)
        Me.EditarModoActualToolStripMenuItem.Text = "Editar el Modo Actual - TXT en formato Unicode."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripMenuItem2.Text = "|"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.nuevo_sitio
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripMenuItem5.Text = "Historial"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripMenuItem8.Text = "|"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = My.Resources.Resources.L_tpalentino
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(87, 20)
        Me.ToolStripMenuItem7.Text = "Traductor"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripMenuItem13.Text = "|"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = My.Resources.Resources.publish
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(84, 20)
        Me.ToolStripMenuItem12.Text = "Buscador"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripMenuItem6.Text = "|"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.actualizar
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(90, 20)
        Me.ToolStripMenuItem1.Text = "Actualizar "
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripMenuItem16.Text = "|"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercToolStripMenuItem, Me.ToolStripSeparator17, Me.TrucosYConsideracionesToolStripMenuItem})
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.Ayuda1
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(69, 20)
        Me.ToolStripMenuItem15.Text = "Ayuda"
        '
        'AcercToolStripMenuItem
        '
        Me.AcercToolStripMenuItem.Image = My.Resources.Resources.info_icon1
        Me.AcercToolStripMenuItem.Name = "AcercToolStripMenuItem"
        Me.AcercToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AcercToolStripMenuItem.Text = "Acerca de ..."
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(206, 6)
        '
        'TrucosYConsideracionesToolStripMenuItem
        '
        Me.TrucosYConsideracionesToolStripMenuItem.Image = My.Resources.Resources.nuevo_sitio1
        Me.TrucosYConsideracionesToolStripMenuItem.Name = "TrucosYConsideracionesToolStripMenuItem"
        Me.TrucosYConsideracionesToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.TrucosYConsideracionesToolStripMenuItem.Text = "Trucos y Consideraciones"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'NFI
        '
        Me.NFI.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NFI.Icon = CType(resources.GetObject("NFI.Icon"), System.Drawing.Icon)
        Me.NFI.Text = "Remember-ME"
        Me.NFI.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17, Me.ToolStripSeparator11, Me.SiguienteToolStripMenuItem, Me.PronunciarToolStripMenuItem, Me.ToolStripSeparator14, Me.ToolStripMenuItem19, Me.ToolStripSeparator16, Me.ToolStripMenuItem18, Me.ToolStripSeparator15, Me.BuscadorToolStripMenuItem, Me.HistorialToolStripMenuItem, Me.UtilidadesToolStripMenuItem, Me.ToolStripSeparator18, Me.SalidaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(229, 232)
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Image = My.Resources.Resources.autor
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem17.Text = "RememberME -  3.6v"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(225, 6)
        '
        'SiguienteToolStripMenuItem
        '
        Me.SiguienteToolStripMenuItem.Image = My.Resources.Resources.next_green
        Me.SiguienteToolStripMenuItem.Name = "SiguienteToolStripMenuItem"
        Me.SiguienteToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.SiguienteToolStripMenuItem.Text = "Siguiente >"
        '
        'PronunciarToolStripMenuItem
        '
        Me.PronunciarToolStripMenuItem.Image = My.Resources.Resources.start
        Me.PronunciarToolStripMenuItem.Name = "PronunciarToolStripMenuItem"
        Me.PronunciarToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.PronunciarToolStripMenuItem.Text = "Pronunciar"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(225, 6)
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = My.Resources.Resources.load
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem19.Text = "Abrir al iniciar Windows"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(225, 6)
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Image = My.Resources.Resources.L_tpalentino
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem18.Text = "Traductor T-Palentino (PDFs)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(225, 6)
        '
        'BuscadorToolStripMenuItem
        '
        Me.BuscadorToolStripMenuItem.Image = My.Resources.Resources.publish
        Me.BuscadorToolStripMenuItem.Name = "BuscadorToolStripMenuItem"
        Me.BuscadorToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.BuscadorToolStripMenuItem.Text = "Buscador"
        '
        'HistorialToolStripMenuItem
        '
        Me.HistorialToolStripMenuItem.Image = My.Resources.Resources.nuevo_sitio
        Me.HistorialToolStripMenuItem.Name = "HistorialToolStripMenuItem"
        Me.HistorialToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.HistorialToolStripMenuItem.Text = "Historial"
        '
        'UtilidadesToolStripMenuItem
        '
        Me.UtilidadesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EscucharRadioEnInglésToolStripMenuItem, Me.ToolStripSeparator19, Me.EnviaTusFicherosDePalabrasToolStripMenuItem1})
        Me.UtilidadesToolStripMenuItem.Image = My.Resources.Resources.herramientas1
        Me.UtilidadesToolStripMenuItem.Name = "UtilidadesToolStripMenuItem"
        Me.UtilidadesToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.UtilidadesToolStripMenuItem.Text = "Colabora  ..."
        '
        'EscucharRadioEnInglésToolStripMenuItem
        '
        Me.EscucharRadioEnInglésToolStripMenuItem.Image = My.Resources.Resources.icon_paypal
        Me.EscucharRadioEnInglésToolStripMenuItem.Name = "EscucharRadioEnInglésToolStripMenuItem"
        Me.EscucharRadioEnInglésToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.EscucharRadioEnInglésToolStripMenuItem.Text = "Donativo"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(238, 6)
        '
        'EnviaTusFicherosDePalabrasToolStripMenuItem1
        '
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem1.Image = My.Resources.Resources.libro
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem1.Name = "EnviaTusFicherosDePalabrasToolStripMenuItem1"
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem1.Size = New System.Drawing.Size(241, 22)
        Me.EnviaTusFicherosDePalabrasToolStripMenuItem1.Text = "Envia tus ficheros de palabras ..."
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(225, 6)
        '
        'SalidaToolStripMenuItem
        '
        Me.SalidaToolStripMenuItem.Image = My.Resources.Resources.salida_icon
        Me.SalidaToolStripMenuItem.Name = "SalidaToolStripMenuItem"
        Me.SalidaToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.SalidaToolStripMenuItem.Text = "Salida"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(314, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Tiempo de actualización del globo "
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(141, 82)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(540, 127)
        Me.TextBox1.TabIndex = 8
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(485, 56)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown1.TabIndex = 9
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(539, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "minutos"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(138, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Pronuncia:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(356, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 25)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "(revisar asistente  - Windows 8)"
        '
        'activarsonido
        '
        Me.activarsonido.AutoSize = True
        Me.activarsonido.Checked = True
        Me.activarsonido.CheckState = System.Windows.Forms.CheckState.Checked
        Me.activarsonido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.activarsonido.Location = New System.Drawing.Point(248, 213)
        Me.activarsonido.Name = "activarsonido"
        Me.activarsonido.Size = New System.Drawing.Size(93, 17)
        Me.activarsonido.TabIndex = 15
        Me.activarsonido.Text = "Activar sonido"
        Me.activarsonido.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(10, 231)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 22)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Google"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'modoturbo
        '
        Me.modoturbo.AutoSize = True
        Me.modoturbo.Location = New System.Drawing.Point(485, 33)
        Me.modoturbo.Name = "modoturbo"
        Me.modoturbo.Size = New System.Drawing.Size(109, 17)
        Me.modoturbo.TabIndex = 18
        Me.modoturbo.Text = "Modo turbo (15 s)"
        Me.modoturbo.UseVisualStyleBackColor = True
        '
        'Maleatorio
        '
        Me.Maleatorio.AutoSize = True
        Me.Maleatorio.Checked = True
        Me.Maleatorio.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Maleatorio.ForeColor = System.Drawing.Color.DarkBlue
        Me.Maleatorio.Location = New System.Drawing.Point(180, 60)
        Me.Maleatorio.Name = "Maleatorio"
        Me.Maleatorio.Size = New System.Drawing.Size(96, 17)
        Me.Maleatorio.TabIndex = 19
        Me.Maleatorio.Text = "Modo aleatorio"
        Me.Maleatorio.UseVisualStyleBackColor = True
        '
        'Mglobo
        '
        Me.Mglobo.AutoSize = True
        Me.Mglobo.Checked = True
        Me.Mglobo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mglobo.ForeColor = System.Drawing.Color.Navy
        Me.Mglobo.Location = New System.Drawing.Point(612, 60)
        Me.Mglobo.Name = "Mglobo"
        Me.Mglobo.Size = New System.Drawing.Size(90, 17)
        Me.Mglobo.TabIndex = 20
        Me.Mglobo.Text = "Mostrar globo"
        Me.Mglobo.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(679, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(17, 22)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "T"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'mturbo
        '
        Me.mturbo.AutoSize = False
        Me.mturbo.Enabled = False
        Me.mturbo.Location = New System.Drawing.Point(591, 33)
        Me.mturbo.Maximum = 59000
        Me.mturbo.Minimum = 5000
        Me.mturbo.Name = "mturbo"
        Me.mturbo.Size = New System.Drawing.Size(105, 24)
        Me.mturbo.TabIndex = 23
        Me.mturbo.TickStyle = System.Windows.Forms.TickStyle.None
        Me.mturbo.Value = 5000
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(494, 216)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 34)
        Me.Button4.TabIndex = 24
        Me.Button4.Text = "<"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Gracias
        '
        Me.Gracias.BackColor = System.Drawing.Color.Transparent
        Me.Gracias.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.Gracias.Location = New System.Drawing.Point(15, 175)
        Me.Gracias.Name = "Gracias"
        Me.Gracias.Size = New System.Drawing.Size(110, 44)
        Me.Gracias.TabIndex = 26
        Me.Gracias.Text = "Gracias por usarlo.  ;-) Dedicado a mi hija Lucía"
        Me.Gracias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Gracias.Visible = False
        '
        'Mostrarsolucion
        '
        Me.Mostrarsolucion.AutoSize = True
        Me.Mostrarsolucion.Checked = True
        Me.Mostrarsolucion.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mostrarsolucion.Location = New System.Drawing.Point(680, 181)
        Me.Mostrarsolucion.Name = "Mostrarsolucion"
        Me.Mostrarsolucion.Size = New System.Drawing.Size(15, 14)
        Me.Mostrarsolucion.TabIndex = 27
        Me.Mostrarsolucion.UseVisualStyleBackColor = True
        '
        'parada
        '
        Me.parada.BackColor = System.Drawing.Color.Green
        Me.parada.ForeColor = System.Drawing.Color.DarkGreen
        Me.parada.Location = New System.Drawing.Point(140, 55)
        Me.parada.Name = "parada"
        Me.parada.Size = New System.Drawing.Size(34, 24)
        Me.parada.TabIndex = 28
        Me.parada.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(43, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 12)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "versión 3.6v"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.Button5.Location = New System.Drawing.Point(227, 231)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(114, 21)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "configurar  sonido"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'invertir
        '
        Me.invertir.AutoSize = True
        Me.invertir.Location = New System.Drawing.Point(680, 141)
        Me.invertir.Name = "invertir"
        Me.invertir.Size = New System.Drawing.Size(15, 14)
        Me.invertir.TabIndex = 31
        Me.invertir.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(126, 235)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(29, 19)
        Me.Button6.TabIndex = 32
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(160, 228)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(29, 26)
        Me.Button7.TabIndex = 33
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'ira
        '
        Me.ira.Location = New System.Drawing.Point(276, 54)
        Me.ira.Name = "ira"
        Me.ira.Size = New System.Drawing.Size(32, 23)
        Me.ira.TabIndex = 34
        Me.ira.Text = "ir al"
        Me.ira.UseVisualStyleBackColor = True
        Me.ira.Visible = False
        '
        'ocultaringles
        '
        Me.ocultaringles.AutoSize = True
        Me.ocultaringles.Location = New System.Drawing.Point(680, 161)
        Me.ocultaringles.Name = "ocultaringles"
        Me.ocultaringles.Size = New System.Drawing.Size(15, 14)
        Me.ocultaringles.TabIndex = 35
        Me.ocultaringles.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(105, 240)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(16, 14)
        Me.Button8.TabIndex = 36
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'TRestante
        '
        Me.TRestante.AutoSize = True
        Me.TRestante.ForeColor = System.Drawing.Color.Silver
        Me.TRestante.Location = New System.Drawing.Point(101, 51)
        Me.TRestante.Name = "TRestante"
        Me.TRestante.Size = New System.Drawing.Size(19, 13)
        Me.TRestante.TabIndex = 37
        Me.TRestante.Text = "60"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Próx. pasada:"
        '
        'Tminrestante
        '
        Me.Tminrestante.AutoSize = True
        Me.Tminrestante.ForeColor = System.Drawing.Color.Silver
        Me.Tminrestante.Location = New System.Drawing.Point(87, 51)
        Me.Tminrestante.Name = "Tminrestante"
        Me.Tminrestante.Size = New System.Drawing.Size(13, 13)
        Me.Tminrestante.TabIndex = 39
        Me.Tminrestante.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(117, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "s"
        '
        'SegundaOracion
        '
        Me.SegundaOracion.AutoSize = True
        Me.SegundaOracion.Location = New System.Drawing.Point(365, 213)
        Me.SegundaOracion.Name = "SegundaOracion"
        Me.SegundaOracion.Size = New System.Drawing.Size(128, 17)
        Me.SegundaOracion.TabIndex = 41
        Me.SegundaOracion.Text = "Pronunciar 2ª oración"
        Me.SegundaOracion.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.speed
        Me.PictureBox7.Location = New System.Drawing.Point(465, 33)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(18, 17)
        Me.PictureBox7.TabIndex = 46
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.information_balloon
        Me.PictureBox6.Location = New System.Drawing.Point(593, 60)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(15, 18)
        Me.PictureBox6.TabIndex = 45
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Windows_8
        Me.PictureBox5.Location = New System.Drawing.Point(347, 212)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(15, 18)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 44
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.audio
        Me.PictureBox4.Location = New System.Drawing.Point(228, 213)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(19, 16)
        Me.PictureBox4.TabIndex = 43
        Me.PictureBox4.TabStop = False
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Image = My.Resources.Resources.publish
        Me.Button9.Location = New System.Drawing.Point(64, 231)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(36, 22)
        Me.Button9.TabIndex = 42
        Me.Button9.UseVisualStyleBackColor = True
        '
        'cargando
        '
        Me.cargando.BackColor = System.Drawing.Color.Transparent
        Me.cargando.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cargando.Image = My.Resources.Resources.loading
        Me.cargando.Location = New System.Drawing.Point(607, 156)
        Me.cargando.Name = "cargando"
        Me.cargando.Size = New System.Drawing.Size(51, 49)
        Me.cargando.TabIndex = 17
        Me.cargando.TabStop = False
        Me.cargando.Visible = False
        '
        'Autor
        '
        Me.Autor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Autor.Image = My.Resources.Resources.renneza
        Me.Autor.Location = New System.Drawing.Point(15, 82)
        Me.Autor.Name = "Autor"
        Me.Autor.Size = New System.Drawing.Size(118, 96)
        Me.Autor.TabIndex = 25
        Me.Autor.TabStop = False
        Me.Autor.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.start
        Me.PictureBox3.Location = New System.Drawing.Point(681, 83)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(15, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 22
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.start
        Me.PictureBox2.Location = New System.Drawing.Point(194, 210)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 30)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Image = My.Resources.Resources.next_green
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(531, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 34)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "   Siguiente término "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.pequeno
        Me.PictureBox1.Location = New System.Drawing.Point(14, 64)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(121, 159)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(704, 279)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.SegundaOracion)
        Me.Controls.Add(Me.cargando)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Tminrestante)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TRestante)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ocultaringles)
        Me.Controls.Add(Me.ira)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.invertir)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.parada)
        Me.Controls.Add(Me.Mostrarsolucion)
        Me.Controls.Add(Me.Autor)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.mturbo)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Mglobo)
        Me.Controls.Add(Me.Maleatorio)
        Me.Controls.Add(Me.modoturbo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.activarsonido)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Gracias)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(720, 318)
        Me.MinimumSize = New System.Drawing.Size(720, 318)
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remember ME, El mejor Autómata de expresiones del inglés mediante repetición ..."
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mturbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cargando, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Autor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
