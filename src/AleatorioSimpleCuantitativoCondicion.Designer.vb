<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AleatorioSimpleCuantitativoCondicion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AleatorioSimpleCuantitativoCondicion))
        Me.txtMediaMuestral = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTamaPo = New System.Windows.Forms.TextBox
        Me.txtErrorTamaMedia = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.btSeleccionarAlpha = New System.Windows.Forms.Button
        Me.txtAlfa = New System.Windows.Forms.TextBox
        Me.txtZAlfa = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtProbabilidad = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtErrorTotalClase = New System.Windows.Forms.TextBox
        Me.txtErrorProporcion = New System.Windows.Forms.TextBox
        Me.txtErrorTotal = New System.Windows.Forms.TextBox
        Me.txtErrorMedia = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtVarianzaTotalClase = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtVarianzaProporcion = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtVarianzaTotal = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtVarianzaMedia = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.gbDeterTamaMuestra = New System.Windows.Forms.GroupBox
        Me.pnErrorTotalClase = New System.Windows.Forms.Panel
        Me.txtErrorTamaTotalClase = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtTamaTotalClase = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbTipoError = New System.Windows.Forms.ComboBox
        Me.pnErrorProporcion = New System.Windows.Forms.Panel
        Me.txtErrorTamaProporcion = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTamaProporcion = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnErrorTotal = New System.Windows.Forms.Panel
        Me.txtErrorTamaTotal = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtTamaTotal = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.pnErrorMedia = New System.Windows.Forms.Panel
        Me.txtTamaMedia = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtEstimadorTotalClase = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtEstimadorProporcion = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtEstimadorTotal = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtEstimadorMedia = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCuasiVarianza = New System.Windows.Forms.TextBox
        Me.btLimpiar = New System.Windows.Forms.Button
        Me.btImportarMuestra = New System.Windows.Forms.Button
        Me.txtTamaMu = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btRecalcular = New System.Windows.Forms.Button
        Me.btAddMuestra = New System.Windows.Forms.Button
        Me.lstMuestras = New System.Windows.Forms.ListView
        Me.btRegla = New System.Windows.Forms.Button
        Me.lbIntervalos = New System.Windows.Forms.Label
        Me.gbIntervalosNormal = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNormalTotalClase = New System.Windows.Forms.TextBox
        Me.txtNormalProporcion = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtNormalTotal = New System.Windows.Forms.TextBox
        Me.txtNormalMedia = New System.Windows.Forms.TextBox
        Me.gbIntervalosTche = New System.Windows.Forms.GroupBox
        Me.btSeleccionarAlphaTche = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtAlphaTche = New System.Windows.Forms.TextBox
        Me.txtTcheTotalClase = New System.Windows.Forms.TextBox
        Me.txtTcheProporcion = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtTcheTotal = New System.Windows.Forms.TextBox
        Me.txtTcheMedia = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtProporcion = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtk = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.informar = New System.Windows.Forms.ToolTip(Me.components)
        Me.menuRaton = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btAddCondicion = New System.Windows.Forms.Button
        Me.grControlesOcultos = New System.Windows.Forms.GroupBox
        Me.menuAlpha = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.pbCuasiVarianza = New System.Windows.Forms.PictureBox
        Me.pbMediaMuestral = New System.Windows.Forms.PictureBox
        Me.btImportarCondicion = New System.Windows.Forms.Button
        Me.btImportarMuestraGenerada = New System.Windows.Forms.Button
        Me.menuAlphaTche = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btDeterminacionTamaMuestra = New System.Windows.Forms.Button
        Me.btIntervalos = New System.Windows.Forms.Button
        Me.btImprimir = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.DocumentoA4 = New System.Drawing.Printing.PrintDocument
        Me.lbCondicionActual = New System.Windows.Forms.Label
        Me.lbCondicionModificada = New System.Windows.Forms.Label
        Me.lbRegla = New System.Windows.Forms.Label
        Me.btConfiguracionMuestras = New System.Windows.Forms.Button
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.gbDeterTamaMuestra.SuspendLayout()
        Me.pnErrorTotalClase.SuspendLayout()
        Me.pnErrorProporcion.SuspendLayout()
        Me.pnErrorTotal.SuspendLayout()
        Me.pnErrorMedia.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.gbIntervalosNormal.SuspendLayout()
        Me.gbIntervalosTche.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grControlesOcultos.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pbCuasiVarianza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMediaMuestral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtMediaMuestral
        '
        Me.txtMediaMuestral.BackColor = System.Drawing.Color.White
        Me.txtMediaMuestral.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMediaMuestral.Location = New System.Drawing.Point(197, 15)
        Me.txtMediaMuestral.Name = "txtMediaMuestral"
        Me.txtMediaMuestral.ReadOnly = True
        Me.txtMediaMuestral.Size = New System.Drawing.Size(117, 20)
        Me.txtMediaMuestral.TabIndex = 46
        Me.txtMediaMuestral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "N :"
        '
        'txtTamaPo
        '
        Me.txtTamaPo.Location = New System.Drawing.Point(33, 15)
        Me.txtTamaPo.Name = "txtTamaPo"
        Me.txtTamaPo.Size = New System.Drawing.Size(111, 20)
        Me.txtTamaPo.TabIndex = 4
        Me.txtTamaPo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtErrorTamaMedia
        '
        Me.txtErrorTamaMedia.Location = New System.Drawing.Point(114, 11)
        Me.txtErrorTamaMedia.Name = "txtErrorTamaMedia"
        Me.txtErrorTamaMedia.Size = New System.Drawing.Size(73, 20)
        Me.txtErrorTamaMedia.TabIndex = 15
        Me.txtErrorTamaMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(3, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 13)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "Máx. error admisible :"
        '
        'btSeleccionarAlpha
        '
        Me.btSeleccionarAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSeleccionarAlpha.Location = New System.Drawing.Point(175, 20)
        Me.btSeleccionarAlpha.Name = "btSeleccionarAlpha"
        Me.btSeleccionarAlpha.Size = New System.Drawing.Size(63, 20)
        Me.btSeleccionarAlpha.TabIndex = 16
        Me.btSeleccionarAlpha.Text = " Opciones"
        Me.btSeleccionarAlpha.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btSeleccionarAlpha.UseVisualStyleBackColor = True
        '
        'txtAlfa
        '
        Me.txtAlfa.BackColor = System.Drawing.Color.White
        Me.txtAlfa.Location = New System.Drawing.Point(111, 19)
        Me.txtAlfa.Name = "txtAlfa"
        Me.txtAlfa.ReadOnly = True
        Me.txtAlfa.Size = New System.Drawing.Size(43, 20)
        Me.txtAlfa.TabIndex = 9
        Me.txtAlfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZAlfa
        '
        Me.txtZAlfa.Location = New System.Drawing.Point(82, 71)
        Me.txtZAlfa.Name = "txtZAlfa"
        Me.txtZAlfa.Size = New System.Drawing.Size(117, 20)
        Me.txtZAlfa.TabIndex = 11
        Me.txtZAlfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 74)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Z (1-α/2) :"
        '
        'txtProbabilidad
        '
        Me.txtProbabilidad.BackColor = System.Drawing.Color.White
        Me.txtProbabilidad.Location = New System.Drawing.Point(82, 45)
        Me.txtProbabilidad.Name = "txtProbabilidad"
        Me.txtProbabilidad.ReadOnly = True
        Me.txtProbabilidad.Size = New System.Drawing.Size(117, 20)
        Me.txtProbabilidad.TabIndex = 14
        Me.txtProbabilidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 13)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Probabilidad :"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.txtErrorTotalClase)
        Me.GroupBox8.Controls.Add(Me.txtErrorProporcion)
        Me.GroupBox8.Controls.Add(Me.txtErrorTotal)
        Me.GroupBox8.Controls.Add(Me.txtErrorMedia)
        Me.GroupBox8.Location = New System.Drawing.Point(647, 160)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(214, 121)
        Me.GroupBox8.TabIndex = 43
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Errores de estimación"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 99)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Total clase :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "Prop. :"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 47)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "Total :"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Media :"
        '
        'txtErrorTotalClase
        '
        Me.txtErrorTotalClase.BackColor = System.Drawing.Color.White
        Me.txtErrorTotalClase.Location = New System.Drawing.Point(73, 96)
        Me.txtErrorTotalClase.Name = "txtErrorTotalClase"
        Me.txtErrorTotalClase.ReadOnly = True
        Me.txtErrorTotalClase.Size = New System.Drawing.Size(134, 20)
        Me.txtErrorTotalClase.TabIndex = 27
        Me.txtErrorTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtErrorProporcion
        '
        Me.txtErrorProporcion.BackColor = System.Drawing.Color.White
        Me.txtErrorProporcion.Location = New System.Drawing.Point(73, 70)
        Me.txtErrorProporcion.Name = "txtErrorProporcion"
        Me.txtErrorProporcion.ReadOnly = True
        Me.txtErrorProporcion.Size = New System.Drawing.Size(134, 20)
        Me.txtErrorProporcion.TabIndex = 25
        Me.txtErrorProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtErrorTotal
        '
        Me.txtErrorTotal.BackColor = System.Drawing.Color.White
        Me.txtErrorTotal.Location = New System.Drawing.Point(73, 44)
        Me.txtErrorTotal.Name = "txtErrorTotal"
        Me.txtErrorTotal.ReadOnly = True
        Me.txtErrorTotal.Size = New System.Drawing.Size(134, 20)
        Me.txtErrorTotal.TabIndex = 11
        Me.txtErrorTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtErrorMedia
        '
        Me.txtErrorMedia.BackColor = System.Drawing.Color.White
        Me.txtErrorMedia.Location = New System.Drawing.Point(73, 18)
        Me.txtErrorMedia.Name = "txtErrorMedia"
        Me.txtErrorMedia.ReadOnly = True
        Me.txtErrorMedia.Size = New System.Drawing.Size(134, 20)
        Me.txtErrorMedia.TabIndex = 9
        Me.txtErrorMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtVarianzaTotalClase)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.txtVarianzaProporcion)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.txtVarianzaTotal)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.txtVarianzaMedia)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Location = New System.Drawing.Point(21, 443)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(208, 121)
        Me.GroupBox7.TabIndex = 42
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Varianzas estimadas"
        Me.GroupBox7.Visible = False
        '
        'txtVarianzaTotalClase
        '
        Me.txtVarianzaTotalClase.BackColor = System.Drawing.Color.White
        Me.txtVarianzaTotalClase.Location = New System.Drawing.Point(66, 96)
        Me.txtVarianzaTotalClase.Name = "txtVarianzaTotalClase"
        Me.txtVarianzaTotalClase.ReadOnly = True
        Me.txtVarianzaTotalClase.Size = New System.Drawing.Size(134, 20)
        Me.txtVarianzaTotalClase.TabIndex = 23
        Me.txtVarianzaTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Total clase :"
        '
        'txtVarianzaProporcion
        '
        Me.txtVarianzaProporcion.BackColor = System.Drawing.Color.White
        Me.txtVarianzaProporcion.Location = New System.Drawing.Point(66, 70)
        Me.txtVarianzaProporcion.Name = "txtVarianzaProporcion"
        Me.txtVarianzaProporcion.ReadOnly = True
        Me.txtVarianzaProporcion.Size = New System.Drawing.Size(134, 20)
        Me.txtVarianzaProporcion.TabIndex = 21
        Me.txtVarianzaProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Prop. :"
        '
        'txtVarianzaTotal
        '
        Me.txtVarianzaTotal.BackColor = System.Drawing.Color.White
        Me.txtVarianzaTotal.Location = New System.Drawing.Point(66, 44)
        Me.txtVarianzaTotal.Name = "txtVarianzaTotal"
        Me.txtVarianzaTotal.ReadOnly = True
        Me.txtVarianzaTotal.Size = New System.Drawing.Size(134, 20)
        Me.txtVarianzaTotal.TabIndex = 11
        Me.txtVarianzaTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(2, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 13)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Total :"
        '
        'txtVarianzaMedia
        '
        Me.txtVarianzaMedia.BackColor = System.Drawing.Color.White
        Me.txtVarianzaMedia.Location = New System.Drawing.Point(66, 18)
        Me.txtVarianzaMedia.Name = "txtVarianzaMedia"
        Me.txtVarianzaMedia.ReadOnly = True
        Me.txtVarianzaMedia.Size = New System.Drawing.Size(134, 20)
        Me.txtVarianzaMedia.TabIndex = 9
        Me.txtVarianzaMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(2, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Media :"
        '
        'gbDeterTamaMuestra
        '
        Me.gbDeterTamaMuestra.Controls.Add(Me.pnErrorTotalClase)
        Me.gbDeterTamaMuestra.Controls.Add(Me.Label1)
        Me.gbDeterTamaMuestra.Controls.Add(Me.cbTipoError)
        Me.gbDeterTamaMuestra.Controls.Add(Me.pnErrorProporcion)
        Me.gbDeterTamaMuestra.Controls.Add(Me.pnErrorTotal)
        Me.gbDeterTamaMuestra.Controls.Add(Me.pnErrorMedia)
        Me.gbDeterTamaMuestra.Location = New System.Drawing.Point(772, 346)
        Me.gbDeterTamaMuestra.Name = "gbDeterTamaMuestra"
        Me.gbDeterTamaMuestra.Size = New System.Drawing.Size(219, 190)
        Me.gbDeterTamaMuestra.TabIndex = 41
        Me.gbDeterTamaMuestra.TabStop = False
        Me.gbDeterTamaMuestra.Text = "Determinación del tamaño de muestra"
        '
        'pnErrorTotalClase
        '
        Me.pnErrorTotalClase.Controls.Add(Me.txtErrorTamaTotalClase)
        Me.pnErrorTotalClase.Controls.Add(Me.Label17)
        Me.pnErrorTotalClase.Controls.Add(Me.txtTamaTotalClase)
        Me.pnErrorTotalClase.Controls.Add(Me.Label26)
        Me.pnErrorTotalClase.Location = New System.Drawing.Point(3, 112)
        Me.pnErrorTotalClase.Name = "pnErrorTotalClase"
        Me.pnErrorTotalClase.Size = New System.Drawing.Size(215, 78)
        Me.pnErrorTotalClase.TabIndex = 222
        '
        'txtErrorTamaTotalClase
        '
        Me.txtErrorTamaTotalClase.Location = New System.Drawing.Point(114, 11)
        Me.txtErrorTamaTotalClase.Name = "txtErrorTamaTotalClase"
        Me.txtErrorTamaTotalClase.Size = New System.Drawing.Size(73, 20)
        Me.txtErrorTamaTotalClase.TabIndex = 17
        Me.txtErrorTamaTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Máx. error admisible :"
        '
        'txtTamaTotalClase
        '
        Me.txtTamaTotalClase.BackColor = System.Drawing.Color.White
        Me.txtTamaTotalClase.Location = New System.Drawing.Point(68, 44)
        Me.txtTamaTotalClase.Name = "txtTamaTotalClase"
        Me.txtTamaTotalClase.ReadOnly = True
        Me.txtTamaTotalClase.Size = New System.Drawing.Size(138, 20)
        Me.txtTamaTotalClase.TabIndex = 11
        Me.txtTamaTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(2, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Total clase :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 221
        Me.Label1.Text = "Elije cual se va a calcular:"
        '
        'cbTipoError
        '
        Me.cbTipoError.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoError.FormattingEnabled = True
        Me.cbTipoError.Location = New System.Drawing.Point(9, 38)
        Me.cbTipoError.Name = "cbTipoError"
        Me.cbTipoError.Size = New System.Drawing.Size(121, 21)
        Me.cbTipoError.TabIndex = 218
        '
        'pnErrorProporcion
        '
        Me.pnErrorProporcion.Controls.Add(Me.txtErrorTamaProporcion)
        Me.pnErrorProporcion.Controls.Add(Me.Label6)
        Me.pnErrorProporcion.Controls.Add(Me.txtTamaProporcion)
        Me.pnErrorProporcion.Controls.Add(Me.Label13)
        Me.pnErrorProporcion.Location = New System.Drawing.Point(3, 97)
        Me.pnErrorProporcion.Name = "pnErrorProporcion"
        Me.pnErrorProporcion.Size = New System.Drawing.Size(215, 78)
        Me.pnErrorProporcion.TabIndex = 221
        '
        'txtErrorTamaProporcion
        '
        Me.txtErrorTamaProporcion.Location = New System.Drawing.Point(114, 11)
        Me.txtErrorTamaProporcion.Name = "txtErrorTamaProporcion"
        Me.txtErrorTamaProporcion.Size = New System.Drawing.Size(73, 20)
        Me.txtErrorTamaProporcion.TabIndex = 17
        Me.txtErrorTamaProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Máx. error admisible :"
        '
        'txtTamaProporcion
        '
        Me.txtTamaProporcion.BackColor = System.Drawing.Color.White
        Me.txtTamaProporcion.Location = New System.Drawing.Point(68, 44)
        Me.txtTamaProporcion.Name = "txtTamaProporcion"
        Me.txtTamaProporcion.ReadOnly = True
        Me.txtTamaProporcion.Size = New System.Drawing.Size(138, 20)
        Me.txtTamaProporcion.TabIndex = 11
        Me.txtTamaProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Prop. :"
        '
        'pnErrorTotal
        '
        Me.pnErrorTotal.Controls.Add(Me.txtErrorTamaTotal)
        Me.pnErrorTotal.Controls.Add(Me.Label5)
        Me.pnErrorTotal.Controls.Add(Me.txtTamaTotal)
        Me.pnErrorTotal.Controls.Add(Me.Label18)
        Me.pnErrorTotal.Location = New System.Drawing.Point(3, 81)
        Me.pnErrorTotal.Name = "pnErrorTotal"
        Me.pnErrorTotal.Size = New System.Drawing.Size(215, 78)
        Me.pnErrorTotal.TabIndex = 220
        '
        'txtErrorTamaTotal
        '
        Me.txtErrorTamaTotal.Location = New System.Drawing.Point(114, 11)
        Me.txtErrorTamaTotal.Name = "txtErrorTamaTotal"
        Me.txtErrorTamaTotal.Size = New System.Drawing.Size(73, 20)
        Me.txtErrorTamaTotal.TabIndex = 17
        Me.txtErrorTamaTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Máx. error admisible :"
        '
        'txtTamaTotal
        '
        Me.txtTamaTotal.BackColor = System.Drawing.Color.White
        Me.txtTamaTotal.Location = New System.Drawing.Point(68, 44)
        Me.txtTamaTotal.Name = "txtTamaTotal"
        Me.txtTamaTotal.ReadOnly = True
        Me.txtTamaTotal.Size = New System.Drawing.Size(138, 20)
        Me.txtTamaTotal.TabIndex = 11
        Me.txtTamaTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Total :"
        '
        'pnErrorMedia
        '
        Me.pnErrorMedia.Controls.Add(Me.txtTamaMedia)
        Me.pnErrorMedia.Controls.Add(Me.Label19)
        Me.pnErrorMedia.Controls.Add(Me.txtErrorTamaMedia)
        Me.pnErrorMedia.Controls.Add(Me.Label29)
        Me.pnErrorMedia.Location = New System.Drawing.Point(3, 68)
        Me.pnErrorMedia.Name = "pnErrorMedia"
        Me.pnErrorMedia.Size = New System.Drawing.Size(215, 71)
        Me.pnErrorMedia.TabIndex = 220
        '
        'txtTamaMedia
        '
        Me.txtTamaMedia.BackColor = System.Drawing.Color.White
        Me.txtTamaMedia.Location = New System.Drawing.Point(68, 44)
        Me.txtTamaMedia.Name = "txtTamaMedia"
        Me.txtTamaMedia.ReadOnly = True
        Me.txtTamaMedia.Size = New System.Drawing.Size(138, 20)
        Me.txtTamaMedia.TabIndex = 9
        Me.txtTamaMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(2, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Media :"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtEstimadorTotalClase)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtEstimadorProporcion)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.txtEstimadorTotal)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.txtEstimadorMedia)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(395, 160)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(208, 121)
        Me.GroupBox5.TabIndex = 40
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Estimadores"
        '
        'txtEstimadorTotalClase
        '
        Me.txtEstimadorTotalClase.BackColor = System.Drawing.Color.White
        Me.txtEstimadorTotalClase.Location = New System.Drawing.Point(67, 96)
        Me.txtEstimadorTotalClase.Name = "txtEstimadorTotalClase"
        Me.txtEstimadorTotalClase.ReadOnly = True
        Me.txtEstimadorTotalClase.Size = New System.Drawing.Size(134, 20)
        Me.txtEstimadorTotalClase.TabIndex = 19
        Me.txtEstimadorTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Total clase :"
        '
        'txtEstimadorProporcion
        '
        Me.txtEstimadorProporcion.BackColor = System.Drawing.Color.White
        Me.txtEstimadorProporcion.Location = New System.Drawing.Point(67, 70)
        Me.txtEstimadorProporcion.Name = "txtEstimadorProporcion"
        Me.txtEstimadorProporcion.ReadOnly = True
        Me.txtEstimadorProporcion.Size = New System.Drawing.Size(134, 20)
        Me.txtEstimadorProporcion.TabIndex = 17
        Me.txtEstimadorProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(4, 73)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = "Prop. :"
        '
        'txtEstimadorTotal
        '
        Me.txtEstimadorTotal.BackColor = System.Drawing.Color.White
        Me.txtEstimadorTotal.Location = New System.Drawing.Point(67, 44)
        Me.txtEstimadorTotal.Name = "txtEstimadorTotal"
        Me.txtEstimadorTotal.ReadOnly = True
        Me.txtEstimadorTotal.Size = New System.Drawing.Size(134, 20)
        Me.txtEstimadorTotal.TabIndex = 5
        Me.txtEstimadorTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Total :"
        '
        'txtEstimadorMedia
        '
        Me.txtEstimadorMedia.BackColor = System.Drawing.Color.White
        Me.txtEstimadorMedia.Location = New System.Drawing.Point(67, 18)
        Me.txtEstimadorMedia.Name = "txtEstimadorMedia"
        Me.txtEstimadorMedia.ReadOnly = True
        Me.txtEstimadorMedia.Size = New System.Drawing.Size(134, 20)
        Me.txtEstimadorMedia.TabIndex = 3
        Me.txtEstimadorMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(4, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Media :"
        '
        'txtCuasiVarianza
        '
        Me.txtCuasiVarianza.BackColor = System.Drawing.Color.White
        Me.txtCuasiVarianza.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCuasiVarianza.Location = New System.Drawing.Point(197, 41)
        Me.txtCuasiVarianza.Name = "txtCuasiVarianza"
        Me.txtCuasiVarianza.ReadOnly = True
        Me.txtCuasiVarianza.Size = New System.Drawing.Size(117, 20)
        Me.txtCuasiVarianza.TabIndex = 39
        Me.txtCuasiVarianza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btLimpiar
        '
        Me.btLimpiar.Location = New System.Drawing.Point(916, 5)
        Me.btLimpiar.Name = "btLimpiar"
        Me.btLimpiar.Size = New System.Drawing.Size(75, 37)
        Me.btLimpiar.TabIndex = 36
        Me.btLimpiar.Text = "Limpiar todo"
        Me.btLimpiar.UseVisualStyleBackColor = True
        '
        'btImportarMuestra
        '
        Me.btImportarMuestra.Location = New System.Drawing.Point(4, 325)
        Me.btImportarMuestra.Name = "btImportarMuestra"
        Me.btImportarMuestra.Size = New System.Drawing.Size(63, 50)
        Me.btImportarMuestra.TabIndex = 33
        Me.btImportarMuestra.Text = "Importar muestra"
        Me.btImportarMuestra.UseVisualStyleBackColor = True
        Me.btImportarMuestra.Visible = False
        '
        'txtTamaMu
        '
        Me.txtTamaMu.BackColor = System.Drawing.Color.White
        Me.txtTamaMu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTamaMu.Location = New System.Drawing.Point(33, 41)
        Me.txtTamaMu.Name = "txtTamaMu"
        Me.txtTamaMu.ReadOnly = True
        Me.txtTamaMu.Size = New System.Drawing.Size(111, 20)
        Me.txtTamaMu.TabIndex = 31
        Me.txtTamaMu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "n :"
        '
        'btRecalcular
        '
        Me.btRecalcular.Location = New System.Drawing.Point(653, 542)
        Me.btRecalcular.Name = "btRecalcular"
        Me.btRecalcular.Size = New System.Drawing.Size(72, 23)
        Me.btRecalcular.TabIndex = 29
        Me.btRecalcular.Text = "Recalcular"
        Me.btRecalcular.UseVisualStyleBackColor = True
        '
        'btAddMuestra
        '
        Me.btAddMuestra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAddMuestra.Location = New System.Drawing.Point(142, 325)
        Me.btAddMuestra.Name = "btAddMuestra"
        Me.btAddMuestra.Size = New System.Drawing.Size(107, 40)
        Me.btAddMuestra.TabIndex = 28
        Me.btAddMuestra.Text = "Introducir muestra manualmente"
        Me.btAddMuestra.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btAddMuestra.UseVisualStyleBackColor = True
        Me.btAddMuestra.Visible = False
        '
        'lstMuestras
        '
        Me.lstMuestras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMuestras.FullRowSelect = True
        Me.lstMuestras.GridLines = True
        Me.lstMuestras.Location = New System.Drawing.Point(5, 41)
        Me.lstMuestras.Name = "lstMuestras"
        Me.lstMuestras.Size = New System.Drawing.Size(251, 524)
        Me.lstMuestras.TabIndex = 26
        Me.lstMuestras.UseCompatibleStateImageBehavior = False
        Me.lstMuestras.View = System.Windows.Forms.View.Details
        '
        'btRegla
        '
        Me.btRegla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRegla.Location = New System.Drawing.Point(44, 414)
        Me.btRegla.Name = "btRegla"
        Me.btRegla.Size = New System.Drawing.Size(205, 23)
        Me.btRegla.TabIndex = 47
        Me.btRegla.Text = "Cambiar condición de toda la muestra"
        Me.btRegla.UseVisualStyleBackColor = True
        Me.btRegla.Visible = False
        '
        'lbIntervalos
        '
        Me.lbIntervalos.AutoSize = True
        Me.lbIntervalos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIntervalos.Location = New System.Drawing.Point(438, 317)
        Me.lbIntervalos.Name = "lbIntervalos"
        Me.lbIntervalos.Size = New System.Drawing.Size(151, 16)
        Me.lbIntervalos.TabIndex = 48
        Me.lbIntervalos.Text = "Intervalos de confianza :"
        '
        'gbIntervalosNormal
        '
        Me.gbIntervalosNormal.Controls.Add(Me.Label4)
        Me.gbIntervalosNormal.Controls.Add(Me.btSeleccionarAlpha)
        Me.gbIntervalosNormal.Controls.Add(Me.txtNormalTotalClase)
        Me.gbIntervalosNormal.Controls.Add(Me.txtNormalProporcion)
        Me.gbIntervalosNormal.Controls.Add(Me.Label8)
        Me.gbIntervalosNormal.Controls.Add(Me.Label9)
        Me.gbIntervalosNormal.Controls.Add(Me.txtAlfa)
        Me.gbIntervalosNormal.Controls.Add(Me.Label39)
        Me.gbIntervalosNormal.Controls.Add(Me.Label40)
        Me.gbIntervalosNormal.Controls.Add(Me.txtNormalTotal)
        Me.gbIntervalosNormal.Controls.Add(Me.txtNormalMedia)
        Me.gbIntervalosNormal.Location = New System.Drawing.Point(261, 346)
        Me.gbIntervalosNormal.Name = "gbIntervalosNormal"
        Me.gbIntervalosNormal.Size = New System.Drawing.Size(248, 153)
        Me.gbIntervalosNormal.TabIndex = 41
        Me.gbIntervalosNormal.TabStop = False
        Me.gbIntervalosNormal.Text = "Aproximación a la Normal  (1- α) %"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Nivel de confianza :"
        '
        'txtNormalTotalClase
        '
        Me.txtNormalTotalClase.BackColor = System.Drawing.Color.White
        Me.txtNormalTotalClase.Location = New System.Drawing.Point(65, 123)
        Me.txtNormalTotalClase.Name = "txtNormalTotalClase"
        Me.txtNormalTotalClase.ReadOnly = True
        Me.txtNormalTotalClase.Size = New System.Drawing.Size(173, 20)
        Me.txtNormalTotalClase.TabIndex = 24
        Me.txtNormalTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNormalProporcion
        '
        Me.txtNormalProporcion.BackColor = System.Drawing.Color.White
        Me.txtNormalProporcion.Location = New System.Drawing.Point(65, 97)
        Me.txtNormalProporcion.Name = "txtNormalProporcion"
        Me.txtNormalProporcion.ReadOnly = True
        Me.txtNormalProporcion.Size = New System.Drawing.Size(173, 20)
        Me.txtNormalProporcion.TabIndex = 23
        Me.txtNormalProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Total clase :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(2, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Prop. :"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(2, 73)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 13)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "Total :"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(2, 48)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(42, 13)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "Media :"
        '
        'txtNormalTotal
        '
        Me.txtNormalTotal.BackColor = System.Drawing.Color.White
        Me.txtNormalTotal.Location = New System.Drawing.Point(65, 71)
        Me.txtNormalTotal.Name = "txtNormalTotal"
        Me.txtNormalTotal.ReadOnly = True
        Me.txtNormalTotal.Size = New System.Drawing.Size(173, 20)
        Me.txtNormalTotal.TabIndex = 5
        Me.txtNormalTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNormalMedia
        '
        Me.txtNormalMedia.BackColor = System.Drawing.Color.White
        Me.txtNormalMedia.Location = New System.Drawing.Point(65, 45)
        Me.txtNormalMedia.Name = "txtNormalMedia"
        Me.txtNormalMedia.ReadOnly = True
        Me.txtNormalMedia.Size = New System.Drawing.Size(173, 20)
        Me.txtNormalMedia.TabIndex = 3
        Me.txtNormalMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbIntervalosTche
        '
        Me.gbIntervalosTche.Controls.Add(Me.btSeleccionarAlphaTche)
        Me.gbIntervalosTche.Controls.Add(Me.Label34)
        Me.gbIntervalosTche.Controls.Add(Me.txtAlphaTche)
        Me.gbIntervalosTche.Controls.Add(Me.txtTcheTotalClase)
        Me.gbIntervalosTche.Controls.Add(Me.txtTcheProporcion)
        Me.gbIntervalosTche.Controls.Add(Me.Label11)
        Me.gbIntervalosTche.Controls.Add(Me.Label12)
        Me.gbIntervalosTche.Controls.Add(Me.Label41)
        Me.gbIntervalosTche.Controls.Add(Me.Label42)
        Me.gbIntervalosTche.Controls.Add(Me.txtTcheTotal)
        Me.gbIntervalosTche.Controls.Add(Me.txtTcheMedia)
        Me.gbIntervalosTche.Location = New System.Drawing.Point(515, 346)
        Me.gbIntervalosTche.Name = "gbIntervalosTche"
        Me.gbIntervalosTche.Size = New System.Drawing.Size(243, 154)
        Me.gbIntervalosTche.TabIndex = 41
        Me.gbIntervalosTche.TabStop = False
        Me.gbIntervalosTche.Text = "Tchebychev  (1- α) %"
        '
        'btSeleccionarAlphaTche
        '
        Me.btSeleccionarAlphaTche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSeleccionarAlphaTche.Location = New System.Drawing.Point(174, 20)
        Me.btSeleccionarAlphaTche.Name = "btSeleccionarAlphaTche"
        Me.btSeleccionarAlphaTche.Size = New System.Drawing.Size(63, 20)
        Me.btSeleccionarAlphaTche.TabIndex = 26
        Me.btSeleccionarAlphaTche.Text = " Opciones"
        Me.btSeleccionarAlphaTche.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btSeleccionarAlphaTche.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 13)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "Nivel de confianza :"
        '
        'txtAlphaTche
        '
        Me.txtAlphaTche.BackColor = System.Drawing.Color.White
        Me.txtAlphaTche.Location = New System.Drawing.Point(112, 20)
        Me.txtAlphaTche.Name = "txtAlphaTche"
        Me.txtAlphaTche.ReadOnly = True
        Me.txtAlphaTche.Size = New System.Drawing.Size(43, 20)
        Me.txtAlphaTche.TabIndex = 33
        Me.txtAlphaTche.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTcheTotalClase
        '
        Me.txtTcheTotalClase.BackColor = System.Drawing.Color.White
        Me.txtTcheTotalClase.Location = New System.Drawing.Point(75, 123)
        Me.txtTcheTotalClase.Name = "txtTcheTotalClase"
        Me.txtTcheTotalClase.ReadOnly = True
        Me.txtTcheTotalClase.Size = New System.Drawing.Size(163, 20)
        Me.txtTcheTotalClase.TabIndex = 32
        Me.txtTcheTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTcheProporcion
        '
        Me.txtTcheProporcion.BackColor = System.Drawing.Color.White
        Me.txtTcheProporcion.Location = New System.Drawing.Point(75, 98)
        Me.txtTcheProporcion.Name = "txtTcheProporcion"
        Me.txtTcheProporcion.ReadOnly = True
        Me.txtTcheProporcion.Size = New System.Drawing.Size(163, 20)
        Me.txtTcheProporcion.TabIndex = 31
        Me.txtTcheProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 126)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Total clase :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Prop. :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 75)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(37, 13)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "Total :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 49)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(42, 13)
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "Media :"
        '
        'txtTcheTotal
        '
        Me.txtTcheTotal.BackColor = System.Drawing.Color.White
        Me.txtTcheTotal.Location = New System.Drawing.Point(75, 72)
        Me.txtTcheTotal.Name = "txtTcheTotal"
        Me.txtTcheTotal.ReadOnly = True
        Me.txtTcheTotal.Size = New System.Drawing.Size(163, 20)
        Me.txtTcheTotal.TabIndex = 26
        Me.txtTcheTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTcheMedia
        '
        Me.txtTcheMedia.BackColor = System.Drawing.Color.White
        Me.txtTcheMedia.Location = New System.Drawing.Point(75, 46)
        Me.txtTcheMedia.Name = "txtTcheMedia"
        Me.txtTcheMedia.ReadOnly = True
        Me.txtTcheMedia.Size = New System.Drawing.Size(163, 20)
        Me.txtTcheMedia.TabIndex = 25
        Me.txtTcheMedia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(172, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "p :"
        '
        'txtProporcion
        '
        Me.txtProporcion.BackColor = System.Drawing.Color.White
        Me.txtProporcion.Location = New System.Drawing.Point(197, 67)
        Me.txtProporcion.Name = "txtProporcion"
        Me.txtProporcion.ReadOnly = True
        Me.txtProporcion.Size = New System.Drawing.Size(117, 20)
        Me.txtProporcion.TabIndex = 50
        Me.txtProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(10, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 16)
        Me.Label31.TabIndex = 51
        Me.Label31.Text = "k :"
        '
        'txtk
        '
        Me.txtk.BackColor = System.Drawing.Color.White
        Me.txtk.Location = New System.Drawing.Point(82, 19)
        Me.txtk.Name = "txtk"
        Me.txtk.ReadOnly = True
        Me.txtk.Size = New System.Drawing.Size(117, 20)
        Me.txtk.TabIndex = 52
        Me.txtk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'menuRaton
        '
        Me.menuRaton.Name = "menuRaton"
        Me.menuRaton.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuRaton.Size = New System.Drawing.Size(61, 4)
        '
        'btAddCondicion
        '
        Me.btAddCondicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAddCondicion.Location = New System.Drawing.Point(162, 369)
        Me.btAddCondicion.Name = "btAddCondicion"
        Me.btAddCondicion.Size = New System.Drawing.Size(87, 40)
        Me.btAddCondicion.TabIndex = 108
        Me.btAddCondicion.Text = "Introducir condición manualmente"
        Me.btAddCondicion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btAddCondicion.UseVisualStyleBackColor = True
        Me.btAddCondicion.Visible = False
        '
        'grControlesOcultos
        '
        Me.grControlesOcultos.Controls.Add(Me.txtk)
        Me.grControlesOcultos.Controls.Add(Me.Label28)
        Me.grControlesOcultos.Controls.Add(Me.Label31)
        Me.grControlesOcultos.Controls.Add(Me.txtProbabilidad)
        Me.grControlesOcultos.Controls.Add(Me.txtZAlfa)
        Me.grControlesOcultos.Controls.Add(Me.Label27)
        Me.grControlesOcultos.Location = New System.Drawing.Point(30, 216)
        Me.grControlesOcultos.Name = "grControlesOcultos"
        Me.grControlesOcultos.Size = New System.Drawing.Size(208, 103)
        Me.grControlesOcultos.TabIndex = 109
        Me.grControlesOcultos.TabStop = False
        Me.grControlesOcultos.Text = "Controles ocultos"
        Me.grControlesOcultos.Visible = False
        '
        'menuAlpha
        '
        Me.menuAlpha.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuAlpha.Name = "menuAlpha"
        Me.menuAlpha.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuAlpha.Size = New System.Drawing.Size(61, 4)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.pbCuasiVarianza)
        Me.GroupBox3.Controls.Add(Me.pbMediaMuestral)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtTamaPo)
        Me.GroupBox3.Controls.Add(Me.txtMediaMuestral)
        Me.GroupBox3.Controls.Add(Me.txtCuasiVarianza)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.txtProporcion)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtTamaMu)
        Me.GroupBox3.Location = New System.Drawing.Point(472, 41)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(325, 94)
        Me.GroupBox3.TabIndex = 110
        Me.GroupBox3.TabStop = False
        '
        'pbCuasiVarianza
        '
        Me.pbCuasiVarianza.Image = My.Resources.Resources.cuasivarianza
        Me.pbCuasiVarianza.Location = New System.Drawing.Point(169, 40)
        Me.pbCuasiVarianza.Name = "pbCuasiVarianza"
        Me.pbCuasiVarianza.Size = New System.Drawing.Size(24, 18)
        Me.pbCuasiVarianza.TabIndex = 138
        Me.pbCuasiVarianza.TabStop = False
        '
        'pbMediaMuestral
        '
        Me.pbMediaMuestral.Image = My.Resources.Resources.media_x
        Me.pbMediaMuestral.Location = New System.Drawing.Point(172, 17)
        Me.pbMediaMuestral.Name = "pbMediaMuestral"
        Me.pbMediaMuestral.Size = New System.Drawing.Size(16, 15)
        Me.pbMediaMuestral.TabIndex = 137
        Me.pbMediaMuestral.TabStop = False
        '
        'btImportarCondicion
        '
        Me.btImportarCondicion.Location = New System.Drawing.Point(73, 325)
        Me.btImportarCondicion.Name = "btImportarCondicion"
        Me.btImportarCondicion.Size = New System.Drawing.Size(63, 50)
        Me.btImportarCondicion.TabIndex = 111
        Me.btImportarCondicion.Text = "Importar condición"
        Me.btImportarCondicion.UseVisualStyleBackColor = True
        Me.btImportarCondicion.Visible = False
        '
        'btImportarMuestraGenerada
        '
        Me.btImportarMuestraGenerada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btImportarMuestraGenerada.Location = New System.Drawing.Point(4, 385)
        Me.btImportarMuestraGenerada.Name = "btImportarMuestraGenerada"
        Me.btImportarMuestraGenerada.Size = New System.Drawing.Size(170, 23)
        Me.btImportarMuestraGenerada.TabIndex = 134
        Me.btImportarMuestraGenerada.Text = "Importar muestra generada"
        Me.btImportarMuestraGenerada.UseVisualStyleBackColor = True
        Me.btImportarMuestraGenerada.Visible = False
        '
        'menuAlphaTche
        '
        Me.menuAlphaTche.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuAlphaTche.Name = "menuAlpha"
        Me.menuAlphaTche.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuAlphaTche.Size = New System.Drawing.Size(61, 4)
        '
        'btDeterminacionTamaMuestra
        '
        Me.btDeterminacionTamaMuestra.Location = New System.Drawing.Point(841, 542)
        Me.btDeterminacionTamaMuestra.Name = "btDeterminacionTamaMuestra"
        Me.btDeterminacionTamaMuestra.Size = New System.Drawing.Size(150, 23)
        Me.btDeterminacionTamaMuestra.TabIndex = 137
        Me.btDeterminacionTamaMuestra.Text = "[+] Determ. tamaño muestra"
        Me.btDeterminacionTamaMuestra.UseVisualStyleBackColor = True
        '
        'btIntervalos
        '
        Me.btIntervalos.Location = New System.Drawing.Point(261, 542)
        Me.btIntervalos.Name = "btIntervalos"
        Me.btIntervalos.Size = New System.Drawing.Size(150, 23)
        Me.btIntervalos.TabIndex = 136
        Me.btIntervalos.Text = "[+] Intervalos de confianza"
        Me.btIntervalos.UseVisualStyleBackColor = True
        '
        'btImprimir
        '
        Me.btImprimir.Location = New System.Drawing.Point(537, 542)
        Me.btImprimir.Name = "btImprimir"
        Me.btImprimir.Size = New System.Drawing.Size(110, 23)
        Me.btImprimir.TabIndex = 138
        Me.btImprimir.Text = "Imprimir resultados"
        Me.btImprimir.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'lbCondicionActual
        '
        Me.lbCondicionActual.AutoSize = True
        Me.lbCondicionActual.Location = New System.Drawing.Point(445, 11)
        Me.lbCondicionActual.Name = "lbCondicionActual"
        Me.lbCondicionActual.Size = New System.Drawing.Size(92, 13)
        Me.lbCondicionActual.TabIndex = 214
        Me.lbCondicionActual.Text = "lbCondicionActual"
        '
        'lbCondicionModificada
        '
        Me.lbCondicionModificada.AutoSize = True
        Me.lbCondicionModificada.Location = New System.Drawing.Point(304, 11)
        Me.lbCondicionModificada.Name = "lbCondicionModificada"
        Me.lbCondicionModificada.Size = New System.Drawing.Size(17, 13)
        Me.lbCondicionModificada.TabIndex = 213
        Me.lbCondicionModificada.Text = "(*)"
        '
        'lbRegla
        '
        Me.lbRegla.AutoSize = True
        Me.lbRegla.Location = New System.Drawing.Point(323, 11)
        Me.lbRegla.Name = "lbRegla"
        Me.lbRegla.Size = New System.Drawing.Size(123, 13)
        Me.lbRegla.TabIndex = 212
        Me.lbRegla.Text = "Condición de la muestra:"
        '
        'btConfiguracionMuestras
        '
        Me.btConfiguracionMuestras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btConfiguracionMuestras.Location = New System.Drawing.Point(5, 9)
        Me.btConfiguracionMuestras.Name = "btConfiguracionMuestras"
        Me.btConfiguracionMuestras.Size = New System.Drawing.Size(251, 23)
        Me.btConfiguracionMuestras.TabIndex = 217
        Me.btConfiguracionMuestras.Text = "Configuración de las muestras"
        Me.btConfiguracionMuestras.UseVisualStyleBackColor = True
        '
        'AleatorioSimpleCuantitativoCondicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 569)
        Me.Controls.Add(Me.btConfiguracionMuestras)
        Me.Controls.Add(Me.lstMuestras)
        Me.Controls.Add(Me.lbCondicionModificada)
        Me.Controls.Add(Me.lbRegla)
        Me.Controls.Add(Me.btImprimir)
        Me.Controls.Add(Me.lbCondicionActual)
        Me.Controls.Add(Me.btDeterminacionTamaMuestra)
        Me.Controls.Add(Me.btIntervalos)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.gbIntervalosTche)
        Me.Controls.Add(Me.gbIntervalosNormal)
        Me.Controls.Add(Me.lbIntervalos)
        Me.Controls.Add(Me.btImportarMuestra)
        Me.Controls.Add(Me.gbDeterTamaMuestra)
        Me.Controls.Add(Me.btRecalcular)
        Me.Controls.Add(Me.btLimpiar)
        Me.Controls.Add(Me.btAddMuestra)
        Me.Controls.Add(Me.btImportarCondicion)
        Me.Controls.Add(Me.btAddCondicion)
        Me.Controls.Add(Me.grControlesOcultos)
        Me.Controls.Add(Me.btImportarMuestraGenerada)
        Me.Controls.Add(Me.btRegla)
        Me.Controls.Add(Me.GroupBox7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AleatorioSimpleCuantitativoCondicion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Muestreo Aleatorio Simple - Datos cuantitativos"
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.gbDeterTamaMuestra.ResumeLayout(False)
        Me.gbDeterTamaMuestra.PerformLayout()
        Me.pnErrorTotalClase.ResumeLayout(False)
        Me.pnErrorTotalClase.PerformLayout()
        Me.pnErrorProporcion.ResumeLayout(False)
        Me.pnErrorProporcion.PerformLayout()
        Me.pnErrorTotal.ResumeLayout(False)
        Me.pnErrorTotal.PerformLayout()
        Me.pnErrorMedia.ResumeLayout(False)
        Me.pnErrorMedia.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gbIntervalosNormal.ResumeLayout(False)
        Me.gbIntervalosNormal.PerformLayout()
        Me.gbIntervalosTche.ResumeLayout(False)
        Me.gbIntervalosTche.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grControlesOcultos.ResumeLayout(False)
        Me.grControlesOcultos.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.pbCuasiVarianza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMediaMuestral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
