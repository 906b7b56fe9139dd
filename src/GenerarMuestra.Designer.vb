<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GenerarMuestra
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GenerarMuestra))
        Me.btAddPoblacion = New System.Windows.Forms.Button()
        Me.lstPoblacion = New System.Windows.Forms.ListView()
        Me.btImportarPoblacion = New System.Windows.Forms.Button()
        Me.lstMuestra1 = New System.Windows.Forms.ListView()
        Me.btLimpiar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbNumeroMuestras = New System.Windows.Forms.ComboBox()
        Me.lbMuestra1 = New System.Windows.Forms.Label()
        Me.lbMuestra2 = New System.Windows.Forms.Label()
        Me.lbMuestra3 = New System.Windows.Forms.Label()
        Me.txtTamaMuestra1 = New System.Windows.Forms.TextBox()
        Me.txtTamaMuestra2 = New System.Windows.Forms.TextBox()
        Me.txtTamaMuestra3 = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btGenerar = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.menuRaton = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cbTipoMuestreo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lstMuestra2 = New System.Windows.Forms.ListView()
        Me.lstMuestra3 = New System.Windows.Forms.ListView()
        Me.txtTamaMuestra4 = New System.Windows.Forms.TextBox()
        Me.lbMuestra4 = New System.Windows.Forms.Label()
        Me.lstMuestra4 = New System.Windows.Forms.ListView()
        Me.informar = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCantidad = New System.Windows.Forms.TextBox()
        Me.btLista1 = New System.Windows.Forms.Button()
        Me.btLista2 = New System.Windows.Forms.Button()
        Me.btLista3 = New System.Windows.Forms.Button()
        Me.btLista4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pbLimpiar4 = New System.Windows.Forms.PictureBox()
        Me.pbLimpiar3 = New System.Windows.Forms.PictureBox()
        Me.pbLimpiar2 = New System.Windows.Forms.PictureBox()
        Me.pbLimpiar1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbLimpiar0 = New System.Windows.Forms.PictureBox()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbLimpiar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLimpiar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLimpiar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLimpiar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLimpiar0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btAddPoblacion
        '
        Me.btAddPoblacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAddPoblacion.Location = New System.Drawing.Point(5, 38)
        Me.btAddPoblacion.Name = "btAddPoblacion"
        Me.btAddPoblacion.Size = New System.Drawing.Size(162, 35)
        Me.btAddPoblacion.TabIndex = 120
        Me.btAddPoblacion.Text = "Introducir población manualmente"
        Me.btAddPoblacion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btAddPoblacion.UseVisualStyleBackColor = True
        '
        'lstPoblacion
        '
        Me.lstPoblacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPoblacion.FullRowSelect = True
        Me.lstPoblacion.GridLines = True
        Me.lstPoblacion.Location = New System.Drawing.Point(5, 108)
        Me.lstPoblacion.MultiSelect = False
        Me.lstPoblacion.Name = "lstPoblacion"
        Me.lstPoblacion.Size = New System.Drawing.Size(162, 404)
        Me.lstPoblacion.TabIndex = 119
        Me.lstPoblacion.UseCompatibleStateImageBehavior = False
        Me.lstPoblacion.View = System.Windows.Forms.View.Details
        '
        'btImportarPoblacion
        '
        Me.btImportarPoblacion.Location = New System.Drawing.Point(5, 79)
        Me.btImportarPoblacion.Name = "btImportarPoblacion"
        Me.btImportarPoblacion.Size = New System.Drawing.Size(138, 23)
        Me.btImportarPoblacion.TabIndex = 121
        Me.btImportarPoblacion.Text = "Importar población"
        Me.btImportarPoblacion.UseVisualStyleBackColor = True
        '
        'lstMuestra1
        '
        Me.lstMuestra1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMuestra1.FullRowSelect = True
        Me.lstMuestra1.GridLines = True
        Me.lstMuestra1.Location = New System.Drawing.Point(181, 31)
        Me.lstMuestra1.MultiSelect = False
        Me.lstMuestra1.Name = "lstMuestra1"
        Me.lstMuestra1.Size = New System.Drawing.Size(119, 481)
        Me.lstMuestra1.TabIndex = 122
        Me.lstMuestra1.UseCompatibleStateImageBehavior = False
        Me.lstMuestra1.View = System.Windows.Forms.View.Details
        '
        'btLimpiar
        '
        Me.btLimpiar.Location = New System.Drawing.Point(727, 489)
        Me.btLimpiar.Name = "btLimpiar"
        Me.btLimpiar.Size = New System.Drawing.Size(85, 23)
        Me.btLimpiar.TabIndex = 123
        Me.btLimpiar.Text = "Limpiar todo"
        Me.btLimpiar.UseVisualStyleBackColor = True
        Me.btLimpiar.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(690, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 26)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "Nº de muestras" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a generar :"
        '
        'cbNumeroMuestras
        '
        Me.cbNumeroMuestras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNumeroMuestras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNumeroMuestras.FormattingEnabled = True
        Me.cbNumeroMuestras.Location = New System.Drawing.Point(777, 72)
        Me.cbNumeroMuestras.Name = "cbNumeroMuestras"
        Me.cbNumeroMuestras.Size = New System.Drawing.Size(49, 23)
        Me.cbNumeroMuestras.TabIndex = 125
        '
        'lbMuestra1
        '
        Me.lbMuestra1.AutoSize = True
        Me.lbMuestra1.Location = New System.Drawing.Point(14, 20)
        Me.lbMuestra1.Name = "lbMuestra1"
        Me.lbMuestra1.Size = New System.Drawing.Size(60, 13)
        Me.lbMuestra1.TabIndex = 126
        Me.lbMuestra1.Text = "Muestra 1 :"
        '
        'lbMuestra2
        '
        Me.lbMuestra2.AutoSize = True
        Me.lbMuestra2.Location = New System.Drawing.Point(14, 46)
        Me.lbMuestra2.Name = "lbMuestra2"
        Me.lbMuestra2.Size = New System.Drawing.Size(60, 13)
        Me.lbMuestra2.TabIndex = 127
        Me.lbMuestra2.Text = "Muestra 2 :"
        '
        'lbMuestra3
        '
        Me.lbMuestra3.AutoSize = True
        Me.lbMuestra3.Location = New System.Drawing.Point(14, 72)
        Me.lbMuestra3.Name = "lbMuestra3"
        Me.lbMuestra3.Size = New System.Drawing.Size(60, 13)
        Me.lbMuestra3.TabIndex = 128
        Me.lbMuestra3.Text = "Muestra 3 :"
        '
        'txtTamaMuestra1
        '
        Me.txtTamaMuestra1.Location = New System.Drawing.Point(80, 17)
        Me.txtTamaMuestra1.Name = "txtTamaMuestra1"
        Me.txtTamaMuestra1.Size = New System.Drawing.Size(57, 20)
        Me.txtTamaMuestra1.TabIndex = 129
        Me.txtTamaMuestra1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTamaMuestra2
        '
        Me.txtTamaMuestra2.Location = New System.Drawing.Point(80, 43)
        Me.txtTamaMuestra2.Name = "txtTamaMuestra2"
        Me.txtTamaMuestra2.Size = New System.Drawing.Size(57, 20)
        Me.txtTamaMuestra2.TabIndex = 130
        Me.txtTamaMuestra2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTamaMuestra3
        '
        Me.txtTamaMuestra3.Location = New System.Drawing.Point(80, 69)
        Me.txtTamaMuestra3.Name = "txtTamaMuestra3"
        Me.txtTamaMuestra3.Size = New System.Drawing.Size(57, 20)
        Me.txtTamaMuestra3.TabIndex = 131
        Me.txtTamaMuestra3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btGenerar
        '
        Me.btGenerar.Location = New System.Drawing.Point(720, 258)
        Me.btGenerar.Name = "btGenerar"
        Me.btGenerar.Size = New System.Drawing.Size(82, 59)
        Me.btGenerar.TabIndex = 133
        Me.btGenerar.Text = "Generar"
        Me.btGenerar.UseVisualStyleBackColor = True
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
        'cbTipoMuestreo
        '
        Me.cbTipoMuestreo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoMuestreo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoMuestreo.FormattingEnabled = True
        Me.cbTipoMuestreo.Location = New System.Drawing.Point(777, 36)
        Me.cbTipoMuestreo.Name = "cbTipoMuestreo"
        Me.cbTipoMuestreo.Size = New System.Drawing.Size(49, 23)
        Me.cbTipoMuestreo.TabIndex = 134
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(683, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "¿Con reposición?"
        '
        'lstMuestra2
        '
        Me.lstMuestra2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMuestra2.FullRowSelect = True
        Me.lstMuestra2.GridLines = True
        Me.lstMuestra2.Location = New System.Drawing.Point(304, 31)
        Me.lstMuestra2.MultiSelect = False
        Me.lstMuestra2.Name = "lstMuestra2"
        Me.lstMuestra2.Size = New System.Drawing.Size(119, 481)
        Me.lstMuestra2.TabIndex = 135
        Me.lstMuestra2.UseCompatibleStateImageBehavior = False
        Me.lstMuestra2.View = System.Windows.Forms.View.Details
        '
        'lstMuestra3
        '
        Me.lstMuestra3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMuestra3.FullRowSelect = True
        Me.lstMuestra3.GridLines = True
        Me.lstMuestra3.Location = New System.Drawing.Point(427, 31)
        Me.lstMuestra3.MultiSelect = False
        Me.lstMuestra3.Name = "lstMuestra3"
        Me.lstMuestra3.Size = New System.Drawing.Size(119, 481)
        Me.lstMuestra3.TabIndex = 136
        Me.lstMuestra3.UseCompatibleStateImageBehavior = False
        Me.lstMuestra3.View = System.Windows.Forms.View.Details
        '
        'txtTamaMuestra4
        '
        Me.txtTamaMuestra4.Location = New System.Drawing.Point(80, 95)
        Me.txtTamaMuestra4.Name = "txtTamaMuestra4"
        Me.txtTamaMuestra4.Size = New System.Drawing.Size(57, 20)
        Me.txtTamaMuestra4.TabIndex = 132
        Me.txtTamaMuestra4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbMuestra4
        '
        Me.lbMuestra4.AutoSize = True
        Me.lbMuestra4.Location = New System.Drawing.Point(14, 98)
        Me.lbMuestra4.Name = "lbMuestra4"
        Me.lbMuestra4.Size = New System.Drawing.Size(60, 13)
        Me.lbMuestra4.TabIndex = 137
        Me.lbMuestra4.Text = "Muestra 4 :"
        '
        'lstMuestra4
        '
        Me.lstMuestra4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMuestra4.FullRowSelect = True
        Me.lstMuestra4.GridLines = True
        Me.lstMuestra4.Location = New System.Drawing.Point(550, 31)
        Me.lstMuestra4.MultiSelect = False
        Me.lstMuestra4.Name = "lstMuestra4"
        Me.lstMuestra4.Size = New System.Drawing.Size(119, 481)
        Me.lstMuestra4.TabIndex = 139
        Me.lstMuestra4.UseCompatibleStateImageBehavior = False
        Me.lstMuestra4.View = System.Windows.Forms.View.Details
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 144
        Me.Label7.Text = "Hay:"
        '
        'txtCantidad
        '
        Me.txtCantidad.Location = New System.Drawing.Point(37, 9)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.ReadOnly = True
        Me.txtCantidad.Size = New System.Drawing.Size(130, 20)
        Me.txtCantidad.TabIndex = 145
        Me.txtCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btLista1
        '
        Me.btLista1.Location = New System.Drawing.Point(181, 51)
        Me.btLista1.Name = "btLista1"
        Me.btLista1.Size = New System.Drawing.Size(119, 22)
        Me.btLista1.TabIndex = 146
        Me.btLista1.Text = "Limpiar"
        Me.btLista1.UseVisualStyleBackColor = True
        Me.btLista1.Visible = False
        '
        'btLista2
        '
        Me.btLista2.Location = New System.Drawing.Point(304, 51)
        Me.btLista2.Name = "btLista2"
        Me.btLista2.Size = New System.Drawing.Size(119, 22)
        Me.btLista2.TabIndex = 147
        Me.btLista2.Text = "Limpiar"
        Me.btLista2.UseVisualStyleBackColor = True
        Me.btLista2.Visible = False
        '
        'btLista3
        '
        Me.btLista3.Location = New System.Drawing.Point(427, 51)
        Me.btLista3.Name = "btLista3"
        Me.btLista3.Size = New System.Drawing.Size(119, 22)
        Me.btLista3.TabIndex = 148
        Me.btLista3.Text = "Limpiar"
        Me.btLista3.UseVisualStyleBackColor = True
        Me.btLista3.Visible = False
        '
        'btLista4
        '
        Me.btLista4.Location = New System.Drawing.Point(550, 51)
        Me.btLista4.Name = "btLista4"
        Me.btLista4.Size = New System.Drawing.Size(119, 22)
        Me.btLista4.TabIndex = 149
        Me.btLista4.Text = "Limpiar"
        Me.btLista4.UseVisualStyleBackColor = True
        Me.btLista4.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTamaMuestra4)
        Me.GroupBox1.Controls.Add(Me.lbMuestra1)
        Me.GroupBox1.Controls.Add(Me.lbMuestra2)
        Me.GroupBox1.Controls.Add(Me.lbMuestra3)
        Me.GroupBox1.Controls.Add(Me.txtTamaMuestra1)
        Me.GroupBox1.Controls.Add(Me.txtTamaMuestra2)
        Me.GroupBox1.Controls.Add(Me.txtTamaMuestra3)
        Me.GroupBox1.Controls.Add(Me.lbMuestra4)
        Me.GroupBox1.Location = New System.Drawing.Point(675, 117)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(165, 125)
        Me.GroupBox1.TabIndex = 150
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nº de datos a generar"
        '
        'pbLimpiar4
        '
        Me.pbLimpiar4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLimpiar4.Image = My.Resources.Resources.delete
        Me.pbLimpiar4.Location = New System.Drawing.Point(653, 9)
        Me.pbLimpiar4.Name = "pbLimpiar4"
        Me.pbLimpiar4.Size = New System.Drawing.Size(16, 16)
        Me.pbLimpiar4.TabIndex = 154
        Me.pbLimpiar4.TabStop = False
        '
        'pbLimpiar3
        '
        Me.pbLimpiar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLimpiar3.Image = My.Resources.Resources.delete
        Me.pbLimpiar3.Location = New System.Drawing.Point(530, 9)
        Me.pbLimpiar3.Name = "pbLimpiar3"
        Me.pbLimpiar3.Size = New System.Drawing.Size(16, 16)
        Me.pbLimpiar3.TabIndex = 153
        Me.pbLimpiar3.TabStop = False
        '
        'pbLimpiar2
        '
        Me.pbLimpiar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLimpiar2.Image = My.Resources.Resources.delete
        Me.pbLimpiar2.Location = New System.Drawing.Point(407, 9)
        Me.pbLimpiar2.Name = "pbLimpiar2"
        Me.pbLimpiar2.Size = New System.Drawing.Size(16, 16)
        Me.pbLimpiar2.TabIndex = 152
        Me.pbLimpiar2.TabStop = False
        '
        'pbLimpiar1
        '
        Me.pbLimpiar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLimpiar1.Image = My.Resources.Resources.delete
        Me.pbLimpiar1.Location = New System.Drawing.Point(284, 9)
        Me.pbLimpiar1.Name = "pbLimpiar1"
        Me.pbLimpiar1.Size = New System.Drawing.Size(16, 16)
        Me.pbLimpiar1.TabIndex = 151
        Me.pbLimpiar1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.limpiar
        Me.PictureBox2.Location = New System.Drawing.Point(735, 456)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 141
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.limpiar
        Me.PictureBox4.Location = New System.Drawing.Point(801, 456)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 143
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.limpiar
        Me.PictureBox3.Location = New System.Drawing.Point(768, 456)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 142
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.limpiar
        Me.PictureBox1.Location = New System.Drawing.Point(702, 456)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 140
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'pbLimpiar0
        '
        Me.pbLimpiar0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLimpiar0.Image = My.Resources.Resources.delete
        Me.pbLimpiar0.Location = New System.Drawing.Point(150, 83)
        Me.pbLimpiar0.Name = "pbLimpiar0"
        Me.pbLimpiar0.Size = New System.Drawing.Size(16, 16)
        Me.pbLimpiar0.TabIndex = 155
        Me.pbLimpiar0.TabStop = False
        '
        'GenerarMuestra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(852, 516)
        Me.Controls.Add(Me.lstMuestra4)
        Me.Controls.Add(Me.lstMuestra3)
        Me.Controls.Add(Me.pbLimpiar0)
        Me.Controls.Add(Me.lstMuestra2)
        Me.Controls.Add(Me.lstMuestra1)
        Me.Controls.Add(Me.pbLimpiar4)
        Me.Controls.Add(Me.pbLimpiar3)
        Me.Controls.Add(Me.pbLimpiar2)
        Me.Controls.Add(Me.pbLimpiar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.cbNumeroMuestras)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cbTipoMuestreo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lstPoblacion)
        Me.Controls.Add(Me.btGenerar)
        Me.Controls.Add(Me.btLimpiar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btAddPoblacion)
        Me.Controls.Add(Me.btImportarPoblacion)
        Me.Controls.Add(Me.btLista4)
        Me.Controls.Add(Me.btLista3)
        Me.Controls.Add(Me.btLista2)
        Me.Controls.Add(Me.btLista1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GenerarMuestra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Generar Muestra Aleatoria de una población"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbLimpiar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLimpiar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLimpiar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLimpiar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLimpiar0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btAddPoblacion As System.Windows.Forms.Button
    Friend WithEvents lstPoblacion As System.Windows.Forms.ListView
    Friend WithEvents btImportarPoblacion As System.Windows.Forms.Button
    Friend WithEvents lstMuestra1 As System.Windows.Forms.ListView
    Friend WithEvents btLimpiar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbNumeroMuestras As System.Windows.Forms.ComboBox
    Friend WithEvents lbMuestra1 As System.Windows.Forms.Label
    Friend WithEvents lbMuestra2 As System.Windows.Forms.Label
    Friend WithEvents lbMuestra3 As System.Windows.Forms.Label
    Friend WithEvents txtTamaMuestra1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTamaMuestra2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTamaMuestra3 As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btGenerar As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents menuRaton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cbTipoMuestreo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lstMuestra3 As System.Windows.Forms.ListView
    Friend WithEvents lstMuestra2 As System.Windows.Forms.ListView
    Friend WithEvents txtTamaMuestra4 As System.Windows.Forms.TextBox
    Friend WithEvents lbMuestra4 As System.Windows.Forms.Label
    Friend WithEvents lstMuestra4 As System.Windows.Forms.ListView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents informar As System.Windows.Forms.ToolTip
    Friend WithEvents txtCantidad As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btLista1 As System.Windows.Forms.Button
    Friend WithEvents btLista4 As System.Windows.Forms.Button
    Friend WithEvents btLista3 As System.Windows.Forms.Button
    Friend WithEvents btLista2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pbLimpiar4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLimpiar3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLimpiar2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLimpiar1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLimpiar0 As System.Windows.Forms.PictureBox
End Class
