<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Opciones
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Opciones))
        Me.btEstablecerMenuEscanear = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pbInfoMenuContextual = New System.Windows.Forms.PictureBox
        Me.btCerrar = New System.Windows.Forms.Button
        Me.informar = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbInfoMenuContextual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btEstablecerMenuEscanear
        '
        Me.btEstablecerMenuEscanear.Location = New System.Drawing.Point(38, 20)
        Me.btEstablecerMenuEscanear.Name = "btEstablecerMenuEscanear"
        Me.btEstablecerMenuEscanear.Size = New System.Drawing.Size(154, 23)
        Me.btEstablecerMenuEscanear.TabIndex = 0
        Me.btEstablecerMenuEscanear.Text = "Añadir al menú contextual"
        Me.btEstablecerMenuEscanear.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pbInfoMenuContextual)
        Me.GroupBox1.Controls.Add(Me.btEstablecerMenuEscanear)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(253, 54)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Escaneo de archivos"
        '
        'pbInfoMenuContextual
        '
        Me.pbInfoMenuContextual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbInfoMenuContextual.Image = CType(resources.GetObject("pbInfoMenuContextual.Image"), System.Drawing.Image)
        Me.pbInfoMenuContextual.Location = New System.Drawing.Point(212, 23)
        Me.pbInfoMenuContextual.Name = "pbInfoMenuContextual"
        Me.pbInfoMenuContextual.Size = New System.Drawing.Size(17, 17)
        Me.pbInfoMenuContextual.TabIndex = 1
        Me.pbInfoMenuContextual.TabStop = False
        '
        'btCerrar
        '
        Me.btCerrar.Location = New System.Drawing.Point(190, 72)
        Me.btCerrar.Name = "btCerrar"
        Me.btCerrar.Size = New System.Drawing.Size(75, 23)
        Me.btCerrar.TabIndex = 2
        Me.btCerrar.Text = "Cerrar"
        Me.btCerrar.UseVisualStyleBackColor = True
        '
        'Opciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(276, 101)
        Me.Controls.Add(Me.btCerrar)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Opciones"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opciones"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.pbInfoMenuContextual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btEstablecerMenuEscanear As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btCerrar As System.Windows.Forms.Button
    Friend WithEvents pbInfoMenuContextual As System.Windows.Forms.PictureBox
    Friend WithEvents informar As System.Windows.Forms.ToolTip
End Class
