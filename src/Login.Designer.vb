<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtUsuario = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.btEntrar = New System.Windows.Forms.Button
        Me.pnPrincipal = New System.Windows.Forms.Panel
        Me.pnCargando = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.pnPrincipal.SuspendLayout()
        Me.pnCargando.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Usuario :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Contraseña :"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(82, 8)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(140, 20)
        Me.txtUsuario.TabIndex = 0
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(82, 38)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(140, 20)
        Me.txtPassword.TabIndex = 1
        '
        'btEntrar
        '
        Me.btEntrar.Location = New System.Drawing.Point(147, 70)
        Me.btEntrar.Name = "btEntrar"
        Me.btEntrar.Size = New System.Drawing.Size(75, 23)
        Me.btEntrar.TabIndex = 2
        Me.btEntrar.Text = "Entrar"
        Me.btEntrar.UseVisualStyleBackColor = True
        '
        'pnPrincipal
        '
        Me.pnPrincipal.Controls.Add(Me.btEntrar)
        Me.pnPrincipal.Controls.Add(Me.txtPassword)
        Me.pnPrincipal.Controls.Add(Me.Label1)
        Me.pnPrincipal.Controls.Add(Me.txtUsuario)
        Me.pnPrincipal.Controls.Add(Me.Label2)
        Me.pnPrincipal.Location = New System.Drawing.Point(1, 2)
        Me.pnPrincipal.Name = "pnPrincipal"
        Me.pnPrincipal.Size = New System.Drawing.Size(233, 105)
        Me.pnPrincipal.TabIndex = 5
        '
        'pnCargando
        '
        Me.pnCargando.Controls.Add(Me.Label4)
        Me.pnCargando.Controls.Add(Me.Label3)
        Me.pnCargando.Location = New System.Drawing.Point(3, 3)
        Me.pnCargando.Name = "pnCargando"
        Me.pnCargando.Size = New System.Drawing.Size(227, 101)
        Me.pnCargando.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(52, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "... espera un momento ..."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(60, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Comprobando validez "
        '
        'Login
        '
        Me.AcceptButton = Me.btEntrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(237, 109)
        Me.Controls.Add(Me.pnCargando)
        Me.Controls.Add(Me.pnPrincipal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login - Muestreo Estadístico"
        Me.pnPrincipal.ResumeLayout(False)
        Me.pnPrincipal.PerformLayout()
        Me.pnCargando.ResumeLayout(False)
        Me.pnCargando.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btEntrar As System.Windows.Forms.Button
    Friend WithEvents pnPrincipal As System.Windows.Forms.Panel
    Friend WithEvents pnCargando As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
