<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Licencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Licencia))
        Me.lbLicencia = New System.Windows.Forms.Label()
        Me.btAceptar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbLicencia
        '
        Me.lbLicencia.Location = New System.Drawing.Point(12, 12)
        Me.lbLicencia.Size = New System.Drawing.Size(346, 60)
        Me.lbLicencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbLicencia.Text = "Muestreo Estadístico - versión " & version_actual_a_mostrar & vbCrLf & vbCrLf & "Todos los derechos reservados."
        Me.lbLicencia.Name = "lbLicencia"
        '
        'btAceptar
        '
        Me.btAceptar.Location = New System.Drawing.Point(147, 80)
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.Text = "Aceptar"
        Me.btAceptar.UseVisualStyleBackColor = True
        Me.btAceptar.Name = "btAceptar"
        '
        'Licencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.btAceptar
        Me.ClientSize = New System.Drawing.Size(370, 112)
        Me.Controls.Add(Me.btAceptar)
        Me.Controls.Add(Me.lbLicencia)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Licencia"
        Me.Name = "Licencia"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbLicencia As System.Windows.Forms.Label
    Friend WithEvents btAceptar As System.Windows.Forms.Button
End Class
