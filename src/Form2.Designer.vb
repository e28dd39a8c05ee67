<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.RAMP = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.osversionlbl = New System.Windows.Forms.Label()
        Me.osnamelbl = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RAMU = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RAMT = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.refreshtimer = New System.Windows.Forms.Timer(Me.components)
        Me.PicOS = New System.Windows.Forms.PictureBox()
        Me.cpulbl = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.osplatformlbl = New System.Windows.Forms.Label()
        Me.compilertext2 = New System.Windows.Forms.Label()
        Me.compilertext = New System.Windows.Forms.Label()
        Me.rarram = New System.Windows.Forms.Label()
        Me.mathcpu = New System.Windows.Forms.Label()
        Me.unprofileram = New System.Windows.Forms.Label()
        Me.RAMcount = New System.Diagnostics.PerformanceCounter()
        Me.CPUcount = New System.Diagnostics.PerformanceCounter()
        Me.RAMPcount = New System.Diagnostics.PerformanceCounter()
        CType(Me.PicOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RAMcount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPUcount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RAMPcount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RAMP
        '
        Me.RAMP.AutoSize = True
        Me.RAMP.Location = New System.Drawing.Point(232, 157)
        Me.RAMP.Name = "RAMP"
        Me.RAMP.Size = New System.Drawing.Size(24, 13)
        Me.RAMP.TabIndex = 105
        Me.RAMP.Text = "0 %"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(151, 157)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 13)
        Me.Label60.TabIndex = 104
        Me.Label60.Text = "% RAM en uso:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 81)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "Version del sistema:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(5, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(93, 13)
        Me.Label29.TabIndex = 101
        Me.Label29.Text = "Sistema Instalado:"
        '
        'osversionlbl
        '
        Me.osversionlbl.AutoSize = True
        Me.osversionlbl.Location = New System.Drawing.Point(5, 98)
        Me.osversionlbl.Name = "osversionlbl"
        Me.osversionlbl.Size = New System.Drawing.Size(48, 13)
        Me.osversionlbl.TabIndex = 100
        Me.osversionlbl.Text = "espere..."
        '
        'osnamelbl
        '
        Me.osnamelbl.AutoSize = True
        Me.osnamelbl.Location = New System.Drawing.Point(5, 54)
        Me.osnamelbl.Name = "osnamelbl"
        Me.osnamelbl.Size = New System.Drawing.Size(48, 13)
        Me.osnamelbl.TabIndex = 99
        Me.osnamelbl.Text = "espere..."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(5, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(156, 13)
        Me.Label28.TabIndex = 98
        Me.Label28.Text = "Informacion de la computadora:"
        '
        'RAMU
        '
        Me.RAMU.AutoSize = True
        Me.RAMU.Location = New System.Drawing.Point(89, 180)
        Me.RAMU.Name = "RAMU"
        Me.RAMU.Size = New System.Drawing.Size(23, 13)
        Me.RAMU.TabIndex = 97
        Me.RAMU.Text = "0 B"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(5, 180)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 13)
        Me.Label26.TabIndex = 96
        Me.Label26.Text = "RAM disponible:"
        '
        'RAMT
        '
        Me.RAMT.AutoSize = True
        Me.RAMT.Location = New System.Drawing.Point(90, 157)
        Me.RAMT.Name = "RAMT"
        Me.RAMT.Size = New System.Drawing.Size(23, 13)
        Me.RAMT.TabIndex = 95
        Me.RAMT.Text = "0 B"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "RAM instalada:"
        '
        'refreshtimer
        '
        Me.refreshtimer.Enabled = True
        Me.refreshtimer.Interval = 1000
        '
        'PicOS
        '
        Me.PicOS.Location = New System.Drawing.Point(133, 25)
        Me.PicOS.Name = "PicOS"
        Me.PicOS.Size = New System.Drawing.Size(139, 120)
        Me.PicOS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOS.TabIndex = 103
        Me.PicOS.TabStop = False
        '
        'cpulbl
        '
        Me.cpulbl.AutoSize = True
        Me.cpulbl.Location = New System.Drawing.Point(232, 180)
        Me.cpulbl.Name = "cpulbl"
        Me.cpulbl.Size = New System.Drawing.Size(24, 13)
        Me.cpulbl.TabIndex = 109
        Me.cpulbl.Text = "0 %"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(152, 180)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(78, 13)
        Me.Label59.TabIndex = 108
        Me.Label59.Text = "% CPU en uso:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(4, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 13)
        Me.Label31.TabIndex = 107
        Me.Label31.Text = "OS base:"
        '
        'osplatformlbl
        '
        Me.osplatformlbl.AutoSize = True
        Me.osplatformlbl.Location = New System.Drawing.Point(60, 120)
        Me.osplatformlbl.Name = "osplatformlbl"
        Me.osplatformlbl.Size = New System.Drawing.Size(48, 13)
        Me.osplatformlbl.TabIndex = 106
        Me.osplatformlbl.Text = "espere..."
        '
        'compilertext2
        '
        Me.compilertext2.AutoSize = True
        Me.compilertext2.Location = New System.Drawing.Point(186, 67)
        Me.compilertext2.Name = "compilertext2"
        Me.compilertext2.Size = New System.Drawing.Size(45, 13)
        Me.compilertext2.TabIndex = 111
        Me.compilertext2.Text = "Label59"
        Me.compilertext2.Visible = False
        '
        'compilertext
        '
        Me.compilertext.AutoSize = True
        Me.compilertext.Location = New System.Drawing.Point(186, 54)
        Me.compilertext.Name = "compilertext"
        Me.compilertext.Size = New System.Drawing.Size(45, 13)
        Me.compilertext.TabIndex = 110
        Me.compilertext.Text = "Label59"
        Me.compilertext.Visible = False
        '
        'rarram
        '
        Me.rarram.AutoSize = True
        Me.rarram.Location = New System.Drawing.Point(209, 40)
        Me.rarram.Name = "rarram"
        Me.rarram.Size = New System.Drawing.Size(45, 13)
        Me.rarram.TabIndex = 112
        Me.rarram.Text = "Label59"
        Me.rarram.Visible = False
        '
        'mathcpu
        '
        Me.mathcpu.AutoSize = True
        Me.mathcpu.Location = New System.Drawing.Point(160, 109)
        Me.mathcpu.Name = "mathcpu"
        Me.mathcpu.Size = New System.Drawing.Size(45, 13)
        Me.mathcpu.TabIndex = 113
        Me.mathcpu.Text = "Label60"
        Me.mathcpu.Visible = False
        '
        'unprofileram
        '
        Me.unprofileram.AutoSize = True
        Me.unprofileram.Location = New System.Drawing.Point(180, 54)
        Me.unprofileram.Name = "unprofileram"
        Me.unprofileram.Size = New System.Drawing.Size(51, 13)
        Me.unprofileram.TabIndex = 114
        Me.unprofileram.Text = "unknown"
        Me.unprofileram.Visible = False
        '
        'RAMcount
        '
        Me.RAMcount.CategoryName = "Memoria"
        Me.RAMcount.CounterName = "Mbytes disponibles"
        '
        'CPUcount
        '
        Me.CPUcount.CategoryName = "Procesador"
        Me.CPUcount.CounterName = "% de tiempo de procesador"
        Me.CPUcount.InstanceName = "_Total"
        '
        'RAMPcount
        '
        Me.RAMPcount.CategoryName = "Memoria"
        Me.RAMPcount.CounterName = "% de bytes confirmados en uso"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 201)
        Me.Controls.Add(Me.PicOS)
        Me.Controls.Add(Me.cpulbl)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.osplatformlbl)
        Me.Controls.Add(Me.RAMP)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.osversionlbl)
        Me.Controls.Add(Me.osnamelbl)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.RAMU)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.RAMT)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.compilertext2)
        Me.Controls.Add(Me.compilertext)
        Me.Controls.Add(Me.rarram)
        Me.Controls.Add(Me.mathcpu)
        Me.Controls.Add(Me.unprofileram)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Info"
        CType(Me.PicOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RAMcount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPUcount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RAMPcount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RAMP As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents PicOS As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents osversionlbl As System.Windows.Forms.Label
    Friend WithEvents osnamelbl As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents RAMU As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RAMT As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents refreshtimer As System.Windows.Forms.Timer
    Friend WithEvents cpulbl As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents osplatformlbl As System.Windows.Forms.Label
    Friend WithEvents compilertext2 As System.Windows.Forms.Label
    Friend WithEvents compilertext As System.Windows.Forms.Label
    Friend WithEvents rarram As System.Windows.Forms.Label
    Friend WithEvents mathcpu As System.Windows.Forms.Label
    Friend WithEvents unprofileram As System.Windows.Forms.Label
    Friend WithEvents RAMcount As System.Diagnostics.PerformanceCounter
    Friend WithEvents CPUcount As System.Diagnostics.PerformanceCounter
    Friend WithEvents RAMPcount As System.Diagnostics.PerformanceCounter
End Class
