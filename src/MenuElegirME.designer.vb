<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuElegirME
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuElegirME))
        Me.rdCuantitativo = New System.Windows.Forms.RadioButton
        Me.rdCualitativo = New System.Windows.Forms.RadioButton
        Me.rdCuantitativoCondicion = New System.Windows.Forms.RadioButton
        Me.btAceptar = New System.Windows.Forms.Button
        Me.btCancelar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdCuantitativo
        '
        Me.rdCuantitativo.AutoSize = True
        Me.rdCuantitativo.Location = New System.Drawing.Point(6, 19)
        Me.rdCuantitativo.Name = "rdCuantitativo"
        Me.rdCuantitativo.Size = New System.Drawing.Size(182, 17)
        Me.rdCuantitativo.TabIndex = 1
        Me.rdCuantitativo.TabStop = True
        Me.rdCuantitativo.Text = "Muestreo con datos cuantitativos"
        Me.rdCuantitativo.UseVisualStyleBackColor = True
        '
        'rdCualitativo
        '
        Me.rdCualitativo.AutoSize = True
        Me.rdCualitativo.Location = New System.Drawing.Point(6, 42)
        Me.rdCualitativo.Name = "rdCualitativo"
        Me.rdCualitativo.Size = New System.Drawing.Size(175, 17)
        Me.rdCualitativo.TabIndex = 2
        Me.rdCualitativo.TabStop = True
        Me.rdCualitativo.Text = "Muestreo con datos cualitativos"
        Me.rdCualitativo.UseVisualStyleBackColor = True
        '
        'rdCuantitativoCondicion
        '
        Me.rdCuantitativoCondicion.AutoSize = True
        Me.rdCuantitativoCondicion.Location = New System.Drawing.Point(6, 65)
        Me.rdCuantitativoCondicion.Name = "rdCuantitativoCondicion"
        Me.rdCuantitativoCondicion.Size = New System.Drawing.Size(175, 30)
        Me.rdCuantitativoCondicion.TabIndex = 3
        Me.rdCuantitativoCondicion.TabStop = True
        Me.rdCuantitativoCondicion.Text = "Muestreo con datos cuantitativos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "con condición"
        Me.rdCuantitativoCondicion.UseVisualStyleBackColor = True
        '
        'btAceptar
        '
        Me.btAceptar.Location = New System.Drawing.Point(50, 186)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.TabIndex = 3
        Me.btAceptar.Text = "Aceptar"
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'btCancelar
        '
        Me.btCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancelar.Location = New System.Drawing.Point(165, 186)
        Me.btCancelar.Name = "btCancelar"
        Me.btCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btCancelar.TabIndex = 4
        Me.btCancelar.Text = "Cancelar"
        Me.btCancelar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 39)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "M.A.S. : muestreo sin reposición, con probabilidades" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _
            "      iguales y sin tener en cuenta el orden de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              selección de los eleme" & _
            "ntos de la muestra."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdCuantitativo)
        Me.GroupBox1.Controls.Add(Me.rdCualitativo)
        Me.GroupBox1.Controls.Add(Me.rdCuantitativoCondicion)
        Me.GroupBox1.Location = New System.Drawing.Point(50, 62)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(190, 108)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipos de datos a utilizar"
        '
        'MenuElegirME
        '
        Me.AcceptButton = Me.btAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btCancelar
        Me.ClientSize = New System.Drawing.Size(282, 221)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btCancelar)
        Me.Controls.Add(Me.btAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MenuElegirME"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menú - Muestreo Aleatorio Simple"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdCuantitativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdCualitativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdCuantitativoCondicion As System.Windows.Forms.RadioButton
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents btCancelar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
