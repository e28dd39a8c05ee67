<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.HibernarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesactivarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnergiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApagarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReiniciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CerrarSeccionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HibernarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimpiezaNormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimpiezaAvanzadaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimpiezaCompletaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.InfoPcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Hi = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HibernarToolStripMenuItem
        '
        Me.HibernarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActivarToolStripMenuItem, Me.DesactivarToolStripMenuItem})
        Me.HibernarToolStripMenuItem.Name = "HibernarToolStripMenuItem"
        Me.HibernarToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.HibernarToolStripMenuItem.Text = "Hibernar"
        '
        'ActivarToolStripMenuItem
        '
        Me.ActivarToolStripMenuItem.Name = "ActivarToolStripMenuItem"
        Me.ActivarToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ActivarToolStripMenuItem.Text = "Activar (admin)"
        '
        'DesactivarToolStripMenuItem
        '
        Me.DesactivarToolStripMenuItem.Name = "DesactivarToolStripMenuItem"
        Me.DesactivarToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.DesactivarToolStripMenuItem.Text = "Desactivar (admin)"
        '
        'EnergiaToolStripMenuItem
        '
        Me.EnergiaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApagarToolStripMenuItem, Me.ReiniciarToolStripMenuItem, Me.CerrarSeccionToolStripMenuItem, Me.HibernarToolStripMenuItem1})
        Me.EnergiaToolStripMenuItem.Name = "EnergiaToolStripMenuItem"
        Me.EnergiaToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.EnergiaToolStripMenuItem.Text = "Energia"
        '
        'ApagarToolStripMenuItem
        '
        Me.ApagarToolStripMenuItem.Name = "ApagarToolStripMenuItem"
        Me.ApagarToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ApagarToolStripMenuItem.Text = "Apagar"
        '
        'ReiniciarToolStripMenuItem
        '
        Me.ReiniciarToolStripMenuItem.Name = "ReiniciarToolStripMenuItem"
        Me.ReiniciarToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ReiniciarToolStripMenuItem.Text = "Reiniciar"
        '
        'CerrarSeccionToolStripMenuItem
        '
        Me.CerrarSeccionToolStripMenuItem.Name = "CerrarSeccionToolStripMenuItem"
        Me.CerrarSeccionToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CerrarSeccionToolStripMenuItem.Text = "Cerrar Seccion"
        '
        'HibernarToolStripMenuItem1
        '
        Me.HibernarToolStripMenuItem1.Name = "HibernarToolStripMenuItem1"
        Me.HibernarToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.HibernarToolStripMenuItem1.Text = "Hibernar"
        '
        'RAMToolStripMenuItem
        '
        Me.RAMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LimpiezaNormalToolStripMenuItem, Me.LimpiezaAvanzadaToolStripMenuItem, Me.LimpiezaCompletaToolStripMenuItem})
        Me.RAMToolStripMenuItem.Name = "RAMToolStripMenuItem"
        Me.RAMToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.RAMToolStripMenuItem.Text = "RAM"
        '
        'LimpiezaNormalToolStripMenuItem
        '
        Me.LimpiezaNormalToolStripMenuItem.Name = "LimpiezaNormalToolStripMenuItem"
        Me.LimpiezaNormalToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.LimpiezaNormalToolStripMenuItem.Text = "Limpieza normal"
        '
        'LimpiezaAvanzadaToolStripMenuItem
        '
        Me.LimpiezaAvanzadaToolStripMenuItem.Name = "LimpiezaAvanzadaToolStripMenuItem"
        Me.LimpiezaAvanzadaToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.LimpiezaAvanzadaToolStripMenuItem.Text = "Limpieza Avanzada"
        '
        'LimpiezaCompletaToolStripMenuItem
        '
        Me.LimpiezaCompletaToolStripMenuItem.Name = "LimpiezaCompletaToolStripMenuItem"
        Me.LimpiezaCompletaToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.LimpiezaCompletaToolStripMenuItem.Text = "Limpieza Completa"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HibernarToolStripMenuItem, Me.EnergiaToolStripMenuItem, Me.RAMToolStripMenuItem, Me.InfoPcToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(358, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'InfoPcToolStripMenuItem
        '
        Me.InfoPcToolStripMenuItem.Name = "InfoPcToolStripMenuItem"
        Me.InfoPcToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.InfoPcToolStripMenuItem.Text = "info pc"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(209, 143)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 55)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(125, 52)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Hi
        '
        Me.Hi.AutoSize = True
        Me.Hi.Font = New System.Drawing.Font("MV Boli", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hi.Location = New System.Drawing.Point(58, 212)
        Me.Hi.Name = "Hi"
        Me.Hi.Size = New System.Drawing.Size(241, 31)
        Me.Hi.TabIndex = 16
        Me.Hi.Text = "Bienvenido de nuevo"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 285)
        Me.Controls.Add(Me.Hi)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Optimizador del sistema v1.5"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents HibernarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesactivarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnergiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApagarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReiniciarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CerrarSeccionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HibernarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimpiezaNormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimpiezaAvanzadaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimpiezaCompletaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents InfoPcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hi As System.Windows.Forms.Label

End Class
