<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AleatorioSimpleCualitativo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AleatorioSimpleCualitativo))
        Me.txtNormalTotalClase = New System.Windows.Forms.TextBox()
        Me.txtNormalProporcion = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lstMuestras = New System.Windows.Forms.ListView()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.gbIntervalosTche = New System.Windows.Forms.GroupBox()
        Me.btSeleccionarAlphaTche = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAlphaTche = New System.Windows.Forms.TextBox()
        Me.txtTcheTotalClase = New System.Windows.Forms.TextBox()
        Me.txtTcheProporcion = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.gbIntervalosNormal = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btSeleccionarAlpha = New System.Windows.Forms.Button()
        Me.txtAlfa = New System.Windows.Forms.TextBox()
        Me.lbIntervalos = New System.Windows.Forms.Label()
        Me.txtTamaMu = New System.Windows.Forms.TextBox()
        Me.btLimpiar = New System.Windows.Forms.Button()
        Me.btImportar = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btRecalcular = New System.Windows.Forms.Button()
        Me.menuRaton = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.informar = New System.Windows.Forms.ToolTip(Me.components)
        Me.menuAlpha = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtProporcion = New System.Windows.Forms.TextBox()
        Me.btAddCondicion = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.grControlesOcultos = New System.Windows.Forms.GroupBox()
        Me.txtk = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtProbabilidad = New System.Windows.Forms.TextBox()
        Me.txtZAlfa = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtErrorTotalClase = New System.Windows.Forms.TextBox()
        Me.txtErrorProporcion = New System.Windows.Forms.TextBox()
        Me.txtTamaPo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtEstimadorTotalClase = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtEstimadorProporcion = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.gbDeterTamaMuestra = New System.Windows.Forms.GroupBox()
        Me.cbTipoError = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnErrorTotalClase = New System.Windows.Forms.Panel()
        Me.txtErrorTamaTotalClase = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtTamaTotalClase = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.pnErrorProporcion = New System.Windows.Forms.Panel()
        Me.txtErrorTamaProporcion = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTamaProporcion = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtVarianzaTotalClase = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtVarianzaProporcion = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btImportarMuestraGenerada = New System.Windows.Forms.Button()
        Me.menuAlphaTche = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btDeterminacionTamaMuestra = New System.Windows.Forms.Button()
        Me.btIntervalos = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.DocumentoA4 = New System.Drawing.Printing.PrintDocument()
        Me.btImprimir = New System.Windows.Forms.Button()
        Me.btConfiguracionMuestras = New System.Windows.Forms.Button()
        Me.gbIntervalosTche.SuspendLayout()
        Me.gbIntervalosNormal.SuspendLayout()
        Me.grControlesOcultos.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.gbDeterTamaMuestra.SuspendLayout()
        Me.pnErrorTotalClase.SuspendLayout()
        Me.pnErrorProporcion.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtNormalTotalClase
        '
        Me.txtNormalTotalClase.BackColor = System.Drawing.Color.White
        Me.txtNormalTotalClase.Location = New System.Drawing.Point(75, 72)
        Me.txtNormalTotalClase.Name = "txtNormalTotalClase"
        Me.txtNormalTotalClase.ReadOnly = True
        Me.txtNormalTotalClase.Size = New System.Drawing.Size(169, 20)
        Me.txtNormalTotalClase.TabIndex = 24
        Me.txtNormalTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNormalProporcion
        '
        Me.txtNormalProporcion.BackColor = System.Drawing.Color.White
        Me.txtNormalProporcion.Location = New System.Drawing.Point(75, 46)
        Me.txtNormalProporcion.Name = "txtNormalProporcion"
        Me.txtNormalProporcion.ReadOnly = True
        Me.txtNormalProporcion.Size = New System.Drawing.Size(169, 20)
        Me.txtNormalProporcion.TabIndex = 23
        Me.txtNormalProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Total clase :"
        '
        'lstMuestras
        '
        Me.lstMuestras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMuestras.FullRowSelect = True
        Me.lstMuestras.GridLines = True
        Me.lstMuestras.Location = New System.Drawing.Point(4, 54)
        Me.lstMuestras.Name = "lstMuestras"
        Me.lstMuestras.Size = New System.Drawing.Size(169, 361)
        Me.lstMuestras.TabIndex = 113
        Me.lstMuestras.UseCompatibleStateImageBehavior = False
        Me.lstMuestras.View = System.Windows.Forms.View.Details
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Prop. :"
        '
        'gbIntervalosTche
        '
        Me.gbIntervalosTche.Controls.Add(Me.btSeleccionarAlphaTche)
        Me.gbIntervalosTche.Controls.Add(Me.Label4)
        Me.gbIntervalosTche.Controls.Add(Me.txtAlphaTche)
        Me.gbIntervalosTche.Controls.Add(Me.txtTcheTotalClase)
        Me.gbIntervalosTche.Controls.Add(Me.txtTcheProporcion)
        Me.gbIntervalosTche.Controls.Add(Me.Label11)
        Me.gbIntervalosTche.Controls.Add(Me.Label12)
        Me.gbIntervalosTche.Location = New System.Drawing.Point(433, 265)
        Me.gbIntervalosTche.Name = "gbIntervalosTche"
        Me.gbIntervalosTche.Size = New System.Drawing.Size(248, 99)
        Me.gbIntervalosTche.TabIndex = 122
        Me.gbIntervalosTche.TabStop = False
        Me.gbIntervalosTche.Text = "Tchebychev  (1- α) %"
        '
        'btSeleccionarAlphaTche
        '
        Me.btSeleccionarAlphaTche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSeleccionarAlphaTche.Location = New System.Drawing.Point(180, 19)
        Me.btSeleccionarAlphaTche.Name = "btSeleccionarAlphaTche"
        Me.btSeleccionarAlphaTche.Size = New System.Drawing.Size(63, 20)
        Me.btSeleccionarAlphaTche.TabIndex = 26
        Me.btSeleccionarAlphaTche.Text = " Opciones"
        Me.btSeleccionarAlphaTche.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Nivel de significación :"
        '
        'txtAlphaTche
        '
        Me.txtAlphaTche.BackColor = System.Drawing.Color.White
        Me.txtAlphaTche.Location = New System.Drawing.Point(125, 19)
        Me.txtAlphaTche.Name = "txtAlphaTche"
        Me.txtAlphaTche.ReadOnly = True
        Me.txtAlphaTche.Size = New System.Drawing.Size(39, 20)
        Me.txtAlphaTche.TabIndex = 33
        Me.txtAlphaTche.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTcheTotalClase
        '
        Me.txtTcheTotalClase.BackColor = System.Drawing.Color.White
        Me.txtTcheTotalClase.Location = New System.Drawing.Point(74, 72)
        Me.txtTcheTotalClase.Name = "txtTcheTotalClase"
        Me.txtTcheTotalClase.ReadOnly = True
        Me.txtTcheTotalClase.Size = New System.Drawing.Size(169, 20)
        Me.txtTcheTotalClase.TabIndex = 32
        Me.txtTcheTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTcheProporcion
        '
        Me.txtTcheProporcion.BackColor = System.Drawing.Color.White
        Me.txtTcheProporcion.Location = New System.Drawing.Point(74, 46)
        Me.txtTcheProporcion.Name = "txtTcheProporcion"
        Me.txtTcheProporcion.ReadOnly = True
        Me.txtTcheProporcion.Size = New System.Drawing.Size(169, 20)
        Me.txtTcheProporcion.TabIndex = 31
        Me.txtTcheProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Total clase :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Prop. :"
        '
        'gbIntervalosNormal
        '
        Me.gbIntervalosNormal.Controls.Add(Me.Label1)
        Me.gbIntervalosNormal.Controls.Add(Me.btSeleccionarAlpha)
        Me.gbIntervalosNormal.Controls.Add(Me.txtNormalTotalClase)
        Me.gbIntervalosNormal.Controls.Add(Me.txtNormalProporcion)
        Me.gbIntervalosNormal.Controls.Add(Me.Label8)
        Me.gbIntervalosNormal.Controls.Add(Me.Label9)
        Me.gbIntervalosNormal.Controls.Add(Me.txtAlfa)
        Me.gbIntervalosNormal.Location = New System.Drawing.Point(179, 265)
        Me.gbIntervalosNormal.Name = "gbIntervalosNormal"
        Me.gbIntervalosNormal.Size = New System.Drawing.Size(248, 99)
        Me.gbIntervalosNormal.TabIndex = 121
        Me.gbIntervalosNormal.TabStop = False
        Me.gbIntervalosNormal.Text = "Aproximación a la Normal  (1- α) %"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Nivel de significación :"
        '
        'btSeleccionarAlpha
        '
        Me.btSeleccionarAlpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSeleccionarAlpha.Location = New System.Drawing.Point(181, 19)
        Me.btSeleccionarAlpha.Name = "btSeleccionarAlpha"
        Me.btSeleccionarAlpha.Size = New System.Drawing.Size(63, 20)
        Me.btSeleccionarAlpha.TabIndex = 16
        Me.btSeleccionarAlpha.Text = " Opciones"
        Me.btSeleccionarAlpha.UseVisualStyleBackColor = True
        '
        'txtAlfa
        '
        Me.txtAlfa.BackColor = System.Drawing.Color.White
        Me.txtAlfa.Location = New System.Drawing.Point(124, 19)
        Me.txtAlfa.Name = "txtAlfa"
        Me.txtAlfa.ReadOnly = True
        Me.txtAlfa.Size = New System.Drawing.Size(39, 20)
        Me.txtAlfa.TabIndex = 9
        Me.txtAlfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbIntervalos
        '
        Me.lbIntervalos.AutoSize = True
        Me.lbIntervalos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIntervalos.Location = New System.Drawing.Point(355, 235)
        Me.lbIntervalos.Name = "lbIntervalos"
        Me.lbIntervalos.Size = New System.Drawing.Size(151, 16)
        Me.lbIntervalos.TabIndex = 128
        Me.lbIntervalos.Text = "Intervalos de confianza :"
        '
        'txtTamaMu
        '
        Me.txtTamaMu.BackColor = System.Drawing.Color.White
        Me.txtTamaMu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTamaMu.Location = New System.Drawing.Point(32, 39)
        Me.txtTamaMu.Name = "txtTamaMu"
        Me.txtTamaMu.ReadOnly = True
        Me.txtTamaMu.Size = New System.Drawing.Size(111, 20)
        Me.txtTamaMu.TabIndex = 117
        Me.txtTamaMu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btLimpiar
        '
        Me.btLimpiar.Location = New System.Drawing.Point(833, 5)
        Me.btLimpiar.Name = "btLimpiar"
        Me.btLimpiar.Size = New System.Drawing.Size(75, 37)
        Me.btLimpiar.TabIndex = 119
        Me.btLimpiar.Text = "Limpiar todo"
        Me.btLimpiar.UseVisualStyleBackColor = True
        '
        'btImportar
        '
        Me.btImportar.Location = New System.Drawing.Point(4, 172)
        Me.btImportar.Name = "btImportar"
        Me.btImportar.Size = New System.Drawing.Size(63, 50)
        Me.btImportar.TabIndex = 118
        Me.btImportar.Text = "Importar muestra"
        Me.btImportar.UseVisualStyleBackColor = True
        Me.btImportar.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "n :"
        '
        'btRecalcular
        '
        Me.btRecalcular.Location = New System.Drawing.Point(563, 389)
        Me.btRecalcular.Name = "btRecalcular"
        Me.btRecalcular.Size = New System.Drawing.Size(74, 23)
        Me.btRecalcular.TabIndex = 115
        Me.btRecalcular.Text = "Recalcular"
        Me.btRecalcular.UseVisualStyleBackColor = True
        '
        'menuRaton
        '
        Me.menuRaton.Name = "menuRaton"
        Me.menuRaton.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuRaton.Size = New System.Drawing.Size(61, 4)
        '
        'menuAlpha
        '
        Me.menuAlpha.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menuAlpha.Name = "menuAlpha"
        Me.menuAlpha.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menuAlpha.Size = New System.Drawing.Size(61, 4)
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(9, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "p :"
        '
        'txtProporcion
        '
        Me.txtProporcion.BackColor = System.Drawing.Color.White
        Me.txtProporcion.Location = New System.Drawing.Point(32, 65)
        Me.txtProporcion.Name = "txtProporcion"
        Me.txtProporcion.ReadOnly = True
        Me.txtProporcion.Size = New System.Drawing.Size(111, 20)
        Me.txtProporcion.TabIndex = 50
        Me.txtProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btAddCondicion
        '
        Me.btAddCondicion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAddCondicion.Location = New System.Drawing.Point(4, 228)
        Me.btAddCondicion.Name = "btAddCondicion"
        Me.btAddCondicion.Size = New System.Drawing.Size(169, 22)
        Me.btAddCondicion.TabIndex = 129
        Me.btAddCondicion.Text = "Introducir datos manualmente"
        Me.btAddCondicion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btAddCondicion.UseVisualStyleBackColor = True
        Me.btAddCondicion.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'grControlesOcultos
        '
        Me.grControlesOcultos.Controls.Add(Me.txtk)
        Me.grControlesOcultos.Controls.Add(Me.Label28)
        Me.grControlesOcultos.Controls.Add(Me.Label31)
        Me.grControlesOcultos.Controls.Add(Me.txtProbabilidad)
        Me.grControlesOcultos.Controls.Add(Me.txtZAlfa)
        Me.grControlesOcultos.Controls.Add(Me.Label27)
        Me.grControlesOcultos.Location = New System.Drawing.Point(12, 266)
        Me.grControlesOcultos.Name = "grControlesOcultos"
        Me.grControlesOcultos.Size = New System.Drawing.Size(151, 103)
        Me.grControlesOcultos.TabIndex = 130
        Me.grControlesOcultos.TabStop = False
        Me.grControlesOcultos.Text = "Controles ocultos"
        Me.grControlesOcultos.Visible = False
        '
        'txtk
        '
        Me.txtk.BackColor = System.Drawing.Color.White
        Me.txtk.Location = New System.Drawing.Point(82, 19)
        Me.txtk.Name = "txtk"
        Me.txtk.ReadOnly = True
        Me.txtk.Size = New System.Drawing.Size(54, 20)
        Me.txtk.TabIndex = 52
        Me.txtk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'txtProbabilidad
        '
        Me.txtProbabilidad.BackColor = System.Drawing.Color.White
        Me.txtProbabilidad.Location = New System.Drawing.Point(82, 45)
        Me.txtProbabilidad.Name = "txtProbabilidad"
        Me.txtProbabilidad.ReadOnly = True
        Me.txtProbabilidad.Size = New System.Drawing.Size(54, 20)
        Me.txtProbabilidad.TabIndex = 14
        Me.txtProbabilidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZAlfa
        '
        Me.txtZAlfa.Location = New System.Drawing.Point(82, 71)
        Me.txtZAlfa.Name = "txtZAlfa"
        Me.txtZAlfa.Size = New System.Drawing.Size(54, 20)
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
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.txtErrorTotalClase)
        Me.GroupBox8.Controls.Add(Me.txtErrorProporcion)
        Me.GroupBox8.Location = New System.Drawing.Point(571, 137)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(214, 74)
        Me.GroupBox8.TabIndex = 125
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Errores de estimación"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Total clase :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(9, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "Prop. :"
        '
        'txtErrorTotalClase
        '
        Me.txtErrorTotalClase.BackColor = System.Drawing.Color.White
        Me.txtErrorTotalClase.Location = New System.Drawing.Point(74, 45)
        Me.txtErrorTotalClase.Name = "txtErrorTotalClase"
        Me.txtErrorTotalClase.ReadOnly = True
        Me.txtErrorTotalClase.Size = New System.Drawing.Size(134, 20)
        Me.txtErrorTotalClase.TabIndex = 27
        Me.txtErrorTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtErrorProporcion
        '
        Me.txtErrorProporcion.BackColor = System.Drawing.Color.White
        Me.txtErrorProporcion.Location = New System.Drawing.Point(74, 19)
        Me.txtErrorProporcion.Name = "txtErrorProporcion"
        Me.txtErrorProporcion.ReadOnly = True
        Me.txtErrorProporcion.Size = New System.Drawing.Size(134, 20)
        Me.txtErrorProporcion.TabIndex = 25
        Me.txtErrorProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTamaPo
        '
        Me.txtTamaPo.Location = New System.Drawing.Point(32, 13)
        Me.txtTamaPo.Name = "txtTamaPo"
        Me.txtTamaPo.Size = New System.Drawing.Size(111, 20)
        Me.txtTamaPo.TabIndex = 4
        Me.txtTamaPo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "N :"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.txtProporcion)
        Me.GroupBox9.Controls.Add(Me.txtTamaPo)
        Me.GroupBox9.Controls.Add(Me.txtTamaMu)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Location = New System.Drawing.Point(477, 17)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(165, 95)
        Me.GroupBox9.TabIndex = 126
        Me.GroupBox9.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtEstimadorTotalClase)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtEstimadorProporcion)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Location = New System.Drawing.Point(342, 137)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(208, 74)
        Me.GroupBox5.TabIndex = 120
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Estimadores"
        '
        'txtEstimadorTotalClase
        '
        Me.txtEstimadorTotalClase.BackColor = System.Drawing.Color.White
        Me.txtEstimadorTotalClase.Location = New System.Drawing.Point(68, 45)
        Me.txtEstimadorTotalClase.Name = "txtEstimadorTotalClase"
        Me.txtEstimadorTotalClase.ReadOnly = True
        Me.txtEstimadorTotalClase.Size = New System.Drawing.Size(134, 20)
        Me.txtEstimadorTotalClase.TabIndex = 19
        Me.txtEstimadorTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Total clase :"
        '
        'txtEstimadorProporcion
        '
        Me.txtEstimadorProporcion.BackColor = System.Drawing.Color.White
        Me.txtEstimadorProporcion.Location = New System.Drawing.Point(68, 19)
        Me.txtEstimadorProporcion.Name = "txtEstimadorProporcion"
        Me.txtEstimadorProporcion.ReadOnly = True
        Me.txtEstimadorProporcion.Size = New System.Drawing.Size(134, 20)
        Me.txtEstimadorProporcion.TabIndex = 17
        Me.txtEstimadorProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(5, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = "Prop. :"
        '
        'gbDeterTamaMuestra
        '
        Me.gbDeterTamaMuestra.Controls.Add(Me.cbTipoError)
        Me.gbDeterTamaMuestra.Controls.Add(Me.Label5)
        Me.gbDeterTamaMuestra.Controls.Add(Me.pnErrorTotalClase)
        Me.gbDeterTamaMuestra.Controls.Add(Me.pnErrorProporcion)
        Me.gbDeterTamaMuestra.Location = New System.Drawing.Point(689, 265)
        Me.gbDeterTamaMuestra.Name = "gbDeterTamaMuestra"
        Me.gbDeterTamaMuestra.Size = New System.Drawing.Size(235, 99)
        Me.gbDeterTamaMuestra.TabIndex = 123
        Me.gbDeterTamaMuestra.TabStop = False
        Me.gbDeterTamaMuestra.Text = "Determinación del tamaño de muestra"
        '
        'cbTipoError
        '
        Me.cbTipoError.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoError.FormattingEnabled = True
        Me.cbTipoError.Location = New System.Drawing.Point(129, 15)
        Me.cbTipoError.Name = "cbTipoError"
        Me.cbTipoError.Size = New System.Drawing.Size(98, 21)
        Me.cbTipoError.TabIndex = 227
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 13)
        Me.Label5.TabIndex = 228
        Me.Label5.Text = "Elije cual se va a calcular:"
        '
        'pnErrorTotalClase
        '
        Me.pnErrorTotalClase.Controls.Add(Me.txtErrorTamaTotalClase)
        Me.pnErrorTotalClase.Controls.Add(Me.Label17)
        Me.pnErrorTotalClase.Controls.Add(Me.txtTamaTotalClase)
        Me.pnErrorTotalClase.Controls.Add(Me.Label26)
        Me.pnErrorTotalClase.Location = New System.Drawing.Point(6, 46)
        Me.pnErrorTotalClase.Name = "pnErrorTotalClase"
        Me.pnErrorTotalClase.Size = New System.Drawing.Size(223, 58)
        Me.pnErrorTotalClase.TabIndex = 228
        '
        'txtErrorTamaTotalClase
        '
        Me.txtErrorTamaTotalClase.Location = New System.Drawing.Point(114, 6)
        Me.txtErrorTamaTotalClase.Name = "txtErrorTamaTotalClase"
        Me.txtErrorTamaTotalClase.Size = New System.Drawing.Size(73, 20)
        Me.txtErrorTamaTotalClase.TabIndex = 17
        Me.txtErrorTamaTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(106, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Máx. error admisible :"
        '
        'txtTamaTotalClase
        '
        Me.txtTamaTotalClase.BackColor = System.Drawing.Color.White
        Me.txtTamaTotalClase.Location = New System.Drawing.Point(68, 35)
        Me.txtTamaTotalClase.Name = "txtTamaTotalClase"
        Me.txtTamaTotalClase.ReadOnly = True
        Me.txtTamaTotalClase.Size = New System.Drawing.Size(138, 20)
        Me.txtTamaTotalClase.TabIndex = 11
        Me.txtTamaTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(2, 38)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Total clase :"
        '
        'pnErrorProporcion
        '
        Me.pnErrorProporcion.Controls.Add(Me.txtErrorTamaProporcion)
        Me.pnErrorProporcion.Controls.Add(Me.Label6)
        Me.pnErrorProporcion.Controls.Add(Me.txtTamaProporcion)
        Me.pnErrorProporcion.Controls.Add(Me.Label13)
        Me.pnErrorProporcion.Location = New System.Drawing.Point(6, 36)
        Me.pnErrorProporcion.Name = "pnErrorProporcion"
        Me.pnErrorProporcion.Size = New System.Drawing.Size(223, 58)
        Me.pnErrorProporcion.TabIndex = 227
        '
        'txtErrorTamaProporcion
        '
        Me.txtErrorTamaProporcion.Location = New System.Drawing.Point(114, 6)
        Me.txtErrorTamaProporcion.Name = "txtErrorTamaProporcion"
        Me.txtErrorTamaProporcion.Size = New System.Drawing.Size(73, 20)
        Me.txtErrorTamaProporcion.TabIndex = 17
        Me.txtErrorTamaProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Máx. error admisible :"
        '
        'txtTamaProporcion
        '
        Me.txtTamaProporcion.BackColor = System.Drawing.Color.White
        Me.txtTamaProporcion.Location = New System.Drawing.Point(68, 35)
        Me.txtTamaProporcion.Name = "txtTamaProporcion"
        Me.txtTamaProporcion.ReadOnly = True
        Me.txtTamaProporcion.Size = New System.Drawing.Size(138, 20)
        Me.txtTamaProporcion.TabIndex = 11
        Me.txtTamaProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Prop. :"
        '
        'txtVarianzaTotalClase
        '
        Me.txtVarianzaTotalClase.BackColor = System.Drawing.Color.White
        Me.txtVarianzaTotalClase.Location = New System.Drawing.Point(65, 45)
        Me.txtVarianzaTotalClase.Name = "txtVarianzaTotalClase"
        Me.txtVarianzaTotalClase.ReadOnly = True
        Me.txtVarianzaTotalClase.Size = New System.Drawing.Size(104, 20)
        Me.txtVarianzaTotalClase.TabIndex = 23
        Me.txtVarianzaTotalClase.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Total clase :"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtVarianzaTotalClase)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.txtVarianzaProporcion)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(169, 74)
        Me.GroupBox7.TabIndex = 124
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Varianzas estimadas"
        Me.GroupBox7.Visible = False
        '
        'txtVarianzaProporcion
        '
        Me.txtVarianzaProporcion.BackColor = System.Drawing.Color.White
        Me.txtVarianzaProporcion.Location = New System.Drawing.Point(65, 19)
        Me.txtVarianzaProporcion.Name = "txtVarianzaProporcion"
        Me.txtVarianzaProporcion.ReadOnly = True
        Me.txtVarianzaProporcion.Size = New System.Drawing.Size(104, 20)
        Me.txtVarianzaProporcion.TabIndex = 21
        Me.txtVarianzaProporcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Prop. :"
        '
        'btImportarMuestraGenerada
        '
        Me.btImportarMuestraGenerada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btImportarMuestraGenerada.Location = New System.Drawing.Point(110, 172)
        Me.btImportarMuestraGenerada.Name = "btImportarMuestraGenerada"
        Me.btImportarMuestraGenerada.Size = New System.Drawing.Size(63, 50)
        Me.btImportarMuestraGenerada.TabIndex = 135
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
        Me.btDeterminacionTamaMuestra.Location = New System.Drawing.Point(758, 389)
        Me.btDeterminacionTamaMuestra.Name = "btDeterminacionTamaMuestra"
        Me.btDeterminacionTamaMuestra.Size = New System.Drawing.Size(150, 23)
        Me.btDeterminacionTamaMuestra.TabIndex = 137
        Me.btDeterminacionTamaMuestra.Text = "[+] Determ. tamaño muestra"
        Me.btDeterminacionTamaMuestra.UseVisualStyleBackColor = True
        '
        'btIntervalos
        '
        Me.btIntervalos.Location = New System.Drawing.Point(179, 389)
        Me.btIntervalos.Name = "btIntervalos"
        Me.btIntervalos.Size = New System.Drawing.Size(150, 23)
        Me.btIntervalos.TabIndex = 136
        Me.btIntervalos.Text = "[+] Intervalos de confianza"
        Me.btIntervalos.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'btImprimir
        '
        Me.btImprimir.Location = New System.Drawing.Point(447, 389)
        Me.btImprimir.Name = "btImprimir"
        Me.btImprimir.Size = New System.Drawing.Size(110, 23)
        Me.btImprimir.TabIndex = 139
        Me.btImprimir.Text = "Imprimir resultados"
        Me.btImprimir.UseVisualStyleBackColor = True
        '
        'btConfiguracionMuestras
        '
        Me.btConfiguracionMuestras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btConfiguracionMuestras.Location = New System.Drawing.Point(4, 7)
        Me.btConfiguracionMuestras.Name = "btConfiguracionMuestras"
        Me.btConfiguracionMuestras.Size = New System.Drawing.Size(169, 40)
        Me.btConfiguracionMuestras.TabIndex = 208
        Me.btConfiguracionMuestras.Text = "Configuración de las muestras"
        Me.btConfiguracionMuestras.UseVisualStyleBackColor = True
        '
        'AleatorioSimpleCualitativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 421)
        Me.Controls.Add(Me.btConfiguracionMuestras)
        Me.Controls.Add(Me.lstMuestras)
        Me.Controls.Add(Me.btImprimir)
        Me.Controls.Add(Me.gbIntervalosTche)
        Me.Controls.Add(Me.btIntervalos)
        Me.Controls.Add(Me.gbIntervalosNormal)
        Me.Controls.Add(Me.btDeterminacionTamaMuestra)
        Me.Controls.Add(Me.lbIntervalos)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btRecalcular)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.gbDeterTamaMuestra)
        Me.Controls.Add(Me.btLimpiar)
        Me.Controls.Add(Me.btImportarMuestraGenerada)
        Me.Controls.Add(Me.btImportar)
        Me.Controls.Add(Me.btAddCondicion)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.grControlesOcultos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AleatorioSimpleCualitativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Muestreo Aleatorio Simple - Datos cualitativos"
        Me.gbIntervalosTche.ResumeLayout(False)
        Me.gbIntervalosTche.PerformLayout()
        Me.gbIntervalosNormal.ResumeLayout(False)
        Me.gbIntervalosNormal.PerformLayout()
        Me.grControlesOcultos.ResumeLayout(False)
        Me.grControlesOcultos.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gbDeterTamaMuestra.ResumeLayout(False)
        Me.gbDeterTamaMuestra.PerformLayout()
        Me.pnErrorTotalClase.ResumeLayout(False)
        Me.pnErrorTotalClase.PerformLayout()
        Me.pnErrorProporcion.ResumeLayout(False)
        Me.pnErrorProporcion.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNormalTotalClase As System.Windows.Forms.TextBox
    Friend WithEvents txtNormalProporcion As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lstMuestras As System.Windows.Forms.ListView
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents gbIntervalosTche As System.Windows.Forms.GroupBox
    Friend WithEvents txtAlphaTche As System.Windows.Forms.TextBox
    Friend WithEvents txtTcheTotalClase As System.Windows.Forms.TextBox
    Friend WithEvents txtTcheProporcion As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents gbIntervalosNormal As System.Windows.Forms.GroupBox
    Friend WithEvents btSeleccionarAlpha As System.Windows.Forms.Button
    Friend WithEvents txtAlfa As System.Windows.Forms.TextBox
    Friend WithEvents lbIntervalos As System.Windows.Forms.Label
    Friend WithEvents txtTamaMu As System.Windows.Forms.TextBox
    Friend WithEvents btLimpiar As System.Windows.Forms.Button
    Friend WithEvents btImportar As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btRecalcular As System.Windows.Forms.Button
    Friend WithEvents menuRaton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents informar As System.Windows.Forms.ToolTip
    Friend WithEvents menuAlpha As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtProporcion As System.Windows.Forms.TextBox
    Friend WithEvents btAddCondicion As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents grControlesOcultos As System.Windows.Forms.GroupBox
    Friend WithEvents txtk As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtProbabilidad As System.Windows.Forms.TextBox
    Friend WithEvents txtZAlfa As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtErrorTotalClase As System.Windows.Forms.TextBox
    Friend WithEvents txtErrorProporcion As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTamaPo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEstimadorTotalClase As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtEstimadorProporcion As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents gbDeterTamaMuestra As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtVarianzaTotalClase As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtVarianzaProporcion As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btImportarMuestraGenerada As System.Windows.Forms.Button
    Friend WithEvents btSeleccionarAlphaTche As System.Windows.Forms.Button
    Friend WithEvents menuAlphaTche As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btDeterminacionTamaMuestra As System.Windows.Forms.Button
    Friend WithEvents btIntervalos As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents DocumentoA4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btImprimir As System.Windows.Forms.Button
    Friend WithEvents btConfiguracionMuestras As System.Windows.Forms.Button
    Friend WithEvents pnErrorTotalClase As System.Windows.Forms.Panel
    Friend WithEvents txtErrorTamaTotalClase As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtTamaTotalClase As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents pnErrorProporcion As System.Windows.Forms.Panel
    Friend WithEvents txtErrorTamaProporcion As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTamaProporcion As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbTipoError As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
