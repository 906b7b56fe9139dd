' Acts as the application's main MDI window: opening it hides the login form and puts the version
' into the title, and closing it closes that login form. Menu items open child forms inside this
' window or as modal dialogs. When escanear_fichero is set, the Shown handler splits the full path
' in fichero into folder and file name. It then passes both to GenerarMuestra.leerExcel and shows
' how many items were loaded.
Imports System.Text


Public Class Principal
    ''' <summary>
    ''' escanear_fichero and fichero are only read in Principal_Shown, so they must be set before
    ''' the form is first shown.
    ''' </summary>
    Public nombre_usuario As String
    Public escanear_fichero As Boolean
    Public fichero As String

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Informacion.ShowDialog()
    End Sub

    Private Sub Principal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Login was only hidden in Principal_Load, so it is closed here together with this window.
        Login.Close()
    End Sub

    Private Sub Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Muestreo Estadístico " & VariablesGlobales.version_actual_a_mostrar
        Login.Hide()
        ' The shared counter is reset to 0 each time this window loads.
        VariablesGlobales.generar_muestra_abierto = 0
    End Sub

    Private Sub InformaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformaciónToolStripMenuItem.Click
        Instrucciones.MdiParent = Me
        Instrucciones.Show()
    End Sub

    Private Sub MuestreaAleatorioSimpleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MuestreaAleatorioSimpleToolStripMenuItem.Click
        MenuElegirME.MdiParent = Me
        MenuElegirME.Show()
    End Sub

    Private Sub LicenciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenciaToolStripMenuItem.Click
        Licencia.ShowDialog()
    End Sub

    Private Sub GenerarMuestraDeUnaPoblaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerarMuestraDeUnaPoblaciónToolStripMenuItem.Click
        GenerarMuestra.Top = 10
        ' Keeps the child 40 pixels in from the right edge; with Width 1000 and a child 300 wide,
        ' Left becomes 660.
        GenerarMuestra.Left = Me.Width - GenerarMuestra.Width - 40
        GenerarMuestra.MdiParent = Me
        GenerarMuestra.Show()
    End Sub

    Private Sub InformaciónToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Informacion.MdiParent = Me
        Informacion.Show()
    End Sub

    Private Sub OpcionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesToolStripMenuItem.Click
        Opciones.ShowDialog()
    End Sub

    ''' <summary>
    ''' Appends characters from last to first, so "abc" becomes "cba"; strings of length 0 or 1 are
    ''' returned unchanged, and a null value throws on Length.
    ''' </summary>
    Private Function Reverse(ByVal value As String) As String
        If value.Length > 1 Then
            Dim builder As New StringBuilder
            For i As Integer = value.Length - 1 To 0 Step -1
                builder.Append(value(i))
            Next i
            Return builder.ToString
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' Runs only when a spreadsheet path was passed at startup; any failure, including a null path
    ''' or one with no folder separator, ends in the generic error message.
    ''' </summary>
    Private Sub Principal_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            If escanear_fichero = True Then
                GenerarMuestra.Top = 5
                GenerarMuestra.Left = Me.Width - GenerarMuestra.Width - 40
                GenerarMuestra.MdiParent = Me
                GenerarMuestra.Cursor = Cursors.WaitCursor
                GenerarMuestra.Show()
                Dim ruta As String = "" 'El ultimo elemento lo leera como directorio
                Dim fichero_xls As String = "" 'Este se leera como fichero
                Dim invertido As String = ""
                Dim ruta_fichero As String
                ruta_fichero = fichero
                invertido = Reverse(fichero)
                ' Reversing first makes trozos(0) the file name backwards: "C:\datos\pob.xls"
                ' becomes "slx.bop\sotad\:C", and trozos(0) is "slx.bop", 7 characters.
                Dim trozos() As String = invertido.Split(IO.Path.DirectorySeparatorChar)
                ' With 16 characters in total, this takes 16 - 7 - 1 = 8 characters, giving
                ' "C:\datos" without the separator; a path with no separator gives length -1 and
                ' throws.
                ruta = ruta_fichero.Substring(0, ruta_fichero.Length - trozos(0).Length - 1)
                fichero_xls = Reverse(trozos(0))
                ' The folder is passed with its trailing separator, separate from the file name.
                ruta = ruta & IO.Path.DirectorySeparatorChar
                GenerarMuestra.leerExcel(ruta, fichero_xls)
                ' The count is taken after leerExcel returns, so it reflects the items just loaded
                ' into lstPoblacion.
                GenerarMuestra.txtCantidad.Text = GenerarMuestra.lstPoblacion.Items.Count()
                GenerarMuestra.Cursor = Cursors.Default
                MsgBox("Apertura terminada.", MsgBoxStyle.OkOnly, "Información")
            End If
        Catch ex As Exception
            ' The wait cursor set before loading is cleared here too, so it does not stay on after
            ' a failure.
            GenerarMuestra.Cursor = Cursors.Default
            MsgBox("Se ha producido un error al escanear el fichero.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

End Class
