<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CambiarCondicionMAS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CambiarCondicionMAS))
        Me.rdMayor = New System.Windows.Forms.RadioButton
        Me.rdMayorIgual = New System.Windows.Forms.RadioButton
        Me.rdMenor = New System.Windows.Forms.RadioButton
        Me.rdMenorIgual = New System.Windows.Forms.RadioButton
        Me.rdIgual = New System.Windows.Forms.RadioButton
        Me.btAceptar = New System.Windows.Forms.Button
        Me.btCancelar = New System.Windows.Forms.Button
        Me.txtNumero = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rdMayor
        '
        Me.rdMayor.AutoSize = True
        Me.rdMayor.Location = New System.Drawing.Point(22, 10)
        Me.rdMayor.Name = "rdMayor"
        Me.rdMayor.Size = New System.Drawing.Size(66, 17)
        Me.rdMayor.TabIndex = 0
        Me.rdMayor.TabStop = True
        Me.rdMayor.Text = "Mayor ..."
        Me.rdMayor.UseVisualStyleBackColor = True
        '
        'rdMayorIgual
        '
        Me.rdMayorIgual.AutoSize = True
        Me.rdMayorIgual.Location = New System.Drawing.Point(22, 33)
        Me.rdMayorIgual.Name = "rdMayorIgual"
        Me.rdMayorIgual.Size = New System.Drawing.Size(100, 17)
        Me.rdMayorIgual.TabIndex = 1
        Me.rdMayorIgual.TabStop = True
        Me.rdMayorIgual.Text = "Mayor e igual ..."
        Me.rdMayorIgual.UseVisualStyleBackColor = True
        '
        'rdMenor
        '
        Me.rdMenor.AutoSize = True
        Me.rdMenor.Location = New System.Drawing.Point(22, 56)
        Me.rdMenor.Name = "rdMenor"
        Me.rdMenor.Size = New System.Drawing.Size(67, 17)
        Me.rdMenor.TabIndex = 2
        Me.rdMenor.TabStop = True
        Me.rdMenor.Text = "Menor ..."
        Me.rdMenor.UseVisualStyleBackColor = True
        '
        'rdMenorIgual
        '
        Me.rdMenorIgual.AutoSize = True
        Me.rdMenorIgual.Location = New System.Drawing.Point(22, 79)
        Me.rdMenorIgual.Name = "rdMenorIgual"
        Me.rdMenorIgual.Size = New System.Drawing.Size(101, 17)
        Me.rdMenorIgual.TabIndex = 3
        Me.rdMenorIgual.TabStop = True
        Me.rdMenorIgual.Text = "Menor e igual ..."
        Me.rdMenorIgual.UseVisualStyleBackColor = True
        '
        'rdIgual
        '
        Me.rdIgual.AutoSize = True
        Me.rdIgual.Location = New System.Drawing.Point(22, 102)
        Me.rdIgual.Name = "rdIgual"
        Me.rdIgual.Size = New System.Drawing.Size(60, 17)
        Me.rdIgual.TabIndex = 4
        Me.rdIgual.TabStop = True
        Me.rdIgual.Text = "Igual ..."
        Me.rdIgual.UseVisualStyleBackColor = True
        '
        'btAceptar
        '
        Me.btAceptar.Location = New System.Drawing.Point(64, 131)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.TabIndex = 5
        Me.btAceptar.Text = "Aceptar"
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'btCancelar
        '
        Me.btCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancelar.Location = New System.Drawing.Point(163, 131)
        Me.btCancelar.Name = "btCancelar"
        Me.btCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btCancelar.TabIndex = 6
        Me.btCancelar.Text = "Cancelar"
        Me.btCancelar.UseVisualStyleBackColor = True
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(69, 25)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(63, 20)
        Me.txtNumero.TabIndex = 8
        Me.txtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtNumero)
        Me.GroupBox1.Location = New System.Drawing.Point(136, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 63)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Número"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(58, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 26)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Valor de la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "condición"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'CambiarCondicionMAS
        '
        Me.AcceptButton = Me.btAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btCancelar
        Me.ClientSize = New System.Drawing.Size(300, 163)
        Me.Controls.Add(Me.btCancelar)
        Me.Controls.Add(Me.btAceptar)
        Me.Controls.Add(Me.rdIgual)
        Me.Controls.Add(Me.rdMenorIgual)
        Me.Controls.Add(Me.rdMenor)
        Me.Controls.Add(Me.rdMayorIgual)
        Me.Controls.Add(Me.rdMayor)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CambiarCondicionMAS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambiar condición"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdMayor As System.Windows.Forms.RadioButton
    Friend WithEvents rdMayorIgual As System.Windows.Forms.RadioButton
    Friend WithEvents rdMenor As System.Windows.Forms.RadioButton
    Friend WithEvents rdMenorIgual As System.Windows.Forms.RadioButton
    Friend WithEvents rdIgual As System.Windows.Forms.RadioButton
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents btCancelar As System.Windows.Forms.Button
    Friend WithEvents txtNumero As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
