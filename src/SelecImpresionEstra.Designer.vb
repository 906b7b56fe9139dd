<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelecImpresionEstra
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelecImpresionEstra))
        Me.ckIntervalosNormal = New System.Windows.Forms.CheckBox
        Me.ckIntervalosTche = New System.Windows.Forms.CheckBox
        Me.btAceptar = New System.Windows.Forms.Button
        Me.btClose = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btSeleccionarAlpha = New System.Windows.Forms.Button
        Me.txtAlfa = New System.Windows.Forms.TextBox
        Me.gbIntervalosNormal = New System.Windows.Forms.GroupBox
        Me.gbIntervalosTche = New System.Windows.Forms.GroupBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtAlphaTche = New System.Windows.Forms.TextBox
        Me.btSeleccionarAlpha2 = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.grControlesOcultos = New System.Windows.Forms.GroupBox
        Me.txtk = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtZAlfa = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.menuAlpha2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menuAlpha1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.gbIntervalosNormal.SuspendLayout()
        Me.gbIntervalosTche.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grControlesOcultos.SuspendLayout()
        Me.SuspendLayout()
        '
        'ckIntervalosNormal
        '
        Me.ckIntervalosNormal.AutoSize = True
        Me.ckIntervalosNormal.Location = New System.Drawing.Point(10, 12)
        Me.ckIntervalosNormal.Name = "ckIntervalosNormal"
        Me.ckIntervalosNormal.Size = New System.Drawing.Size(273, 17)
        Me.ckIntervalosNormal.TabIndex = 2
        Me.ckIntervalosNormal.Text = "Intervalos de confianza de Aproximación a la Normal"
        Me.ckIntervalosNormal.UseVisualStyleBackColor = True
        '
        'ckIntervalosTche
        '
        Me.ckIntervalosTche.AutoSize = True
        Me.ckIntervalosTche.Location = New System.Drawing.Point(10, 94)
        Me.ckIntervalosTche.Name = "ckIntervalosTche"
        Me.ckIntervalosTche.Size = New System.Drawing.Size(214, 17)
        Me.ckIntervalosTche.TabIndex = 3
        Me.ckIntervalosTche.Text = "Intervalos de confianza de Tchebychev"
        Me.ckIntervalosTche.UseVisualStyleBackColor = True
        '
        'btAceptar
        '
        Me.btAceptar.Location = New System.Drawing.Point(12, 181)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.TabIndex = 4
        Me.btAceptar.Text = "Aceptar"
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'btClose
        '
        Me.btClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btClose.Location = New System.Drawing.Point(201, 181)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(75, 23)
        Me.btClose.TabIndex = 5
        Me.btClose.Text = "Cancelar"
        Me.btClose.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Nivel de confianza :"
        '
        'btSeleccionarAlpha
        '
        Me.btSeleccionarAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSeleccionarAlpha.Location = New System.Drawing.Point(180, 15)
        Me.btSeleccionarAlpha.Name = "btSeleccionarAlpha"
        Me.btSeleccionarAlpha.Size = New System.Drawing.Size(63, 20)
        Me.btSeleccionarAlpha.TabIndex = 27
        Me.btSeleccionarAlpha.Text = " Opciones"
        Me.btSeleccionarAlpha.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btSeleccionarAlpha.UseVisualStyleBackColor = True
        '
        'txtAlfa
        '
        Me.txtAlfa.BackColor = System.Drawing.Color.White
        Me.txtAlfa.Location = New System.Drawing.Point(114, 14)
        Me.txtAlfa.Name = "txtAlfa"
        Me.txtAlfa.ReadOnly = True
        Me.txtAlfa.Size = New System.Drawing.Size(43, 20)
        Me.txtAlfa.TabIndex = 26
        Me.txtAlfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbIntervalosNormal
        '
        Me.gbIntervalosNormal.Controls.Add(Me.Label4)
        Me.gbIntervalosNormal.Controls.Add(Me.txtAlfa)
        Me.gbIntervalosNormal.Controls.Add(Me.btSeleccionarAlpha)
        Me.gbIntervalosNormal.Location = New System.Drawing.Point(20, 30)
        Me.gbIntervalosNormal.Name = "gbIntervalosNormal"
        Me.gbIntervalosNormal.Size = New System.Drawing.Size(252, 45)
        Me.gbIntervalosNormal.TabIndex = 29
        Me.gbIntervalosNormal.TabStop = False
        Me.gbIntervalosNormal.Text = "Opcion a escoger"
        '
        'gbIntervalosTche
        '
        Me.gbIntervalosTche.Controls.Add(Me.Label34)
        Me.gbIntervalosTche.Controls.Add(Me.txtAlphaTche)
        Me.gbIntervalosTche.Controls.Add(Me.btSeleccionarAlpha2)
        Me.gbIntervalosTche.Location = New System.Drawing.Point(20, 112)
        Me.gbIntervalosTche.Name = "gbIntervalosTche"
        Me.gbIntervalosTche.Size = New System.Drawing.Size(252, 45)
        Me.gbIntervalosTche.TabIndex = 30
        Me.gbIntervalosTche.TabStop = False
        Me.gbIntervalosTche.Text = "Opcion a escoger"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(9, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 13)
        Me.Label34.TabIndex = 37
        Me.Label34.Text = "Nivel de confianza :"
        '
        'txtAlphaTche
        '
        Me.txtAlphaTche.BackColor = System.Drawing.Color.White
        Me.txtAlphaTche.Location = New System.Drawing.Point(116, 16)
        Me.txtAlphaTche.Name = "txtAlphaTche"
        Me.txtAlphaTche.ReadOnly = True
        Me.txtAlphaTche.Size = New System.Drawing.Size(43, 20)
        Me.txtAlphaTche.TabIndex = 36
        Me.txtAlphaTche.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btSeleccionarAlpha2
        '
        Me.btSeleccionarAlpha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSeleccionarAlpha2.Location = New System.Drawing.Point(180, 16)
        Me.btSeleccionarAlpha2.Name = "btSeleccionarAlpha2"
        Me.btSeleccionarAlpha2.Size = New System.Drawing.Size(63, 20)
        Me.btSeleccionarAlpha2.TabIndex = 35
        Me.btSeleccionarAlpha2.Text = " Opciones"
        Me.btSeleccionarAlpha2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btSeleccionarAlpha2.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'grControlesOcultos
        '
        Me.grControlesOcultos.Controls.Add(Me.txtk)
        Me.grControlesOcultos.Controls.Add(Me.Label31)
        Me.grControlesOcultos.Controls.Add(Me.txtZAlfa)
        Me.grControlesOcultos.Controls.Add(Me.Label27)
        Me.grControlesOcultos.Location = New System.Drawing.Point(3, 169)
        Me.grControlesOcultos.Name = "grControlesOcultos"
        Me.grControlesOcultos.Size = New System.Drawing.Size(273, 43)
        Me.grControlesOcultos.TabIndex = 119
        Me.grControlesOcultos.TabStop = False
        Me.grControlesOcultos.Text = "Controles ocultos"
        Me.grControlesOcultos.Visible = False
        '
        'txtk
        '
        Me.txtk.BackColor = System.Drawing.Color.White
        Me.txtk.Location = New System.Drawing.Point(27, 14)
        Me.txtk.Name = "txtk"
        Me.txtk.ReadOnly = True
        Me.txtk.Size = New System.Drawing.Size(86, 20)
        Me.txtk.TabIndex = 52
        Me.txtk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(7, 15)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 16)
        Me.Label31.TabIndex = 51
        Me.Label31.Text = "k :"
        '
        'txtZAlfa
        '
        Me.txtZAlfa.Location = New System.Drawing.Point(172, 13)
        Me.txtZAlfa.Name = "txtZAlfa"
        Me.txtZAlfa.Size = New System.Drawing.Size(95, 20)
        Me.txtZAlfa.TabIndex = 11
        Me.txtZAlfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(119, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Z (1-α/2) :"
        '
        'menuAlpha2
        '
        Me.menuAlpha2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuAlpha2.Name = "menuAlpha"
        Me.menuAlpha2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuAlpha2.Size = New System.Drawing.Size(61, 4)
        '
        'menuAlpha1
        '
        Me.menuAlpha1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuAlpha1.Name = "menuAlpha"
        Me.menuAlpha1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuAlpha1.Size = New System.Drawing.Size(61, 4)
        '
        'SelecImpresionEstra
        '
        Me.AcceptButton = Me.btAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btClose
        Me.ClientSize = New System.Drawing.Size(288, 217)
        Me.Controls.Add(Me.gbIntervalosTche)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.btAceptar)
        Me.Controls.Add(Me.ckIntervalosTche)
        Me.Controls.Add(Me.grControlesOcultos)
        Me.Controls.Add(Me.gbIntervalosNormal)
        Me.Controls.Add(Me.ckIntervalosNormal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelecImpresionEstra"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccione que desea imprimir"
        Me.gbIntervalosNormal.ResumeLayout(False)
        Me.gbIntervalosNormal.PerformLayout()
        Me.gbIntervalosTche.ResumeLayout(False)
        Me.gbIntervalosTche.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grControlesOcultos.ResumeLayout(False)
        Me.grControlesOcultos.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ckIntervalosNormal As System.Windows.Forms.CheckBox
    Friend WithEvents ckIntervalosTche As System.Windows.Forms.CheckBox
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents btClose As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btSeleccionarAlpha As System.Windows.Forms.Button
    Friend WithEvents txtAlfa As System.Windows.Forms.TextBox
    Friend WithEvents gbIntervalosNormal As System.Windows.Forms.GroupBox
    Friend WithEvents gbIntervalosTche As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtAlphaTche As System.Windows.Forms.TextBox
    Friend WithEvents btSeleccionarAlpha2 As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents grControlesOcultos As System.Windows.Forms.GroupBox
    Friend WithEvents txtk As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtZAlfa As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents menuAlpha2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuAlpha1 As System.Windows.Forms.ContextMenuStrip
End Class
