<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigMuestASCualitativo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigMuestASCualitativo))
        Me.Label4 = New System.Windows.Forms.Label
        Me.rdIntroducirManual = New System.Windows.Forms.RadioButton
        Me.pnFichero = New System.Windows.Forms.Panel
        Me.gbSeleccionarArchivo = New System.Windows.Forms.GroupBox
        Me.rdEsCondicion = New System.Windows.Forms.RadioButton
        Me.btImportarExcel = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.btFicheroImportar = New System.Windows.Forms.Button
        Me.txtFicheroSeleccionado = New System.Windows.Forms.TextBox
        Me.rdIntroducirNo = New System.Windows.Forms.RadioButton
        Me.rdAddCualitativo = New System.Windows.Forms.RadioButton
        Me.btAddCualitativo = New System.Windows.Forms.Button
        Me.btAceptar = New System.Windows.Forms.Button
        Me.contenedorPaginas = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.gbImportar = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.btImportarGenerada = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnMuestras = New System.Windows.Forms.Panel
        Me.gbMuestras = New System.Windows.Forms.GroupBox
        Me.rdMuestraX = New System.Windows.Forms.RadioButton
        Me.rdIntroducirGenerada = New System.Windows.Forms.RadioButton
        Me.pnIntroducirManual = New System.Windows.Forms.Panel
        Me.gbTipoMuestreo = New System.Windows.Forms.GroupBox
        Me.gbAddCualitativo = New System.Windows.Forms.GroupBox
        Me.cbNumeroCualitativo = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.rdIntroducirImportar = New System.Windows.Forms.RadioButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.pnFichero.SuspendLayout()
        Me.gbSeleccionarArchivo.SuspendLayout()
        Me.contenedorPaginas.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbImportar.SuspendLayout()
        Me.pnMuestras.SuspendLayout()
        Me.gbMuestras.SuspendLayout()
        Me.pnIntroducirManual.SuspendLayout()
        Me.gbTipoMuestreo.SuspendLayout()
        Me.gbAddCualitativo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(6, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Nota :"
        '
        'rdIntroducirManual
        '
        Me.rdIntroducirManual.AutoSize = True
        Me.rdIntroducirManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirManual.Location = New System.Drawing.Point(79, 283)
        Me.rdIntroducirManual.Name = "rdIntroducirManual"
        Me.rdIntroducirManual.Size = New System.Drawing.Size(201, 20)
        Me.rdIntroducirManual.TabIndex = 1
        Me.rdIntroducirManual.Text = "Introducir datos manualmente"
        Me.rdIntroducirManual.UseVisualStyleBackColor = True
        '
        'pnFichero
        '
        Me.pnFichero.Controls.Add(Me.gbSeleccionarArchivo)
        Me.pnFichero.Location = New System.Drawing.Point(6, 184)
        Me.pnFichero.Name = "pnFichero"
        Me.pnFichero.Size = New System.Drawing.Size(531, 95)
        Me.pnFichero.TabIndex = 6
        '
        'gbSeleccionarArchivo
        '
        Me.gbSeleccionarArchivo.Controls.Add(Me.rdEsCondicion)
        Me.gbSeleccionarArchivo.Controls.Add(Me.btImportarExcel)
        Me.gbSeleccionarArchivo.Controls.Add(Me.Label3)
        Me.gbSeleccionarArchivo.Controls.Add(Me.btFicheroImportar)
        Me.gbSeleccionarArchivo.Controls.Add(Me.txtFicheroSeleccionado)
        Me.gbSeleccionarArchivo.Location = New System.Drawing.Point(104, -1)
        Me.gbSeleccionarArchivo.Name = "gbSeleccionarArchivo"
        Me.gbSeleccionarArchivo.Size = New System.Drawing.Size(332, 83)
        Me.gbSeleccionarArchivo.TabIndex = 8
        Me.gbSeleccionarArchivo.TabStop = False
        '
        'rdEsCondicion
        '
        Me.rdEsCondicion.AutoSize = True
        Me.rdEsCondicion.Location = New System.Drawing.Point(10, 57)
        Me.rdEsCondicion.Name = "rdEsCondicion"
        Me.rdEsCondicion.Size = New System.Drawing.Size(109, 17)
        Me.rdEsCondicion.TabIndex = 16
        Me.rdEsCondicion.TabStop = True
        Me.rdEsCondicion.Text = "Datos cualitativos"
        Me.rdEsCondicion.UseVisualStyleBackColor = True
        Me.rdEsCondicion.Visible = False
        '
        'btImportarExcel
        '
        Me.btImportarExcel.Location = New System.Drawing.Point(226, 51)
        Me.btImportarExcel.Name = "btImportarExcel"
        Me.btImportarExcel.Size = New System.Drawing.Size(94, 23)
        Me.btImportarExcel.TabIndex = 18
        Me.btImportarExcel.Text = "Importar"
        Me.btImportarExcel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Archivo de datos :"
        '
        'btFicheroImportar
        '
        Me.btFicheroImportar.Location = New System.Drawing.Point(291, 15)
        Me.btFicheroImportar.Name = "btFicheroImportar"
        Me.btFicheroImportar.Size = New System.Drawing.Size(29, 20)
        Me.btFicheroImportar.TabIndex = 3
        Me.btFicheroImportar.Text = "..."
        Me.btFicheroImportar.UseVisualStyleBackColor = True
        '
        'txtFicheroSeleccionado
        '
        Me.txtFicheroSeleccionado.Location = New System.Drawing.Point(106, 15)
        Me.txtFicheroSeleccionado.Name = "txtFicheroSeleccionado"
        Me.txtFicheroSeleccionado.ReadOnly = True
        Me.txtFicheroSeleccionado.Size = New System.Drawing.Size(179, 20)
        Me.txtFicheroSeleccionado.TabIndex = 4
        '
        'rdIntroducirNo
        '
        Me.rdIntroducirNo.AutoSize = True
        Me.rdIntroducirNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirNo.Location = New System.Drawing.Point(0, 380)
        Me.rdIntroducirNo.Name = "rdIntroducirNo"
        Me.rdIntroducirNo.Size = New System.Drawing.Size(409, 20)
        Me.rdIntroducirNo.TabIndex = 7
        Me.rdIntroducirNo.Text = "No importar ni introducir datos, la muestra ya contiene elementos"
        Me.rdIntroducirNo.UseVisualStyleBackColor = True
        Me.rdIntroducirNo.Visible = False
        '
        'rdAddCualitativo
        '
        Me.rdAddCualitativo.AutoSize = True
        Me.rdAddCualitativo.Location = New System.Drawing.Point(6, 12)
        Me.rdAddCualitativo.Name = "rdAddCualitativo"
        Me.rdAddCualitativo.Size = New System.Drawing.Size(109, 17)
        Me.rdAddCualitativo.TabIndex = 10
        Me.rdAddCualitativo.Text = "Datos cualitativos"
        Me.rdAddCualitativo.UseVisualStyleBackColor = True
        '
        'btAddCualitativo
        '
        Me.btAddCualitativo.Location = New System.Drawing.Point(185, 15)
        Me.btAddCualitativo.Name = "btAddCualitativo"
        Me.btAddCualitativo.Size = New System.Drawing.Size(67, 21)
        Me.btAddCualitativo.TabIndex = 7
        Me.btAddCualitativo.Text = "Añadir"
        Me.btAddCualitativo.UseVisualStyleBackColor = True
        '
        'btAceptar
        '
        Me.btAceptar.Location = New System.Drawing.Point(484, 472)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.TabIndex = 9
        Me.btAceptar.Text = "Cerrar"
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'contenedorPaginas
        '
        Me.contenedorPaginas.Controls.Add(Me.TabPage2)
        Me.contenedorPaginas.Location = New System.Drawing.Point(8, 8)
        Me.contenedorPaginas.Name = "contenedorPaginas"
        Me.contenedorPaginas.SelectedIndex = 0
        Me.contenedorPaginas.Size = New System.Drawing.Size(551, 460)
        Me.contenedorPaginas.TabIndex = 8
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.rdIntroducirManual)
        Me.TabPage2.Controls.Add(Me.gbImportar)
        Me.TabPage2.Controls.Add(Me.pnMuestras)
        Me.TabPage2.Controls.Add(Me.rdIntroducirGenerada)
        Me.TabPage2.Controls.Add(Me.pnIntroducirManual)
        Me.TabPage2.Controls.Add(Me.rdIntroducirNo)
        Me.TabPage2.Controls.Add(Me.pnFichero)
        Me.TabPage2.Controls.Add(Me.rdIntroducirImportar)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(543, 434)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Inserción de datos"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gbImportar
        '
        Me.gbImportar.Controls.Add(Me.Label12)
        Me.gbImportar.Controls.Add(Me.btImportarGenerada)
        Me.gbImportar.Controls.Add(Me.Label13)
        Me.gbImportar.Location = New System.Drawing.Point(110, 90)
        Me.gbImportar.Name = "gbImportar"
        Me.gbImportar.Size = New System.Drawing.Size(332, 60)
        Me.gbImportar.TabIndex = 15
        Me.gbImportar.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(21, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Nota :"
        '
        'btImportarGenerada
        '
        Me.btImportarGenerada.Location = New System.Drawing.Point(121, 13)
        Me.btImportarGenerada.Name = "btImportarGenerada"
        Me.btImportarGenerada.Size = New System.Drawing.Size(94, 23)
        Me.btImportarGenerada.TabIndex = 14
        Me.btImportarGenerada.Text = "Importar"
        Me.btImportarGenerada.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(56, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(256, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "La muestra debe estar generada y la ventana abierta"
        '
        'pnMuestras
        '
        Me.pnMuestras.Controls.Add(Me.gbMuestras)
        Me.pnMuestras.Location = New System.Drawing.Point(6, 6)
        Me.pnMuestras.Name = "pnMuestras"
        Me.pnMuestras.Size = New System.Drawing.Size(531, 62)
        Me.pnMuestras.TabIndex = 5
        '
        'gbMuestras
        '
        Me.gbMuestras.Controls.Add(Me.rdMuestraX)
        Me.gbMuestras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMuestras.Location = New System.Drawing.Point(175, 5)
        Me.gbMuestras.Name = "gbMuestras"
        Me.gbMuestras.Size = New System.Drawing.Size(198, 48)
        Me.gbMuestras.TabIndex = 4
        Me.gbMuestras.TabStop = False
        Me.gbMuestras.Text = "Muestra sobre la que actuar"
        '
        'rdMuestraX
        '
        Me.rdMuestraX.AutoSize = True
        Me.rdMuestraX.Checked = True
        Me.rdMuestraX.Location = New System.Drawing.Point(59, 20)
        Me.rdMuestraX.Name = "rdMuestraX"
        Me.rdMuestraX.Size = New System.Drawing.Size(74, 20)
        Me.rdMuestraX.TabIndex = 0
        Me.rdMuestraX.TabStop = True
        Me.rdMuestraX.Text = "Muestra"
        Me.rdMuestraX.UseVisualStyleBackColor = True
        '
        'rdIntroducirGenerada
        '
        Me.rdIntroducirGenerada.AutoSize = True
        Me.rdIntroducirGenerada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirGenerada.Location = New System.Drawing.Point(79, 72)
        Me.rdIntroducirGenerada.Name = "rdIntroducirGenerada"
        Me.rdIntroducirGenerada.Size = New System.Drawing.Size(188, 20)
        Me.rdIntroducirGenerada.TabIndex = 13
        Me.rdIntroducirGenerada.TabStop = True
        Me.rdIntroducirGenerada.Text = "Importar muestra generada"
        Me.rdIntroducirGenerada.UseVisualStyleBackColor = True
        '
        'pnIntroducirManual
        '
        Me.pnIntroducirManual.Controls.Add(Me.gbTipoMuestreo)
        Me.pnIntroducirManual.Location = New System.Drawing.Point(40, 303)
        Me.pnIntroducirManual.Name = "pnIntroducirManual"
        Me.pnIntroducirManual.Size = New System.Drawing.Size(497, 125)
        Me.pnIntroducirManual.TabIndex = 12
        '
        'gbTipoMuestreo
        '
        Me.gbTipoMuestreo.Controls.Add(Me.gbAddCualitativo)
        Me.gbTipoMuestreo.Controls.Add(Me.Label7)
        Me.gbTipoMuestreo.Controls.Add(Me.Label4)
        Me.gbTipoMuestreo.Controls.Add(Me.rdAddCualitativo)
        Me.gbTipoMuestreo.Location = New System.Drawing.Point(70, 1)
        Me.gbTipoMuestreo.Name = "gbTipoMuestreo"
        Me.gbTipoMuestreo.Size = New System.Drawing.Size(332, 111)
        Me.gbTipoMuestreo.TabIndex = 12
        Me.gbTipoMuestreo.TabStop = False
        '
        'gbAddCualitativo
        '
        Me.gbAddCualitativo.Controls.Add(Me.btAddCualitativo)
        Me.gbAddCualitativo.Controls.Add(Me.cbNumeroCualitativo)
        Me.gbAddCualitativo.Controls.Add(Me.Label2)
        Me.gbAddCualitativo.Location = New System.Drawing.Point(33, 32)
        Me.gbAddCualitativo.Name = "gbAddCualitativo"
        Me.gbAddCualitativo.Size = New System.Drawing.Size(264, 47)
        Me.gbAddCualitativo.TabIndex = 9
        Me.gbAddCualitativo.TabStop = False
        '
        'cbNumeroCualitativo
        '
        Me.cbNumeroCualitativo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNumeroCualitativo.FormattingEnabled = True
        Me.cbNumeroCualitativo.Location = New System.Drawing.Point(49, 15)
        Me.cbNumeroCualitativo.Name = "cbNumeroCualitativo"
        Me.cbNumeroCualitativo.Size = New System.Drawing.Size(107, 21)
        Me.cbNumeroCualitativo.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Dato :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(42, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Los datos se añadirán al final"
        '
        'rdIntroducirImportar
        '
        Me.rdIntroducirImportar.AutoSize = True
        Me.rdIntroducirImportar.Checked = True
        Me.rdIntroducirImportar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirImportar.Location = New System.Drawing.Point(79, 166)
        Me.rdIntroducirImportar.Name = "rdIntroducirImportar"
        Me.rdIntroducirImportar.Size = New System.Drawing.Size(354, 20)
        Me.rdIntroducirImportar.TabIndex = 0
        Me.rdIntroducirImportar.TabStop = True
        Me.rdIntroducirImportar.Text = "Importar muestra desde un fichero de Excel (*.xls, *.xlsx)"
        Me.rdIntroducirImportar.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ConfigMuestASCualitativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 502)
        Me.Controls.Add(Me.btAceptar)
        Me.Controls.Add(Me.contenedorPaginas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfigMuestASCualitativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel de configuración de muestras"
        Me.pnFichero.ResumeLayout(False)
        Me.gbSeleccionarArchivo.ResumeLayout(False)
        Me.gbSeleccionarArchivo.PerformLayout()
        Me.contenedorPaginas.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.gbImportar.ResumeLayout(False)
        Me.gbImportar.PerformLayout()
        Me.pnMuestras.ResumeLayout(False)
        Me.gbMuestras.ResumeLayout(False)
        Me.gbMuestras.PerformLayout()
        Me.pnIntroducirManual.ResumeLayout(False)
        Me.gbTipoMuestreo.ResumeLayout(False)
        Me.gbTipoMuestreo.PerformLayout()
        Me.gbAddCualitativo.ResumeLayout(False)
        Me.gbAddCualitativo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rdIntroducirManual As System.Windows.Forms.RadioButton
    Friend WithEvents pnFichero As System.Windows.Forms.Panel
    Friend WithEvents gbSeleccionarArchivo As System.Windows.Forms.GroupBox
    Friend WithEvents rdEsCondicion As System.Windows.Forms.RadioButton
    Friend WithEvents btImportarExcel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btFicheroImportar As System.Windows.Forms.Button
    Friend WithEvents txtFicheroSeleccionado As System.Windows.Forms.TextBox
    Friend WithEvents rdIntroducirNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdAddCualitativo As System.Windows.Forms.RadioButton
    Friend WithEvents btAddCualitativo As System.Windows.Forms.Button
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents contenedorPaginas As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents gbImportar As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btImportarGenerada As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pnMuestras As System.Windows.Forms.Panel
    Friend WithEvents gbMuestras As System.Windows.Forms.GroupBox
    Friend WithEvents rdMuestraX As System.Windows.Forms.RadioButton
    Friend WithEvents rdIntroducirGenerada As System.Windows.Forms.RadioButton
    Friend WithEvents pnIntroducirManual As System.Windows.Forms.Panel
    Friend WithEvents gbTipoMuestreo As System.Windows.Forms.GroupBox
    Friend WithEvents gbAddCualitativo As System.Windows.Forms.GroupBox
    Friend WithEvents cbNumeroCualitativo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdIntroducirImportar As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
