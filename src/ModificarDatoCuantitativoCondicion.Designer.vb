<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModificarDatoCuantitativoCondicion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ModificarDatoCuantitativoCondicion))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMuestra = New System.Windows.Forms.TextBox()
        Me.gbCondicion = New System.Windows.Forms.GroupBox()
        Me.rd0 = New System.Windows.Forms.RadioButton()
        Me.rd1 = New System.Windows.Forms.RadioButton()
        Me.btGuardar = New System.Windows.Forms.Button()
        Me.btCancelar = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbCondicion.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 13)
        Me.Label1.Text = "Muestra :"
        Me.Label1.Name = "Label1"
        '
        'txtMuestra
        '
        Me.txtMuestra.Location = New System.Drawing.Point(71, 10)
        Me.txtMuestra.Size = New System.Drawing.Size(103, 20)
        Me.txtMuestra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMuestra.Name = "txtMuestra"
        '
        'gbCondicion
        '
        Me.gbCondicion.Controls.Add(Me.rd0)
        Me.gbCondicion.Controls.Add(Me.rd1)
        Me.gbCondicion.Location = New System.Drawing.Point(12, 38)
        Me.gbCondicion.Size = New System.Drawing.Size(174, 45)
        Me.gbCondicion.TabStop = False
        Me.gbCondicion.Text = "Condición"
        Me.gbCondicion.Name = "gbCondicion"
        '
        'rd0
        '
        Me.rd0.AutoSize = True
        Me.rd0.Location = New System.Drawing.Point(30, 18)
        Me.rd0.Size = New System.Drawing.Size(31, 17)
        Me.rd0.Text = "0"
        Me.rd0.UseVisualStyleBackColor = True
        Me.rd0.Name = "rd0"
        '
        'rd1
        '
        Me.rd1.AutoSize = True
        Me.rd1.Location = New System.Drawing.Point(100, 18)
        Me.rd1.Size = New System.Drawing.Size(31, 17)
        Me.rd1.Text = "1"
        Me.rd1.UseVisualStyleBackColor = True
        Me.rd1.Name = "rd1"
        '
        'btGuardar
        '
        Me.btGuardar.Location = New System.Drawing.Point(12, 92)
        Me.btGuardar.Size = New System.Drawing.Size(75, 23)
        Me.btGuardar.Text = "Guardar"
        Me.btGuardar.UseVisualStyleBackColor = True
        Me.btGuardar.Name = "btGuardar"
        '
        'btCancelar
        '
        Me.btCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btCancelar.Location = New System.Drawing.Point(111, 92)
        Me.btCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btCancelar.Text = "Cancelar"
        Me.btCancelar.UseVisualStyleBackColor = True
        Me.btCancelar.Name = "btCancelar"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ModificarDatoCuantitativoCondicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.btGuardar
        Me.CancelButton = Me.btCancelar
        Me.ClientSize = New System.Drawing.Size(198, 124)
        Me.Controls.Add(Me.btCancelar)
        Me.Controls.Add(Me.btGuardar)
        Me.Controls.Add(Me.gbCondicion)
        Me.Controls.Add(Me.txtMuestra)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modificar dato"
        Me.Name = "ModificarDatoCuantitativoCondicion"
        Me.gbCondicion.ResumeLayout(False)
        Me.gbCondicion.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMuestra As System.Windows.Forms.TextBox
    Friend WithEvents gbCondicion As System.Windows.Forms.GroupBox
    Friend WithEvents rd0 As System.Windows.Forms.RadioButton
    Friend WithEvents rd1 As System.Windows.Forms.RadioButton
    Friend WithEvents btGuardar As System.Windows.Forms.Button
    Friend WithEvents btCancelar As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
