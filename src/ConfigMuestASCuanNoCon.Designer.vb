<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigMuestASCuanNoCon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigMuestASCuanNoCon))
        Me.pnMuestras = New System.Windows.Forms.Panel()
        Me.gbMuestras = New System.Windows.Forms.GroupBox()
        Me.rdMuestraX = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnFichero = New System.Windows.Forms.Panel()
        Me.gbSeleccionarArchivo = New System.Windows.Forms.GroupBox()
        Me.btImportarExcel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btFicheroImportar = New System.Windows.Forms.Button()
        Me.txtFicheroSeleccionado = New System.Windows.Forms.TextBox()
        Me.rdEsCondicion = New System.Windows.Forms.RadioButton()
        Me.rdEsMuestra = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btImportarGenerada = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rdIntroducirManual = New System.Windows.Forms.RadioButton()
        Me.gbImportar = New System.Windows.Forms.GroupBox()
        Me.gbAddCuantitativo = New System.Windows.Forms.GroupBox()
        Me.btAddCuantitativo = New System.Windows.Forms.Button()
        Me.txtNumeroCuantitativo = New System.Windows.Forms.TextBox()
        Me.gbTipoMuestreo = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.contenedorPaginas = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.rdIntroducirGenerada = New System.Windows.Forms.RadioButton()
        Me.pnIntroducirManual = New System.Windows.Forms.Panel()
        Me.rdAddCuantitativo = New System.Windows.Forms.RadioButton()
        Me.gbAddCualitativo = New System.Windows.Forms.GroupBox()
        Me.btAddCualitativo = New System.Windows.Forms.Button()
        Me.cbNumeroCualitativo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdAddCualitativo = New System.Windows.Forms.RadioButton()
        Me.rdIntroducirNo = New System.Windows.Forms.RadioButton()
        Me.rdIntroducirImportar = New System.Windows.Forms.RadioButton()
        Me.btAceptar = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pnMuestras.SuspendLayout()
        Me.gbMuestras.SuspendLayout()
        Me.pnFichero.SuspendLayout()
        Me.gbSeleccionarArchivo.SuspendLayout()
        Me.gbImportar.SuspendLayout()
        Me.gbAddCuantitativo.SuspendLayout()
        Me.gbTipoMuestreo.SuspendLayout()
        Me.contenedorPaginas.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnIntroducirManual.SuspendLayout()
        Me.gbAddCualitativo.SuspendLayout()
        Me.SuspendLayout()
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
        Me.gbMuestras.Location = New System.Drawing.Point(165, 5)
        Me.gbMuestras.Name = "gbMuestras"
        Me.gbMuestras.Size = New System.Drawing.Size(197, 48)
        Me.gbMuestras.TabIndex = 4
        Me.gbMuestras.TabStop = False
        Me.gbMuestras.Text = "Muestra sobre la que actuar"
        '
        'rdMuestraX
        '
        Me.rdMuestraX.AutoSize = True
        Me.rdMuestraX.Checked = True
        Me.rdMuestraX.Location = New System.Drawing.Point(60, 20)
        Me.rdMuestraX.Name = "rdMuestraX"
        Me.rdMuestraX.Size = New System.Drawing.Size(74, 20)
        Me.rdMuestraX.TabIndex = 0
        Me.rdMuestraX.TabStop = True
        Me.rdMuestraX.Text = "Muestra"
        Me.rdMuestraX.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Dato :"
        '
        'pnFichero
        '
        Me.pnFichero.Controls.Add(Me.gbSeleccionarArchivo)
        Me.pnFichero.Location = New System.Drawing.Point(6, 183)
        Me.pnFichero.Name = "pnFichero"
        Me.pnFichero.Size = New System.Drawing.Size(531, 95)
        Me.pnFichero.TabIndex = 6
        '
        'gbSeleccionarArchivo
        '
        Me.gbSeleccionarArchivo.Controls.Add(Me.btImportarExcel)
        Me.gbSeleccionarArchivo.Controls.Add(Me.Label3)
        Me.gbSeleccionarArchivo.Controls.Add(Me.btFicheroImportar)
        Me.gbSeleccionarArchivo.Controls.Add(Me.txtFicheroSeleccionado)
        Me.gbSeleccionarArchivo.Controls.Add(Me.rdEsCondicion)
        Me.gbSeleccionarArchivo.Controls.Add(Me.rdEsMuestra)
        Me.gbSeleccionarArchivo.Location = New System.Drawing.Point(104, 1)
        Me.gbSeleccionarArchivo.Name = "gbSeleccionarArchivo"
        Me.gbSeleccionarArchivo.Size = New System.Drawing.Size(332, 73)
        Me.gbSeleccionarArchivo.TabIndex = 8
        Me.gbSeleccionarArchivo.TabStop = False
        '
        'btImportarExcel
        '
        Me.btImportarExcel.Location = New System.Drawing.Point(226, 41)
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
        'rdEsCondicion
        '
        Me.rdEsCondicion.AutoSize = True
        Me.rdEsCondicion.Location = New System.Drawing.Point(10, 55)
        Me.rdEsCondicion.Name = "rdEsCondicion"
        Me.rdEsCondicion.Size = New System.Drawing.Size(109, 17)
        Me.rdEsCondicion.TabIndex = 16
        Me.rdEsCondicion.TabStop = True
        Me.rdEsCondicion.Text = "Datos cualitativos"
        Me.rdEsCondicion.UseVisualStyleBackColor = True
        Me.rdEsCondicion.Visible = False
        '
        'rdEsMuestra
        '
        Me.rdEsMuestra.AutoSize = True
        Me.rdEsMuestra.Location = New System.Drawing.Point(10, 32)
        Me.rdEsMuestra.Name = "rdEsMuestra"
        Me.rdEsMuestra.Size = New System.Drawing.Size(116, 17)
        Me.rdEsMuestra.TabIndex = 19
        Me.rdEsMuestra.TabStop = True
        Me.rdEsMuestra.Text = "Datos cuantitativos"
        Me.rdEsMuestra.UseVisualStyleBackColor = True
        Me.rdEsMuestra.Visible = False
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
        'rdIntroducirManual
        '
        Me.rdIntroducirManual.AutoSize = True
        Me.rdIntroducirManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirManual.Location = New System.Drawing.Point(79, 277)
        Me.rdIntroducirManual.Name = "rdIntroducirManual"
        Me.rdIntroducirManual.Size = New System.Drawing.Size(201, 20)
        Me.rdIntroducirManual.TabIndex = 1
        Me.rdIntroducirManual.Text = "Introducir datos manualmente"
        Me.rdIntroducirManual.UseVisualStyleBackColor = True
        '
        'gbImportar
        '
        Me.gbImportar.Controls.Add(Me.Label12)
        Me.gbImportar.Controls.Add(Me.btImportarGenerada)
        Me.gbImportar.Controls.Add(Me.Label13)
        Me.gbImportar.Location = New System.Drawing.Point(110, 91)
        Me.gbImportar.Name = "gbImportar"
        Me.gbImportar.Size = New System.Drawing.Size(332, 60)
        Me.gbImportar.TabIndex = 15
        Me.gbImportar.TabStop = False
        '
        'gbAddCuantitativo
        '
        Me.gbAddCuantitativo.Controls.Add(Me.btAddCuantitativo)
        Me.gbAddCuantitativo.Controls.Add(Me.txtNumeroCuantitativo)
        Me.gbAddCuantitativo.Controls.Add(Me.Label10)
        Me.gbAddCuantitativo.Location = New System.Drawing.Point(35, 18)
        Me.gbAddCuantitativo.Name = "gbAddCuantitativo"
        Me.gbAddCuantitativo.Size = New System.Drawing.Size(264, 47)
        Me.gbAddCuantitativo.TabIndex = 9
        Me.gbAddCuantitativo.TabStop = False
        '
        'btAddCuantitativo
        '
        Me.btAddCuantitativo.Location = New System.Drawing.Point(185, 15)
        Me.btAddCuantitativo.Name = "btAddCuantitativo"
        Me.btAddCuantitativo.Size = New System.Drawing.Size(67, 20)
        Me.btAddCuantitativo.TabIndex = 7
        Me.btAddCuantitativo.Text = "Añadir"
        Me.btAddCuantitativo.UseVisualStyleBackColor = True
        '
        'txtNumeroCuantitativo
        '
        Me.txtNumeroCuantitativo.Location = New System.Drawing.Point(49, 15)
        Me.txtNumeroCuantitativo.Name = "txtNumeroCuantitativo"
        Me.txtNumeroCuantitativo.Size = New System.Drawing.Size(126, 20)
        Me.txtNumeroCuantitativo.TabIndex = 6
        '
        'gbTipoMuestreo
        '
        Me.gbTipoMuestreo.Controls.Add(Me.gbAddCuantitativo)
        Me.gbTipoMuestreo.Controls.Add(Me.Label7)
        Me.gbTipoMuestreo.Controls.Add(Me.Label4)
        Me.gbTipoMuestreo.Location = New System.Drawing.Point(70, 1)
        Me.gbTipoMuestreo.Name = "gbTipoMuestreo"
        Me.gbTipoMuestreo.Size = New System.Drawing.Size(332, 97)
        Me.gbTipoMuestreo.TabIndex = 12
        Me.gbTipoMuestreo.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(39, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Los datos se añadirán al final"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(3, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Nota :"
        '
        'contenedorPaginas
        '
        Me.contenedorPaginas.Controls.Add(Me.TabPage2)
        Me.contenedorPaginas.Location = New System.Drawing.Point(8, 9)
        Me.contenedorPaginas.Name = "contenedorPaginas"
        Me.contenedorPaginas.SelectedIndex = 0
        Me.contenedorPaginas.Size = New System.Drawing.Size(551, 454)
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
        Me.TabPage2.Size = New System.Drawing.Size(543, 428)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Inserción de datos"
        Me.TabPage2.UseVisualStyleBackColor = True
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
        Me.pnIntroducirManual.Controls.Add(Me.rdAddCuantitativo)
        Me.pnIntroducirManual.Controls.Add(Me.gbAddCualitativo)
        Me.pnIntroducirManual.Controls.Add(Me.rdAddCualitativo)
        Me.pnIntroducirManual.Location = New System.Drawing.Point(40, 297)
        Me.pnIntroducirManual.Name = "pnIntroducirManual"
        Me.pnIntroducirManual.Size = New System.Drawing.Size(497, 110)
        Me.pnIntroducirManual.TabIndex = 12
        '
        'rdAddCuantitativo
        '
        Me.rdAddCuantitativo.AutoSize = True
        Me.rdAddCuantitativo.Location = New System.Drawing.Point(3, 17)
        Me.rdAddCuantitativo.Name = "rdAddCuantitativo"
        Me.rdAddCuantitativo.Size = New System.Drawing.Size(116, 17)
        Me.rdAddCuantitativo.TabIndex = 11
        Me.rdAddCuantitativo.Text = "Datos cuantitativos"
        Me.rdAddCuantitativo.UseVisualStyleBackColor = True
        Me.rdAddCuantitativo.Visible = False
        '
        'gbAddCualitativo
        '
        Me.gbAddCualitativo.Controls.Add(Me.btAddCualitativo)
        Me.gbAddCualitativo.Controls.Add(Me.cbNumeroCualitativo)
        Me.gbAddCualitativo.Controls.Add(Me.Label2)
        Me.gbAddCualitativo.Location = New System.Drawing.Point(24, 61)
        Me.gbAddCualitativo.Name = "gbAddCualitativo"
        Me.gbAddCualitativo.Size = New System.Drawing.Size(264, 47)
        Me.gbAddCualitativo.TabIndex = 9
        Me.gbAddCualitativo.TabStop = False
        Me.gbAddCualitativo.Visible = False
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
        'cbNumeroCualitativo
        '
        Me.cbNumeroCualitativo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNumeroCualitativo.FormattingEnabled = True
        Me.cbNumeroCualitativo.Location = New System.Drawing.Point(68, 15)
        Me.cbNumeroCualitativo.Name = "cbNumeroCualitativo"
        Me.cbNumeroCualitativo.Size = New System.Drawing.Size(107, 21)
        Me.cbNumeroCualitativo.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Cantidad :"
        '
        'rdAddCualitativo
        '
        Me.rdAddCualitativo.AutoSize = True
        Me.rdAddCualitativo.Location = New System.Drawing.Point(3, 40)
        Me.rdAddCualitativo.Name = "rdAddCualitativo"
        Me.rdAddCualitativo.Size = New System.Drawing.Size(109, 17)
        Me.rdAddCualitativo.TabIndex = 10
        Me.rdAddCualitativo.Text = "Datos cualitativos"
        Me.rdAddCualitativo.UseVisualStyleBackColor = True
        Me.rdAddCualitativo.Visible = False
        '
        'rdIntroducirNo
        '
        Me.rdIntroducirNo.AutoSize = True
        Me.rdIntroducirNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirNo.Location = New System.Drawing.Point(3, 368)
        Me.rdIntroducirNo.Name = "rdIntroducirNo"
        Me.rdIntroducirNo.Size = New System.Drawing.Size(409, 20)
        Me.rdIntroducirNo.TabIndex = 7
        Me.rdIntroducirNo.Text = "No importar ni introducir datos, la muestra ya contiene elementos"
        Me.rdIntroducirNo.UseVisualStyleBackColor = True
        Me.rdIntroducirNo.Visible = False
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
        'btAceptar
        '
        Me.btAceptar.Location = New System.Drawing.Point(484, 469)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.TabIndex = 9
        Me.btAceptar.Text = "Cerrar"
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ConfigMuestASCuanNoCon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 500)
        Me.Controls.Add(Me.contenedorPaginas)
        Me.Controls.Add(Me.btAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfigMuestASCuanNoCon"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel de configuración de muestras"
        Me.pnMuestras.ResumeLayout(False)
        Me.gbMuestras.ResumeLayout(False)
        Me.gbMuestras.PerformLayout()
        Me.pnFichero.ResumeLayout(False)
        Me.gbSeleccionarArchivo.ResumeLayout(False)
        Me.gbSeleccionarArchivo.PerformLayout()
        Me.gbImportar.ResumeLayout(False)
        Me.gbImportar.PerformLayout()
        Me.gbAddCuantitativo.ResumeLayout(False)
        Me.gbAddCuantitativo.PerformLayout()
        Me.gbTipoMuestreo.ResumeLayout(False)
        Me.gbTipoMuestreo.PerformLayout()
        Me.contenedorPaginas.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.pnIntroducirManual.ResumeLayout(False)
        Me.pnIntroducirManual.PerformLayout()
        Me.gbAddCualitativo.ResumeLayout(False)
        Me.gbAddCualitativo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnMuestras As System.Windows.Forms.Panel
    Friend WithEvents gbMuestras As System.Windows.Forms.GroupBox
    Friend WithEvents rdMuestraX As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnFichero As System.Windows.Forms.Panel
    Friend WithEvents gbSeleccionarArchivo As System.Windows.Forms.GroupBox
    Friend WithEvents btImportarExcel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btFicheroImportar As System.Windows.Forms.Button
    Friend WithEvents txtFicheroSeleccionado As System.Windows.Forms.TextBox
    Friend WithEvents rdEsCondicion As System.Windows.Forms.RadioButton
    Friend WithEvents rdEsMuestra As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btImportarGenerada As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rdIntroducirManual As System.Windows.Forms.RadioButton
    Friend WithEvents gbImportar As System.Windows.Forms.GroupBox
    Friend WithEvents gbAddCuantitativo As System.Windows.Forms.GroupBox
    Friend WithEvents btAddCuantitativo As System.Windows.Forms.Button
    Friend WithEvents txtNumeroCuantitativo As System.Windows.Forms.TextBox
    Friend WithEvents gbTipoMuestreo As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents contenedorPaginas As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents rdIntroducirGenerada As System.Windows.Forms.RadioButton
    Friend WithEvents pnIntroducirManual As System.Windows.Forms.Panel
    Friend WithEvents rdAddCuantitativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdAddCualitativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdIntroducirNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdIntroducirImportar As System.Windows.Forms.RadioButton
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents gbAddCualitativo As System.Windows.Forms.GroupBox
    Friend WithEvents btAddCualitativo As System.Windows.Forms.Button
    Friend WithEvents cbNumeroCualitativo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
