<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AleatorioSimpleCuantitativoNoCondicion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AleatorioSimpleCuantitativoNoCondicion))
        Me.btConfiguracionMuestras = New System.Windows.Forms.Button()
        Me.lstMuestras = New System.Windows.Forms.ListView()
        Me.btAddMuestra = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTamaPo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTamaMu = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMediaMuestral = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCuasiVarianza = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEstimadorMedia = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtEstimadorTotal = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtVarianzaMedia = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtVarianzaTotal = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtErrorMedia = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtErrorTotal = New System.Windows.Forms.TextBox()
        Me.btRecalcular = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'btConfiguracionMuestras
        '
        Me.btConfiguracionMuestras.Location = New System.Drawing.Point(4, 7)
        Me.btConfiguracionMuestras.Size = New System.Drawing.Size(169, 40)
        Me.btConfiguracionMuestras.Text = "Configuración de las muestras"
        Me.btConfiguracionMuestras.UseVisualStyleBackColor = True
        Me.btConfiguracionMuestras.Name = "btConfiguracionMuestras"
        '
        'lstMuestras
        '
        Me.lstMuestras.FullRowSelect = True
        Me.lstMuestras.GridLines = True
        Me.lstMuestras.Location = New System.Drawing.Point(4, 54)
        Me.lstMuestras.Size = New System.Drawing.Size(169, 330)
        Me.lstMuestras.UseCompatibleStateImageBehavior = False
        Me.lstMuestras.View = System.Windows.Forms.View.Details
        Me.lstMuestras.Name = "lstMuestras"
        '
        'btAddMuestra
        '
        Me.btAddMuestra.Location = New System.Drawing.Point(4, 390)
        Me.btAddMuestra.Size = New System.Drawing.Size(169, 25)
        Me.btAddMuestra.Text = "Introducir muestra manualmente"
        Me.btAddMuestra.UseVisualStyleBackColor = True
        Me.btAddMuestra.Name = "btAddMuestra"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(185, 16)
        Me.Label2.Text = "N :"
        Me.Label2.Name = "Label2"
        '
        'txtTamaPo
        '
        Me.txtTamaPo.Location = New System.Drawing.Point(210, 13)
        Me.txtTamaPo.Size = New System.Drawing.Size(111, 20)
        Me.txtTamaPo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTamaPo.Name = "txtTamaPo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(335, 16)
        Me.Label3.Text = "n :"
        Me.Label3.Name = "Label3"
        '
        'txtTamaMu
        '
        Me.txtTamaMu.Location = New System.Drawing.Point(360, 13)
        Me.txtTamaMu.Size = New System.Drawing.Size(111, 20)
        Me.txtTamaMu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTamaMu.ReadOnly = True
        Me.txtTamaMu.BackColor = System.Drawing.Color.White
        Me.txtTamaMu.Name = "txtTamaMu"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(185, 45)
        Me.Label4.Text = "Media muestral :"
        Me.Label4.Name = "Label4"
        '
        'txtMediaMuestral
        '
        Me.txtMediaMuestral.Location = New System.Drawing.Point(290, 42)
        Me.txtMediaMuestral.Size = New System.Drawing.Size(120, 20)
        Me.txtMediaMuestral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMediaMuestral.ReadOnly = True
        Me.txtMediaMuestral.BackColor = System.Drawing.Color.White
        Me.txtMediaMuestral.Name = "txtMediaMuestral"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(185, 71)
        Me.Label5.Text = "Cuasivarianza :"
        Me.Label5.Name = "Label5"
        '
        'txtCuasiVarianza
        '
        Me.txtCuasiVarianza.Location = New System.Drawing.Point(290, 68)
        Me.txtCuasiVarianza.Size = New System.Drawing.Size(120, 20)
        Me.txtCuasiVarianza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCuasiVarianza.ReadOnly = True
        Me.txtCuasiVarianza.BackColor = System.Drawing.Color.White
        Me.txtCuasiVarianza.Name = "txtCuasiVarianza"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.txtEstimadorMedia)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.txtEstimadorTotal)
        Me.GroupBox5.Location = New System.Drawing.Point(185, 100)
        Me.GroupBox5.Size = New System.Drawing.Size(360, 75)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Estimadores"
        Me.GroupBox5.Name = "GroupBox5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 22)
        Me.Label6.Text = "Media :"
        Me.Label6.Name = "Label6"
        '
        'txtEstimadorMedia
        '
        Me.txtEstimadorMedia.Location = New System.Drawing.Point(110, 19)
        Me.txtEstimadorMedia.Size = New System.Drawing.Size(120, 20)
        Me.txtEstimadorMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEstimadorMedia.ReadOnly = True
        Me.txtEstimadorMedia.BackColor = System.Drawing.Color.White
        Me.txtEstimadorMedia.Name = "txtEstimadorMedia"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 48)
        Me.Label7.Text = "Total :"
        Me.Label7.Name = "Label7"
        '
        'txtEstimadorTotal
        '
        Me.txtEstimadorTotal.Location = New System.Drawing.Point(110, 45)
        Me.txtEstimadorTotal.Size = New System.Drawing.Size(120, 20)
        Me.txtEstimadorTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtEstimadorTotal.ReadOnly = True
        Me.txtEstimadorTotal.BackColor = System.Drawing.Color.White
        Me.txtEstimadorTotal.Name = "txtEstimadorTotal"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.txtVarianzaMedia)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.txtVarianzaTotal)
        Me.GroupBox7.Location = New System.Drawing.Point(185, 185)
        Me.GroupBox7.Size = New System.Drawing.Size(360, 75)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Varianzas estimadas"
        Me.GroupBox7.Name = "GroupBox7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 22)
        Me.Label8.Text = "Media :"
        Me.Label8.Name = "Label8"
        '
        'txtVarianzaMedia
        '
        Me.txtVarianzaMedia.Location = New System.Drawing.Point(110, 19)
        Me.txtVarianzaMedia.Size = New System.Drawing.Size(120, 20)
        Me.txtVarianzaMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVarianzaMedia.ReadOnly = True
        Me.txtVarianzaMedia.BackColor = System.Drawing.Color.White
        Me.txtVarianzaMedia.Name = "txtVarianzaMedia"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 48)
        Me.Label9.Text = "Total :"
        Me.Label9.Name = "Label9"
        '
        'txtVarianzaTotal
        '
        Me.txtVarianzaTotal.Location = New System.Drawing.Point(110, 45)
        Me.txtVarianzaTotal.Size = New System.Drawing.Size(120, 20)
        Me.txtVarianzaTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVarianzaTotal.ReadOnly = True
        Me.txtVarianzaTotal.BackColor = System.Drawing.Color.White
        Me.txtVarianzaTotal.Name = "txtVarianzaTotal"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.txtErrorMedia)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.txtErrorTotal)
        Me.GroupBox8.Location = New System.Drawing.Point(185, 270)
        Me.GroupBox8.Size = New System.Drawing.Size(360, 75)
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Errores de estimación"
        Me.GroupBox8.Name = "GroupBox8"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 22)
        Me.Label10.Text = "Media :"
        Me.Label10.Name = "Label10"
        '
        'txtErrorMedia
        '
        Me.txtErrorMedia.Location = New System.Drawing.Point(110, 19)
        Me.txtErrorMedia.Size = New System.Drawing.Size(120, 20)
        Me.txtErrorMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtErrorMedia.ReadOnly = True
        Me.txtErrorMedia.BackColor = System.Drawing.Color.White
        Me.txtErrorMedia.Name = "txtErrorMedia"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 48)
        Me.Label11.Text = "Total :"
        Me.Label11.Name = "Label11"
        '
        'txtErrorTotal
        '
        Me.txtErrorTotal.Location = New System.Drawing.Point(110, 45)
        Me.txtErrorTotal.Size = New System.Drawing.Size(120, 20)
        Me.txtErrorTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtErrorTotal.ReadOnly = True
        Me.txtErrorTotal.BackColor = System.Drawing.Color.White
        Me.txtErrorTotal.Name = "txtErrorTotal"
        '
        'btRecalcular
        '
        Me.btRecalcular.Location = New System.Drawing.Point(470, 389)
        Me.btRecalcular.Size = New System.Drawing.Size(74, 23)
        Me.btRecalcular.Text = "Recalcular"
        Me.btRecalcular.UseVisualStyleBackColor = True
        Me.btRecalcular.Name = "btRecalcular"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'AleatorioSimpleCuantitativoNoCondicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 421)
        Me.Controls.Add(Me.btRecalcular)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.txtCuasiVarianza)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMediaMuestral)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTamaMu)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTamaPo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btAddMuestra)
        Me.Controls.Add(Me.lstMuestras)
        Me.Controls.Add(Me.btConfiguracionMuestras)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Muestreo Aleatorio Simple - Datos cuantitativos"
        Me.Name = "AleatorioSimpleCuantitativoNoCondicion"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btConfiguracionMuestras As System.Windows.Forms.Button
    Friend WithEvents lstMuestras As System.Windows.Forms.ListView
    Friend WithEvents btAddMuestra As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTamaPo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTamaMu As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMediaMuestral As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCuasiVarianza As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEstimadorMedia As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtEstimadorTotal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtVarianzaMedia As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtVarianzaTotal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtErrorMedia As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtErrorTotal As System.Windows.Forms.TextBox
    Friend WithEvents btRecalcular As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
