' A Windows Forms window for simple random sampling of quantitative data, where each sample value
' is paired with a condition. On load it resets the form's state flags and builds the two-column
' sample list, tooltips, confidence-level menus and error-type panels. The four error panels are
' stacked at one position so that only one shows at a time, and the first combo entry matches the
' panel left visible. validez_condicion checks whether every list row holds a numeric value and a
' numeric condition.
Partial Public Class AleatorioSimpleCuantitativoCondicion
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtTcheProporcion As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtTcheTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTcheMedia As System.Windows.Forms.TextBox
    Friend WithEvents btAddCondicion As System.Windows.Forms.Button
    Friend WithEvents grControlesOcultos As System.Windows.Forms.GroupBox
    Friend WithEvents btSeleccionarAlpha As System.Windows.Forms.Button
    Friend WithEvents menuAlpha As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAlphaTche As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btImportarCondicion As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btImportarMuestraGenerada As System.Windows.Forms.Button
    Friend WithEvents pbMediaMuestral As System.Windows.Forms.PictureBox
    Friend WithEvents pbCuasiVarianza As System.Windows.Forms.PictureBox
    Friend WithEvents menuAlphaTche As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btSeleccionarAlphaTche As System.Windows.Forms.Button
    Friend WithEvents btDeterminacionTamaMuestra As System.Windows.Forms.Button
    Friend WithEvents btIntervalos As System.Windows.Forms.Button
    Friend WithEvents btImprimir As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents DocumentoA4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lbCondicionActual As System.Windows.Forms.Label
    Friend WithEvents lbCondicionModificada As System.Windows.Forms.Label
    Friend WithEvents lbRegla As System.Windows.Forms.Label
    Friend WithEvents btConfiguracionMuestras As System.Windows.Forms.Button
    Friend WithEvents cbTipoError As System.Windows.Forms.ComboBox
    Friend WithEvents pnErrorMedia As System.Windows.Forms.Panel
    Friend WithEvents pnErrorTotal As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtErrorTamaTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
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

    ''' <summary>
    ''' Resets every state flag to a blank start: no condition, no file path, no intervals, no
    ''' sample-size determination. The result groups start hidden and printing starts disabled.
    ''' </summary>
    Private Sub AleatorioSimple_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''''''**** Inicialización *****'''''''''
        condicionSiNo = False
        condicionNumero = 0
        condicionSentido = ""
        path_fichero = ""
        btImprimir.Enabled = False
        gbIntervalosNormal.Visible = False
        gbIntervalosTche.Visible = False
        lbIntervalos.Visible = False
        intervalos = False
        gbDeterTamaMuestra.Visible = False
        deter_tama_muestra = False
        lbCondicionModificada.Visible = False

        ' Each column is sized from half the list width minus 15 pixels. For example, a width of
        ' 400 gives 185, so "Muestra" gets 190 and "Condición" gets 180. CInt rounds halves to
        ' even, so a width of 401 gives 185.5, which rounds to 186.
        Dim tam_total As Integer = CInt((lstMuestras.Width / 2) - 15)
        grControlesOcultos.Visible = False
        lstMuestras.Items.Clear()
        ' ListView.Clear removes the columns as well as the items, so the two Columns.Add calls
        ' below start from an empty header.
        lstMuestras.Clear()
        lstMuestras.Columns.Add("Muestra", tam_total + 5)
        lstMuestras.Columns.Add("Condición", tam_total - 5)
        lbCondicionActual.Text = "Ninguna seleccionada"
        lbCondicionModificada.Visible = False

        informar.SetToolTip(Label2, "Tamaño poblacional")
        informar.SetToolTip(Label3, "Tamaño muestral")
        informar.SetToolTip(Label30, "Proporción")
        informar.SetToolTip(pbMediaMuestral, "Media muestral")
        informar.SetToolTip(pbCuasiVarianza, "Cuasi-varianza")
        informar.SetToolTip(Label4, "Alpha para intervalos de aproximación a la Normal")
        informar.SetToolTip(Label34, "Alpha para intervalos de Tchebychev")
        informar.SetToolTip(btRegla, "Definir una condición sobre los datos de la muestra")
        informar.SetToolTip(btAddMuestra, "Añadir dato al final de todos los elementos de la muestra")
        informar.SetToolTip(btAddCondicion, "Añadir condición al final de todas las condiciones")
        informar.SetToolTip(btImportarMuestra, "Importar datos a la muestra colocándolos al final de la lista")
        informar.SetToolTip(btImportarCondicion, "Importar condiciones colocándolas al final de la lista")

        ' The menu is cleared before adding, so it holds a single "Eliminar" entry.
        menuRaton.Items.Clear()
        menuRaton.Items.Add("Eliminar")

        ' On a ContextMenuStrip, adding the text "-" creates a separator rather than a menu item.
        ' The three confidence levels therefore sit at item indexes 0, 2 and 4 of each menu.
        menuAlpha.Items.Add("(1 - α) = 0,90")
        menuAlpha.Items.Add("-")
        menuAlpha.Items.Add("(1 - α) = 0,95")
        menuAlpha.Items.Add("-")
        menuAlpha.Items.Add("(1 - α) = 0,99")
        menuAlphaTche.Items.Add("(1 - α) = 0,90")
        menuAlphaTche.Items.Add("-")
        menuAlphaTche.Items.Add("(1 - α) = 0,95")
        menuAlphaTche.Items.Add("-")
        menuAlphaTche.Items.Add("(1 - α) = 0,99")

        ' The order of these entries defines the combo indexes 0 to 3. Index 0 ("Media") is
        ' selected here to match pnErrorMedia, the only panel made visible below.
        cbTipoError.Items.Clear()
        cbTipoError.Items.Add("Media")
        cbTipoError.Items.Add("Total")
        cbTipoError.Items.Add("Proporción")
        cbTipoError.Items.Add("Total de la clase")
        cbTipoError.SelectedIndex = 0
        ' The Total, Proporción and Total-de-la-clase panels are moved onto the Media panel's
        ' position. They then overlap in one spot and only visibility decides which one is shown.
        pnErrorTotal.Top = pnErrorMedia.Top
        pnErrorProporcion.Top = pnErrorMedia.Top
        pnErrorTotalClase.Top = pnErrorMedia.Top
        pnErrorTotal.Left = pnErrorMedia.Left
        pnErrorProporcion.Left = pnErrorMedia.Left
        pnErrorTotalClase.Left = pnErrorMedia.Left
        pnErrorMedia.Visible = True
        pnErrorTotal.Visible = False
        pnErrorProporcion.Visible = False
        pnErrorTotalClase.Visible = False

        gbDeterTamaMuestra.Width = 219
        gbDeterTamaMuestra.Height = 153

        ' The add-sample button gets initial focus so that typing can begin at once.
        Me.ActiveControl = btAddMuestra
        condicion = False
    End Sub

    ''' <summary>
    ''' Returns True only if every row's first and second subitems both convert to Double, and an
    ''' empty list also returns True. A failure sets the result to False, but the loop does not
    ''' stop, so later rows are still tried. A row without a second subitem throws on the index
    ''' access, and that exception is caught the same way, giving False. The converted value in temp
    ''' is never used; only whether the conversion succeeds matters.
    ''' </summary>
    Public Function validez_condicion() As Boolean
        Dim temp As Double
        Dim resultado As Boolean = True
        For i As Integer = 0 To lstMuestras.Items.Count - 1
            Try
                temp = Convert.ToDouble(lstMuestras.Items(i).SubItems(0).Text)
                temp = Convert.ToDouble(lstMuestras.Items(i).SubItems(1).Text)
            Catch ex As Exception
                resultado = False
            End Try
        Next
        Return resultado
    End Function

End Class
