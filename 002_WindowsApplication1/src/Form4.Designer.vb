Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Tbusqueda = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RBusqueda = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.estado = New System.Windows.Forms.StatusStrip()
        Me.Testado = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Mactual = New System.Windows.Forms.Label()
        Me.estado.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tbusqueda
        '
        Me.Tbusqueda.Location = New System.Drawing.Point(12, 60)
        Me.Tbusqueda.Name = "Tbusqueda"
        Me.Tbusqueda.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tbusqueda.Size = New System.Drawing.Size(479, 20)
        Me.Tbusqueda.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(497, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 41)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Buscar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RBusqueda
        '
        Me.RBusqueda.BackColor = System.Drawing.Color.Black
        Me.RBusqueda.ForeColor = System.Drawing.Color.White
        Me.RBusqueda.Location = New System.Drawing.Point(12, 86)
        Me.RBusqueda.Multiline = True
        Me.RBusqueda.Name = "RBusqueda"
        Me.RBusqueda.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RBusqueda.Size = New System.Drawing.Size(590, 227)
        Me.RBusqueda.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(415, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Tag = " "
        Me.Label1.Text = "Introduce el término a buscar en inglés o castellano (pueden ser sólo palabras su" & _
    "eltas):"
        '
        'estado
        '
        Me.estado.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Testado})
        Me.estado.Location = New System.Drawing.Point(0, 329)
        Me.estado.Name = "estado"
        Me.estado.Size = New System.Drawing.Size(614, 22)
        Me.estado.TabIndex = 5
        Me.estado.Text = "StatusStrip1"
        '
        'Testado
        '
        Me.Testado.Name = "Testado"
        Me.Testado.Size = New System.Drawing.Size(12, 17)
        Me.Testado.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Modo actual:"
        '
        'Mactual
        '
        Me.Mactual.AutoSize = True
        Me.Mactual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mactual.Location = New System.Drawing.Point(87, 19)
        Me.Mactual.Name = "Mactual"
        Me.Mactual.Size = New System.Drawing.Size(11, 13)
        Me.Mactual.TabIndex = 7
        Me.Mactual.Text = "-"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 351)
        Me.Controls.Add(Me.Mactual)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.estado)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RBusqueda)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Tbusqueda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(630, 390)
        Me.MinimumSize = New System.Drawing.Size(630, 390)
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscador de términos - RememberME"
        Me.estado.ResumeLayout(False)
        Me.estado.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tbusqueda As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RBusqueda As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents estado As System.Windows.Forms.StatusStrip
    Friend WithEvents Testado As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Mactual As System.Windows.Forms.Label
End Class
