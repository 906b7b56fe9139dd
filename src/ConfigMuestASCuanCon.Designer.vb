<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigMuestASCuanCon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigMuestASCuanCon))
        Me.btImportarExcel = New System.Windows.Forms.Button
        Me.btAceptar = New System.Windows.Forms.Button
        Me.gbMuestras = New System.Windows.Forms.GroupBox
        Me.rdMuestraX = New System.Windows.Forms.RadioButton
        Me.rdEsCondicion = New System.Windows.Forms.RadioButton
        Me.pnMuestras = New System.Windows.Forms.Panel
        Me.rdEsMuestra = New System.Windows.Forms.RadioButton
        Me.btFicheroImportar = New System.Windows.Forms.Button
        Me.gbSeleccionarArchivo = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFicheroSeleccionado = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.pnFichero = New System.Windows.Forms.Panel
        Me.rdIntroducirGenerada = New System.Windows.Forms.RadioButton
        Me.pnIntroducirManual = New System.Windows.Forms.Panel
        Me.gbTipoMuestreo = New System.Windows.Forms.GroupBox
        Me.rdAddCuantitativo = New System.Windows.Forms.RadioButton
        Me.gbAddCualitativo = New System.Windows.Forms.GroupBox
        Me.btAddCualitativo = New System.Windows.Forms.Button
        Me.cbNumeroCualitativo = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.gbAddCuantitativo = New System.Windows.Forms.GroupBox
        Me.btAddCuantitativo = New System.Windows.Forms.Button
        Me.txtNumeroCuantitativo = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.rdAddCualitativo = New System.Windows.Forms.RadioButton
        Me.rdIntroducirNo = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.btImportarGenerada = New System.Windows.Forms.Button
        Me.contenedorPaginas = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.rdIntroducirManual = New System.Windows.Forms.RadioButton
        Me.gbImportar = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.rdIntroducirImportar = New System.Windows.Forms.RadioButton
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.btEliminarCondicion = New System.Windows.Forms.Button
        Me.lbCondicionActual = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.rdNoCondicion = New System.Windows.Forms.RadioButton
        Me.pnCondicion = New System.Windows.Forms.Panel
        Me.gbCondicion = New System.Windows.Forms.GroupBox
        Me.btEstablecerCondicion = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtNumeroCondicion = New System.Windows.Forms.TextBox
        Me.cbCondicion = New System.Windows.Forms.ComboBox
        Me.rdInsertarCondicion = New System.Windows.Forms.RadioButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.gbMuestras.SuspendLayout()
        Me.pnMuestras.SuspendLayout()
        Me.gbSeleccionarArchivo.SuspendLayout()
        Me.pnFichero.SuspendLayout()
        Me.pnIntroducirManual.SuspendLayout()
        Me.gbTipoMuestreo.SuspendLayout()
        Me.gbAddCualitativo.SuspendLayout()
        Me.gbAddCuantitativo.SuspendLayout()
        Me.contenedorPaginas.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbImportar.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnCondicion.SuspendLayout()
        Me.gbCondicion.SuspendLayout()
        Me.SuspendLayout()
        '
        'btImportarExcel
        '
        Me.btImportarExcel.Location = New System.Drawing.Point(226, 62)
        Me.btImportarExcel.Name = "btImportarExcel"
        Me.btImportarExcel.Size = New System.Drawing.Size(94, 23)
        Me.btImportarExcel.TabIndex = 18
        Me.btImportarExcel.Text = "Importar"
        Me.btImportarExcel.UseVisualStyleBackColor = True
        '
        'btAceptar
        '
        Me.btAceptar.Location = New System.Drawing.Point(484, 548)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btAceptar.TabIndex = 7
        Me.btAceptar.Text = "Cerrar"
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'gbMuestras
        '
        Me.gbMuestras.Controls.Add(Me.rdMuestraX)
        Me.gbMuestras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMuestras.Location = New System.Drawing.Point(171, 3)
        Me.gbMuestras.Name = "gbMuestras"
        Me.gbMuestras.Size = New System.Drawing.Size(193, 48)
        Me.gbMuestras.TabIndex = 4
        Me.gbMuestras.TabStop = False
        Me.gbMuestras.Text = "Muestra sobre la que actuar"
        '
        'rdMuestraX
        '
        Me.rdMuestraX.AutoSize = True
        Me.rdMuestraX.Checked = True
        Me.rdMuestraX.Location = New System.Drawing.Point(58, 20)
        Me.rdMuestraX.Name = "rdMuestraX"
        Me.rdMuestraX.Size = New System.Drawing.Size(74, 20)
        Me.rdMuestraX.TabIndex = 0
        Me.rdMuestraX.TabStop = True
        Me.rdMuestraX.Text = "Muestra"
        Me.rdMuestraX.UseVisualStyleBackColor = True
        '
        'rdEsCondicion
        '
        Me.rdEsCondicion.AutoSize = True
        Me.rdEsCondicion.Location = New System.Drawing.Point(10, 68)
        Me.rdEsCondicion.Name = "rdEsCondicion"
        Me.rdEsCondicion.Size = New System.Drawing.Size(109, 17)
        Me.rdEsCondicion.TabIndex = 16
        Me.rdEsCondicion.TabStop = True
        Me.rdEsCondicion.Text = "Datos cualitativos"
        Me.rdEsCondicion.UseVisualStyleBackColor = True
        '
        'pnMuestras
        '
        Me.pnMuestras.Controls.Add(Me.gbMuestras)
        Me.pnMuestras.Location = New System.Drawing.Point(6, 6)
        Me.pnMuestras.Name = "pnMuestras"
        Me.pnMuestras.Size = New System.Drawing.Size(531, 62)
        Me.pnMuestras.TabIndex = 5
        '
        'rdEsMuestra
        '
        Me.rdEsMuestra.AutoSize = True
        Me.rdEsMuestra.Location = New System.Drawing.Point(10, 45)
        Me.rdEsMuestra.Name = "rdEsMuestra"
        Me.rdEsMuestra.Size = New System.Drawing.Size(116, 17)
        Me.rdEsMuestra.TabIndex = 19
        Me.rdEsMuestra.TabStop = True
        Me.rdEsMuestra.Text = "Datos cuantitativos"
        Me.rdEsMuestra.UseVisualStyleBackColor = True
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
        'gbSeleccionarArchivo
        '
        Me.gbSeleccionarArchivo.Controls.Add(Me.rdEsCondicion)
        Me.gbSeleccionarArchivo.Controls.Add(Me.rdEsMuestra)
        Me.gbSeleccionarArchivo.Controls.Add(Me.btImportarExcel)
        Me.gbSeleccionarArchivo.Controls.Add(Me.Label3)
        Me.gbSeleccionarArchivo.Controls.Add(Me.btFicheroImportar)
        Me.gbSeleccionarArchivo.Controls.Add(Me.txtFicheroSeleccionado)
        Me.gbSeleccionarArchivo.Location = New System.Drawing.Point(104, -1)
        Me.gbSeleccionarArchivo.Name = "gbSeleccionarArchivo"
        Me.gbSeleccionarArchivo.Size = New System.Drawing.Size(332, 94)
        Me.gbSeleccionarArchivo.TabIndex = 8
        Me.gbSeleccionarArchivo.TabStop = False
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
        'txtFicheroSeleccionado
        '
        Me.txtFicheroSeleccionado.Location = New System.Drawing.Point(106, 15)
        Me.txtFicheroSeleccionado.Name = "txtFicheroSeleccionado"
        Me.txtFicheroSeleccionado.ReadOnly = True
        Me.txtFicheroSeleccionado.Size = New System.Drawing.Size(179, 20)
        Me.txtFicheroSeleccionado.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(3, 175)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Nota :"
        '
        'pnFichero
        '
        Me.pnFichero.Controls.Add(Me.gbSeleccionarArchivo)
        Me.pnFichero.Location = New System.Drawing.Point(6, 181)
        Me.pnFichero.Name = "pnFichero"
        Me.pnFichero.Size = New System.Drawing.Size(531, 95)
        Me.pnFichero.TabIndex = 6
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
        Me.pnIntroducirManual.Size = New System.Drawing.Size(497, 200)
        Me.pnIntroducirManual.TabIndex = 12
        '
        'gbTipoMuestreo
        '
        Me.gbTipoMuestreo.Controls.Add(Me.rdAddCuantitativo)
        Me.gbTipoMuestreo.Controls.Add(Me.gbAddCualitativo)
        Me.gbTipoMuestreo.Controls.Add(Me.Label7)
        Me.gbTipoMuestreo.Controls.Add(Me.gbAddCuantitativo)
        Me.gbTipoMuestreo.Controls.Add(Me.Label4)
        Me.gbTipoMuestreo.Controls.Add(Me.rdAddCualitativo)
        Me.gbTipoMuestreo.Location = New System.Drawing.Point(70, 1)
        Me.gbTipoMuestreo.Name = "gbTipoMuestreo"
        Me.gbTipoMuestreo.Size = New System.Drawing.Size(332, 193)
        Me.gbTipoMuestreo.TabIndex = 12
        Me.gbTipoMuestreo.TabStop = False
        '
        'rdAddCuantitativo
        '
        Me.rdAddCuantitativo.AutoSize = True
        Me.rdAddCuantitativo.Location = New System.Drawing.Point(6, 13)
        Me.rdAddCuantitativo.Name = "rdAddCuantitativo"
        Me.rdAddCuantitativo.Size = New System.Drawing.Size(116, 17)
        Me.rdAddCuantitativo.TabIndex = 11
        Me.rdAddCuantitativo.Text = "Datos cuantitativos"
        Me.rdAddCuantitativo.UseVisualStyleBackColor = True
        '
        'gbAddCualitativo
        '
        Me.gbAddCualitativo.Controls.Add(Me.btAddCualitativo)
        Me.gbAddCualitativo.Controls.Add(Me.cbNumeroCualitativo)
        Me.gbAddCualitativo.Controls.Add(Me.Label2)
        Me.gbAddCualitativo.Location = New System.Drawing.Point(24, 114)
        Me.gbAddCualitativo.Name = "gbAddCualitativo"
        Me.gbAddCualitativo.Size = New System.Drawing.Size(264, 47)
        Me.gbAddCualitativo.TabIndex = 9
        Me.gbAddCualitativo.TabStop = False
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
        Me.Label7.Location = New System.Drawing.Point(39, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(246, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Los datos se añadirán al final dependiendo del tipo"
        '
        'gbAddCuantitativo
        '
        Me.gbAddCuantitativo.Controls.Add(Me.btAddCuantitativo)
        Me.gbAddCuantitativo.Controls.Add(Me.txtNumeroCuantitativo)
        Me.gbAddCuantitativo.Controls.Add(Me.Label10)
        Me.gbAddCuantitativo.Location = New System.Drawing.Point(24, 31)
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Dato :"
        '
        'rdAddCualitativo
        '
        Me.rdAddCualitativo.AutoSize = True
        Me.rdAddCualitativo.Location = New System.Drawing.Point(6, 95)
        Me.rdAddCualitativo.Name = "rdAddCualitativo"
        Me.rdAddCualitativo.Size = New System.Drawing.Size(109, 17)
        Me.rdAddCualitativo.TabIndex = 10
        Me.rdAddCualitativo.Text = "Datos cualitativos"
        Me.rdAddCualitativo.UseVisualStyleBackColor = True
        '
        'rdIntroducirNo
        '
        Me.rdIntroducirNo.AutoSize = True
        Me.rdIntroducirNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirNo.Location = New System.Drawing.Point(0, 451)
        Me.rdIntroducirNo.Name = "rdIntroducirNo"
        Me.rdIntroducirNo.Size = New System.Drawing.Size(409, 20)
        Me.rdIntroducirNo.TabIndex = 7
        Me.rdIntroducirNo.Text = "No importar ni introducir datos, la muestra ya contiene elementos"
        Me.rdIntroducirNo.UseVisualStyleBackColor = True
        Me.rdIntroducirNo.Visible = False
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
        'contenedorPaginas
        '
        Me.contenedorPaginas.Controls.Add(Me.TabPage2)
        Me.contenedorPaginas.Controls.Add(Me.TabPage3)
        Me.contenedorPaginas.Location = New System.Drawing.Point(8, 8)
        Me.contenedorPaginas.Name = "contenedorPaginas"
        Me.contenedorPaginas.SelectedIndex = 0
        Me.contenedorPaginas.Size = New System.Drawing.Size(551, 535)
        Me.contenedorPaginas.TabIndex = 6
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
        Me.TabPage2.Size = New System.Drawing.Size(543, 509)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Inserción de datos"
        Me.TabPage2.UseVisualStyleBackColor = True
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
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(56, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(256, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "La muestra debe estar generada y la ventana abierta"
        '
        'rdIntroducirImportar
        '
        Me.rdIntroducirImportar.AutoSize = True
        Me.rdIntroducirImportar.Checked = True
        Me.rdIntroducirImportar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdIntroducirImportar.Location = New System.Drawing.Point(79, 163)
        Me.rdIntroducirImportar.Name = "rdIntroducirImportar"
        Me.rdIntroducirImportar.Size = New System.Drawing.Size(354, 20)
        Me.rdIntroducirImportar.TabIndex = 0
        Me.rdIntroducirImportar.TabStop = True
        Me.rdIntroducirImportar.Text = "Importar muestra desde un fichero de Excel (*.xls, *.xlsx)"
        Me.rdIntroducirImportar.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.btEliminarCondicion)
        Me.TabPage3.Controls.Add(Me.lbCondicionActual)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.rdNoCondicion)
        Me.TabPage3.Controls.Add(Me.pnCondicion)
        Me.TabPage3.Controls.Add(Me.rdInsertarCondicion)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(543, 509)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Condición"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 324)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(214, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Eliminar la condición de todas las muestras :"
        '
        'btEliminarCondicion
        '
        Me.btEliminarCondicion.Location = New System.Drawing.Point(240, 319)
        Me.btEliminarCondicion.Name = "btEliminarCondicion"
        Me.btEliminarCondicion.Size = New System.Drawing.Size(75, 23)
        Me.btEliminarCondicion.TabIndex = 0
        Me.btEliminarCondicion.Text = "Eliminar"
        Me.btEliminarCondicion.UseVisualStyleBackColor = True
        '
        'lbCondicionActual
        '
        Me.lbCondicionActual.AutoSize = True
        Me.lbCondicionActual.Location = New System.Drawing.Point(110, 43)
        Me.lbCondicionActual.Name = "lbCondicionActual"
        Me.lbCondicionActual.Size = New System.Drawing.Size(92, 13)
        Me.lbCondicionActual.TabIndex = 12
        Me.lbCondicionActual.Text = "lbCondicionActual"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Condición actual:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(2, 493)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Nota :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(36, 493)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(313, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "La condición se aplicará a todos los datos de todas las muestras."
        '
        'rdNoCondicion
        '
        Me.rdNoCondicion.AutoSize = True
        Me.rdNoCondicion.Location = New System.Drawing.Point(113, 87)
        Me.rdNoCondicion.Name = "rdNoCondicion"
        Me.rdNoCondicion.Size = New System.Drawing.Size(315, 17)
        Me.rdNoCondicion.TabIndex = 7
        Me.rdNoCondicion.TabStop = True
        Me.rdNoCondicion.Text = "Eliminar la condición de todos los datos de todas las muestras"
        Me.rdNoCondicion.UseVisualStyleBackColor = True
        Me.rdNoCondicion.Visible = False
        '
        'pnCondicion
        '
        Me.pnCondicion.Controls.Add(Me.gbCondicion)
        Me.pnCondicion.Location = New System.Drawing.Point(127, 155)
        Me.pnCondicion.Name = "pnCondicion"
        Me.pnCondicion.Size = New System.Drawing.Size(269, 128)
        Me.pnCondicion.TabIndex = 6
        '
        'gbCondicion
        '
        Me.gbCondicion.Controls.Add(Me.btEstablecerCondicion)
        Me.gbCondicion.Controls.Add(Me.Label6)
        Me.gbCondicion.Controls.Add(Me.Label5)
        Me.gbCondicion.Controls.Add(Me.txtNumeroCondicion)
        Me.gbCondicion.Controls.Add(Me.cbCondicion)
        Me.gbCondicion.Location = New System.Drawing.Point(15, 3)
        Me.gbCondicion.Name = "gbCondicion"
        Me.gbCondicion.Size = New System.Drawing.Size(237, 111)
        Me.gbCondicion.TabIndex = 8
        Me.gbCondicion.TabStop = False
        '
        'btEstablecerCondicion
        '
        Me.btEstablecerCondicion.Location = New System.Drawing.Point(149, 78)
        Me.btEstablecerCondicion.Name = "btEstablecerCondicion"
        Me.btEstablecerCondicion.Size = New System.Drawing.Size(75, 23)
        Me.btEstablecerCondicion.TabIndex = 5
        Me.btEstablecerCondicion.Text = "Establecer"
        Me.btEstablecerCondicion.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Número separador :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Condición :"
        '
        'txtNumeroCondicion
        '
        Me.txtNumeroCondicion.Location = New System.Drawing.Point(112, 49)
        Me.txtNumeroCondicion.Name = "txtNumeroCondicion"
        Me.txtNumeroCondicion.Size = New System.Drawing.Size(112, 20)
        Me.txtNumeroCondicion.TabIndex = 1
        '
        'cbCondicion
        '
        Me.cbCondicion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCondicion.FormattingEnabled = True
        Me.cbCondicion.Location = New System.Drawing.Point(112, 13)
        Me.cbCondicion.Name = "cbCondicion"
        Me.cbCondicion.Size = New System.Drawing.Size(112, 21)
        Me.cbCondicion.TabIndex = 2
        '
        'rdInsertarCondicion
        '
        Me.rdInsertarCondicion.AutoSize = True
        Me.rdInsertarCondicion.Location = New System.Drawing.Point(113, 132)
        Me.rdInsertarCondicion.Name = "rdInsertarCondicion"
        Me.rdInsertarCondicion.Size = New System.Drawing.Size(317, 17)
        Me.rdInsertarCondicion.TabIndex = 5
        Me.rdInsertarCondicion.TabStop = True
        Me.rdInsertarCondicion.Text = "Introducir una nueva condición o modificar la ya seleccionada"
        Me.rdInsertarCondicion.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ConfigMuestASCuanCon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 578)
        Me.Controls.Add(Me.btAceptar)
        Me.Controls.Add(Me.contenedorPaginas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfigMuestASCuanCon"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel de configuración de muestras"
        Me.gbMuestras.ResumeLayout(False)
        Me.gbMuestras.PerformLayout()
        Me.pnMuestras.ResumeLayout(False)
        Me.gbSeleccionarArchivo.ResumeLayout(False)
        Me.gbSeleccionarArchivo.PerformLayout()
        Me.pnFichero.ResumeLayout(False)
        Me.pnIntroducirManual.ResumeLayout(False)
        Me.gbTipoMuestreo.ResumeLayout(False)
        Me.gbTipoMuestreo.PerformLayout()
        Me.gbAddCualitativo.ResumeLayout(False)
        Me.gbAddCualitativo.PerformLayout()
        Me.gbAddCuantitativo.ResumeLayout(False)
        Me.gbAddCuantitativo.PerformLayout()
        Me.contenedorPaginas.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.gbImportar.ResumeLayout(False)
        Me.gbImportar.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.pnCondicion.ResumeLayout(False)
        Me.gbCondicion.ResumeLayout(False)
        Me.gbCondicion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btImportarExcel As System.Windows.Forms.Button
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents gbMuestras As System.Windows.Forms.GroupBox
    Friend WithEvents rdMuestraX As System.Windows.Forms.RadioButton
    Friend WithEvents rdEsCondicion As System.Windows.Forms.RadioButton
    Friend WithEvents pnMuestras As System.Windows.Forms.Panel
    Friend WithEvents rdEsMuestra As System.Windows.Forms.RadioButton
    Friend WithEvents btFicheroImportar As System.Windows.Forms.Button
    Friend WithEvents gbSeleccionarArchivo As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFicheroSeleccionado As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnFichero As System.Windows.Forms.Panel
    Friend WithEvents rdIntroducirGenerada As System.Windows.Forms.RadioButton
    Friend WithEvents pnIntroducirManual As System.Windows.Forms.Panel
    Friend WithEvents gbTipoMuestreo As System.Windows.Forms.GroupBox
    Friend WithEvents rdAddCuantitativo As System.Windows.Forms.RadioButton
    Friend WithEvents gbAddCualitativo As System.Windows.Forms.GroupBox
    Friend WithEvents btAddCualitativo As System.Windows.Forms.Button
    Friend WithEvents cbNumeroCualitativo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents gbAddCuantitativo As System.Windows.Forms.GroupBox
    Friend WithEvents btAddCuantitativo As System.Windows.Forms.Button
    Friend WithEvents txtNumeroCuantitativo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rdAddCualitativo As System.Windows.Forms.RadioButton
    Friend WithEvents rdIntroducirNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btImportarGenerada As System.Windows.Forms.Button
    Friend WithEvents contenedorPaginas As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents rdIntroducirManual As System.Windows.Forms.RadioButton
    Friend WithEvents gbImportar As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rdIntroducirImportar As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btEliminarCondicion As System.Windows.Forms.Button
    Friend WithEvents lbCondicionActual As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdNoCondicion As System.Windows.Forms.RadioButton
    Friend WithEvents pnCondicion As System.Windows.Forms.Panel
    Friend WithEvents gbCondicion As System.Windows.Forms.GroupBox
    Friend WithEvents btEstablecerCondicion As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNumeroCondicion As System.Windows.Forms.TextBox
    Friend WithEvents cbCondicion As System.Windows.Forms.ComboBox
    Friend WithEvents rdInsertarCondicion As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
