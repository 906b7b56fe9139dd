<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addCondicionAleatorioSimpleCualitativo
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(addCondicionAleatorioSimpleCualitativo))
        Me.rd0 = New System.Windows.Forms.RadioButton
        Me.rd1 = New System.Windows.Forms.RadioButton
        Me.btAñadir = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'rd0
        '
        Me.rd0.AutoSize = True
        Me.rd0.Location = New System.Drawing.Point(21, 16)
        Me.rd0.Name = "rd0"
        Me.rd0.Size = New System.Drawing.Size(131, 17)
        Me.rd0.TabIndex = 0
        Me.rd0.TabStop = True
        Me.rd0.Text = "Valor de condición = 0"
        Me.rd0.UseVisualStyleBackColor = True
        '
        'rd1
        '
        Me.rd1.AutoSize = True
        Me.rd1.Location = New System.Drawing.Point(21, 39)
        Me.rd1.Name = "rd1"
        Me.rd1.Size = New System.Drawing.Size(131, 17)
        Me.rd1.TabIndex = 1
        Me.rd1.TabStop = True
        Me.rd1.Text = "Valor de condición = 1"
        Me.rd1.UseVisualStyleBackColor = True
        '
        'btAñadir
        '
        Me.btAñadir.Location = New System.Drawing.Point(108, 68)
        Me.btAñadir.Name = "btAñadir"
        Me.btAñadir.Size = New System.Drawing.Size(61, 22)
        Me.btAñadir.TabIndex = 2
        Me.btAñadir.Text = "Añadir"
        Me.btAñadir.UseVisualStyleBackColor = True
        '
        'addCondicionAleatorioSimpleCualitativo
        '
        Me.AcceptButton = Me.btAñadir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(177, 97)
        Me.Controls.Add(Me.rd0)
        Me.Controls.Add(Me.rd1)
        Me.Controls.Add(Me.btAñadir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "addCondicionAleatorioSimpleCualitativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Añadir ..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rd0 As System.Windows.Forms.RadioButton
    Friend WithEvents rd1 As System.Windows.Forms.RadioButton
    Friend WithEvents btAñadir As System.Windows.Forms.Button
End Class
