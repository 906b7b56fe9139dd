' Handles the events of a form that holds a sample of numeric values, each paired with a second
' column for a condition value, and keeps its derived figures up to date. Data comes in three
' ways: from Excel workbooks read through late-bound COM, from the open GenerarMuestra window, or
' by hand through edit dialogs. The Excel and generated-sample paths end in realizar_calculos. The
' condition settings live in public fields that ConfigMuestASCuanCon reads and writes back. The
' toggle buttons set the intervalos and deter_tama_muestra flags, which decide which panels show
' and which blocks the one-page A4 printout includes.
Imports System.Drawing.Printing

Partial Public Class AleatorioSimpleCuantitativoCondicion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Printer choice kept between print jobs. seleccionarImpresora creates it on first use and
    ''' then reuses it, so the next dialog opens with the previous selection.
    ''' </summary>
    Dim prtSettings As System.Drawing.Printing.PrinterSettings
    ''' <summary>
    ''' Holds the result of validez_condicion, refreshed at the end of each Excel import.
    ''' </summary>
    Public condicion As Boolean

    ''' <summary>
    ''' Copied to and from ConfigMuestASCuanCon. When True, the edit dialog opened by a double click
    ''' gets modificar_condicion = False.
    ''' </summary>
    Public condicionSiNo As Boolean
    ''' <summary>
    ''' The condition rule set in ConfigMuestASCuanCon, handed to it and taken back from it.
    ''' </summary>
    Public condicionNumero As Double
    ''' <summary>
    ''' Exchanged with ConfigMuestASCuanCon together with condicionSiNo and condicionNumero.
    ''' </summary>
    Public condicionSentido As String
    Dim path_fichero As String

    ''' <summary>
    ''' Reads column A of the active sheet into the sample column (SubItems(0)), pairing each value
    ''' with the first row that has a condition value but no sample. Example: rows ("", "1") and
    ''' ("5", "") with cells 3.2 and 4 give ("3.2", "1") in place of the first row. The 4 then
    ''' becomes a new row ("4", ""), because no row is left with a condition but no sample.
    ''' </summary>
    Private Sub leerExcel(ByVal direccion As String, ByVal archivo As String)
        Dim fin_fichero As Boolean = False
        ' Excel row counter. It starts at row 1, so no header row is skipped.
        Dim x As Integer = 1

        Dim indice As Integer = -1
        Dim dato1, dato2 As Double
        ' dato2 keeps its value from earlier rows, but it is only used when a matching row was
        ' found on the current pass.
        dato1 = -1 : dato2 = -1

        Dim objetoExcel As Object

        objetoExcel = CreateObject("Excel.Application")
        ' direccion must end with a folder separator, and archivo must be the bare file name, because it
        ' also indexes Workbooks below.
        abrir_libro(objetoExcel, direccion + archivo)

        'Necesario para ver las hojas a nivel de sistema
        objetoExcel.Workbooks(archivo).activate()

        Do Until fin_fichero = True
            Try
                ' A blank cell ends the read. An empty cell's Value is Nothing, so the late-bound
                ' ToString throws and the Catch below ends the loop the same way.
                If objetoExcel.Range("a" & x).Value.ToString.Trim = "" Then
                    fin_fichero = True
                    Continue Do
                End If

                ' Assigning Value to a Double converts it. A non-numeric cell throws and stops the
                ' import at that row, keeping the rows already read.
                dato1 = objetoExcel.Range("a" & x).Value

                Dim i As Integer = 0

                Dim cambiar_item As Boolean = False
                ' Every row is visited; the cambiar_item test inside keeps only the first matching row.
                For i = 0 To lstMuestras.Items.Count - 1
                    If lstMuestras.Items(i).SubItems(1).Text <> "" And _
                         lstMuestras.Items(i).SubItems(0).Text = "" And _
                         cambiar_item = False Then
                        indice = i
                        dato2 = lstMuestras.Items(i).SubItems(1).Text

                        cambiar_item = True
                    End If
                Next

                Dim elemento As ListViewItem

                If cambiar_item = True Then
                    ' The Double is turned into text for the item, so the list shows it in the
                    ' current culture's number format.
                    elemento = New ListViewItem(dato1)
                    elemento.SubItems.Add(dato2)
                    ' Replacing the whole item at the same index keeps the row's position, so it
                    ' stays paired with its condition value.
                    lstMuestras.Items(indice) = elemento

                Else
                    elemento = New ListViewItem(dato1)
                    elemento.SubItems.Add("")
                    ' With no free row, the value becomes a new row with an empty condition
                    ' column, which a later condition import or edit can fill.
                    lstMuestras.Items.Add(elemento)

                End If
            Catch ex As Exception
                ' Any failure, including a blank cell, ends the whole read rather than skipping
                ' the row.
                fin_fichero = True
            End Try


            x += 1
        Loop

        ' Errors while closing Excel are ignored, so validez_condicion and realizar_calculos still
        ' run after a partial read.
        Try
            objetoExcel.Workbooks.close()
            objetoExcel.Quit()
            objetoExcel = Nothing
        Catch ex As Exception
        End Try
        ' Runs only after the loop, so the check and the figures see every imported row.
        condicion = validez_condicion()
        realizar_calculos()
    End Sub

    ''' <summary>
    ''' Mirror of leerExcel for the condition column. Each column A value goes into SubItems(1) of
    ''' the first row that has a sample but no condition, or else into a new row with an empty
    ''' sample. Example: rows ("3.2", "") and ("4", "") with cells 1 and 0 become ("3.2", "1") and
    ''' ("4", "0").
    ''' </summary>
    Private Sub leerExcelCondicion(ByVal direccion As String, ByVal archivo As String)
        Dim fin_fichero As Boolean = False
        Dim x As Integer = 1

        Dim objetoExcel As Object

        ' If Excel cannot be started, the exception is not caught here and reaches the caller's
        ' Catch.
        objetoExcel = CreateObject("Excel.Application")
        abrir_libro(objetoExcel, direccion + archivo)

        'Necesario para ver las hojas a nivel de sistema
        objetoExcel.Workbooks(archivo).activate()

        Dim indice As Integer = -1

        Dim dato1, dato2 As Double

        dato1 = -1
        dato2 = -1



        Do Until fin_fichero = True
            Try
                If objetoExcel.Range("a" & x).Value.ToString.Trim = "" Then
                    fin_fichero = True
                    Continue Do
                End If

                dato1 = objetoExcel.Range("a" & x).Value
                Dim i As Integer = 0

                Dim cambiar_item As Boolean = False
                For i = 0 To lstMuestras.Items.Count - 1
                    If lstMuestras.Items(i).SubItems(0).Text <> "" And _
                         lstMuestras.Items(i).SubItems(1).Text = "" And _
                         cambiar_item = False Then

                        indice = i
                        ' The sample text is parsed into a Double here and turned back into text
                        ' at the constructor below, so the rewritten row uses the current number
                        ' format.
                        dato2 = lstMuestras.Items(i).SubItems(0).Text
                        cambiar_item = True
                    End If
                Next

                Dim elemento As ListViewItem

                If cambiar_item = True Then
                    elemento = New ListViewItem(dato2)
                    elemento.SubItems.Add(dato1)
                    lstMuestras.Items(indice) = elemento
                Else
                    ' A condition value with no sample left to pair with still gets its own row,
                    ' with the sample column empty.
                    elemento = New ListViewItem("")
                    elemento.SubItems.Add(dato1)
                    lstMuestras.Items.Add(elemento)
                End If
            Catch ex As Exception
                fin_fichero = True
            End Try

            x += 1
        Loop
        Try
            objetoExcel.Workbooks.close()
            objetoExcel.Quit()
            objetoExcel = Nothing
        Catch ex As Exception
        End Try
        condicion = validez_condicion()
        realizar_calculos()
    End Sub



    ''' <summary>
    ''' Also called directly by recalcular_con_intro and btConfiguracionMuestras_Click, so a
    ''' calculation error from those paths shows this same message.
    ''' </summary>
    Private Sub btRecalcular_Click(sender As Object, e As EventArgs) Handles btRecalcular.Click
        Try
            realizar_calculos()
        Catch ex As Exception
            MsgBox("Se ha producido un error al realizar los cálculos, revíselos.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' CambiarCondicionMAS receives this form through ventana before it opens. With an empty list
    ''' it is not opened at all.
    ''' </summary>
    Private Sub btRegla_Click(sender As Object, e As EventArgs) Handles btRegla.Click
        If lstMuestras.Items.Count > 0 Then
            CambiarCondicionMAS.ventana = Me
            CambiarCondicionMAS.ShowDialog()
        Else
            MsgBox("Asegúrate de que la muestra contiene datos.", MsgBoxStyle.Information, "Información")
        End If
    End Sub

    ''' <summary>
    ''' Clears the sample and the inputs, resets the condition labels, then runs realizar_calculos
    ''' on the empty list.
    ''' </summary>
    Private Sub btLimpiar_Click(sender As Object, e As EventArgs) Handles btLimpiar.Click
        lstMuestras.Items.Clear()
        txtTamaPo.Text = ""
        txtAlfa.Text = ""
        txtZAlfa.Text = ""
        txtAlphaTche.Text = ""
        txtErrorTamaMedia.Text = ""
        txtErrorTamaTotal.Text = ""
        txtErrorTamaProporcion.Text = ""
        txtErrorTamaTotalClase.Text = ""
        lbCondicionActual.Text = "Ninguna seleccionada"
        lbCondicionModificada.Visible = False
        realizar_calculos()
    End Sub

    ''' <summary>
    ''' Opens ModificarDatoCuantitativoCondicion filled from the selected row: its index, its sample
    ''' text and a radio button for its condition value.
    ''' </summary>
    Private Sub lstMuestras_DoubleClick(sender As Object, e As EventArgs) Handles lstMuestras.DoubleClick
        Dim indice As Integer = -1

        Try
            ' With nothing selected, SelectedIndices(0) throws and the outer Catch shows the
            ' error, so the dialog does not open.
            indice = lstMuestras.SelectedIndices(0)
            If indice >= 0 Then
                ModificarDatoCuantitativoCondicion.ventana = Me
                ModificarDatoCuantitativoCondicion.posicion = indice
                ModificarDatoCuantitativoCondicion.txtMuestra.Text = lstMuestras.Items(indice).SubItems(0).Text
                Try
                    ' The trimmed text is converted to Double for the comparison. A number other
                    ' than 0 or 1 leaves both radio buttons unchanged. Empty or non-numeric text
                    ' throws, so the Catch checks rd0.
                    If (lstMuestras.Items(indice).SubItems(1).Text.Trim) = 0.0 Then
                        ModificarDatoCuantitativoCondicion.rd0.Checked = True
                    ElseIf (lstMuestras.Items(indice).SubItems(1).Text.Trim) = 1.0 Then
                        ModificarDatoCuantitativoCondicion.rd1.Checked = True
                    End If
                Catch ex As Exception
                    ModificarDatoCuantitativoCondicion.rd0.Checked = True
                End Try

                If condicionSiNo = True Then
                    ModificarDatoCuantitativoCondicion.modificar_condicion = False
                Else
                    ModificarDatoCuantitativoCondicion.modificar_condicion = True
                End If

                ModificarDatoCuantitativoCondicion.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("Error al intentar modificar el dato.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    Private Sub lstMuestras_MouseUp(sender As Object, e As MouseEventArgs) Handles lstMuestras.MouseUp
        Try
            ' Only a right click attaches menuRaton, and once attached it stays on the list.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                lstMuestras.ContextMenuStrip = menuRaton
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected row and recalculates. With no selection the index stays -1 and nothing
    ''' is removed.
    ''' </summary>
    Private Sub menuRaton_Click(sender As Object, e As EventArgs) Handles menuRaton.Click
        Dim indice As Integer = -1

        Try
            indice = lstMuestras.SelectedIndices(0)
        Catch ex As Exception
            indice = -1
        End Try

        Try
            If indice >= 0 Then
                lstMuestras.Items.RemoveAt(indice)
                realizar_calculos()
            End If
        Catch ex As Exception
            MsgBox("No se ha podido eliminar el conjunto de la muestra.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    Private Sub btSeleccionarAlpha_Click(sender As Object, e As EventArgs) Handles btSeleccionarAlpha.Click
        Try
            menuAlpha.Show(btSeleccionarAlpha, 0, 0)
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Maps the chosen level to its two-sided standard normal quantile: 0.90 gives 1.644853627,
    ''' 0.95 gives 1.959963985 and 0.99 gives 2.575829304. Items are matched on text written with a
    ''' comma decimal separator. An item containing none of the three strings changes nothing and
    ''' does not recalculate.
    ''' </summary>
    Private Sub menuAlpha_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles menuAlpha.ItemClicked
        Try
            Dim itemSeleccionado As String = ""
            Dim Zalfa As Double = 0.0
            itemSeleccionado = e.ClickedItem.Text
            If itemSeleccionado.Contains("0,90") Then
                Zalfa = 1.644853627
                ' The numbers are converted to text with the current culture, so under a
                ' comma-decimal culture txtAlfa shows "0,9".
                txtZAlfa.Text = Zalfa
                txtAlfa.Text = 0.9
                realizar_calculos()
            ElseIf itemSeleccionado.Contains("0,95") Then
                Zalfa = 1.959963985
                txtZAlfa.Text = Zalfa
                txtAlfa.Text = 0.95
                realizar_calculos()
            ElseIf itemSeleccionado.Contains("0,99") Then
                Zalfa = 2.575829304
                txtZAlfa.Text = Zalfa
                txtAlfa.Text = 0.99
                realizar_calculos()
            End If
        Catch ex As Exception
            MsgBox("No se ha podido seleccionar el Alpha.", MsgBoxStyle.Information, "Información")
        End Try

    End Sub

    Private Sub btAddCondicion_Click(sender As Object, e As EventArgs) Handles btAddCondicion.Click
        addCondicionAleatorioSimple.ventana = Me
        addCondicionAleatorioSimple.ShowDialog()
    End Sub

    ''' <summary>
    ''' Imports the condition column from a chosen workbook. The full path is split into folder and
    ''' bare file name because leerExcelCondicion also uses the name alone to select the workbook.
    ''' </summary>
    Private Sub btImportarCondicion_Click(sender As Object, e As EventArgs) Handles btImportarCondicion.Click

        Try
            Dim directorio As String
            Dim nombre_fichero As String
            directorio = ""
            nombre_fichero = ""
            OpenFileDialog1.Title = "Importar datos desde un libro de Microsoft Excel"
            OpenFileDialog1.Filter = "Libro de Excel 97-2003 (*.xls)|*.xls|Libro de Excel 2007 (*.xlsx)|*.xlsx"
            OpenFileDialog1.FileName = ""
            Dim resultado_dialogo As DialogResult = OpenFileDialog1.ShowDialog()
            If resultado_dialogo = Windows.Forms.DialogResult.OK Then
                Dim ruta() As String
                Dim invertida As String = ""

                invertida = Reverse(OpenFileDialog1.FileName)
                ruta = invertida.Split(IO.Path.DirectorySeparatorChar)
                ' Example: "C:\datos\m.xlsx" has 15 characters and a last segment of 6, so
                ' Substring(0, 15 - 6 - 1) keeps "C:\datos" without the separator.
                directorio = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.Length - ruta(0).Length - 1)
                nombre_fichero = Reverse(ruta(0))

                ' The path is later joined as direccion + archivo with no separator, so the
                ' separator dropped by Substring is put back here.
                directorio = directorio & IO.Path.DirectorySeparatorChar

                leerExcelCondicion(directorio, nombre_fichero)

                realizar_calculos()
                ' Reached only after a successful read. An exception skips the label change and
                ' the message and shows the error instead.
                lbRegla.Text = "Condición seleccionada : Importada"
                MsgBox("Se ha terminado de importar los datos.", MsgBoxStyle.OkOnly, "Información")
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos. Puede que los datos del excel no estén correctamente.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the sample column from the GenerarMuestra window.
    ''' VariablesGlobales.generar_muestra_abierto marks that window as closed with 0 and open with
    ''' 1; any other value does nothing.
    ''' </summary>
    Private Sub btImportarMuestraGenerada_Click(sender As Object, e As EventArgs) Handles btImportarMuestraGenerada.Click
        Try

            If VariablesGlobales.generar_muestra_abierto = 0 Then
                MsgBox("La ventana de 'Generar Muestra Aleatoria de una población' está cerrada.", MsgBoxStyle.Information, "Información")
                Return
            ElseIf VariablesGlobales.generar_muestra_abierto = 1 Then
                Dim ii As Integer
                ' An empty generated sample leaves this list untouched and shows no message.
                If GenerarMuestra.lstMuestra1.Items.Count > 0 Then
                    Dim resp As Boolean = True
                    resp = True
                    ' Existing data is replaced only after confirmation. Declining leaves the list
                    ' and the labels as they were.
                    If lstMuestras.Items.Count > 0 Then
                        If MsgBox("Se borrará la muestra y condición actuales. ¿Continuar?", MsgBoxStyle.YesNo, "Información") = MsgBoxResult.Yes Then
                            lstMuestras.Items.Clear() : lbCondicionModificada.Visible = False : lbRegla.Text = "Condición seleccionada : Ninguna"
                            resp = True
                        Else
                            resp = False
                        End If
                    End If

                    If resp Then
                        For ii = 0 To GenerarMuestra.lstMuestra1.Items.Count - 1
                            ' Only the first column is copied. The condition column starts empty,
                            ' for a later condition import or edit to fill.
                            Dim elemento As New ListViewItem(GenerarMuestra.lstMuestra1.Items(ii).SubItems(0).Text)
                            elemento.SubItems.Add("")
                            lstMuestras.Items.Add(elemento)
                        Next
                        realizar_calculos()
                    End If


                End If
            End If

        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    Private Sub btSeleccionarAlphaTche_Click(sender As Object, e As EventArgs) Handles btSeleccionarAlphaTche.Click
        Try
            menuAlphaTche.Show(btSeleccionarAlphaTche, 0, 0)
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same text matching as menuAlpha_ItemClicked, but only stores the level. No quantile
    ''' is set for this one.
    ''' </summary>
    Private Sub menuAlphaTche_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles menuAlphaTche.ItemClicked
        Try
            Dim itemSeleccionado As String = ""
            itemSeleccionado = e.ClickedItem.Text
            If itemSeleccionado.Contains("0,90") Then
                txtAlphaTche.Text = 0.9
                realizar_calculos()
            ElseIf itemSeleccionado.Contains("0,95") Then
                txtAlphaTche.Text = 0.95
                realizar_calculos()
            ElseIf itemSeleccionado.Contains("0,99") Then
                txtAlphaTche.Text = 0.99
                realizar_calculos()
            End If
        Catch ex As Exception
            MsgBox("No se ha podido seleccionar el Alpha.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the interval panels. The intervalos flag also decides whether the printout includes
    ''' both interval blocks.
    ''' </summary>
    Private Sub btIntervalos_Click(sender As Object, e As EventArgs) Handles btIntervalos.Click
        If intervalos = False Then
            gbIntervalosNormal.Visible = True
            gbIntervalosTche.Visible = True
            lbIntervalos.Visible = True
            intervalos = True
            btIntervalos.Text = "[-] Intervalos de confianza"
        Else
            gbIntervalosNormal.Visible = False
            gbIntervalosTche.Visible = False
            lbIntervalos.Visible = False
            intervalos = False
            btIntervalos.Text = "[+] Intervalos de confianza"
        End If
    End Sub

    ''' <summary>
    ''' The same kind of toggle for the sample-size panel. Its flag also controls the last printed
    ''' block.
    ''' </summary>
    Private Sub btDeterminacionTamaMuestra_Click(sender As Object, e As EventArgs) Handles btDeterminacionTamaMuestra.Click
        If deter_tama_muestra = False Then
            gbDeterTamaMuestra.Visible = True
            deter_tama_muestra = True
            btDeterminacionTamaMuestra.Text = "[-] Determ. tamaño muestra"
        Else
            gbDeterTamaMuestra.Visible = False
            deter_tama_muestra = False
            btDeterminacionTamaMuestra.Text = "[+] Determ. tamaño muestra"
        End If
    End Sub


    ''' <summary>
    ''' Asks for a printer first, and cancelling that dialog stops here. The preview then renders
    ''' DocumentoA4, whose PrintPage handler draws the page.
    ''' </summary>
    Private Sub btImprimir_Click(sender As Object, e As EventArgs) Handles btImprimir.Click
        Try
            If seleccionarImpresora() = False Then
                Exit Sub
            End If
            Dim vistaPrevia As New System.Windows.Forms.PrintPreviewDialog
            DocumentoA4.DocumentName = "Muestreo Aleatorio Simple - Datos cuantitativos con condición"
            vistaPrevia.Text = "Cuadro de previsualización"
            DocumentoA4.PrinterSettings = prtSettings
            vistaPrevia.Document = DocumentoA4
            vistaPrevia.Width = 400
            vistaPrevia.Height = 550
            vistaPrevia.Icon = Me.Icon
            vistaPrevia.ShowDialog()
        Catch ex As Exception
            MsgBox("Error: No se ha podido iniciar la impresión.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when the dialog is cancelled. Each time it opens, the dialog offers pages 1 to
    ''' 99 as the allowed range.
    ''' </summary>
    Private Function seleccionarImpresora() As Boolean
        If prtSettings Is Nothing Then prtSettings = New System.Drawing.Printing.PrinterSettings
        With PrintDialog1
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowSomePages = True
            prtSettings.MinimumPage = 1
            prtSettings.MaximumPage = 99
            prtSettings.FromPage = 1
            prtSettings.ToPage = 99
            .PrintToFile = False
            .ShowHelp = False
            .ShowNetwork = True
            .PrinterSettings = prtSettings
            If .ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
            ' Keeps the dialog's settings for DocumentoA4 and for the next call.
            prtSettings = .PrinterSettings
        End With
        Return True
    End Function

    Private Sub btConfiguracionMuestras_Click(sender As Object, e As EventArgs) Handles btConfiguracionMuestras.Click
        ' The panel reads the current condition on Load and keeps the one the user leaves set.
        ConfigMuestASCuanCon.ventana = Me
        ConfigMuestASCuanCon.condicionSiNo = condicionSiNo
        ConfigMuestASCuanCon.condicionNumero = condicionNumero
        ConfigMuestASCuanCon.condicionSentido = condicionSentido
        ConfigMuestASCuanCon.ShowDialog()
        condicionSiNo = ConfigMuestASCuanCon.condicionSiNo
        condicionNumero = ConfigMuestASCuanCon.condicionNumero
        condicionSentido = ConfigMuestASCuanCon.condicionSentido
        ' Recalculates through the button handler, so errors show the same message as the
        ' Recalcular button.
        btRecalcular_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Shows only the panel whose name equals the selected text; any other text hides all four. It
    ''' then recalculates.
    ''' </summary>
    Private Sub cbTipoError_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipoError.SelectedIndexChanged
        Try
            Dim tipo As String = cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString
            pnErrorMedia.Visible = (tipo = "Media")
            pnErrorTotal.Visible = (tipo = "Total")
            pnErrorProporcion.Visible = (tipo = "Proporción")
            pnErrorTotalClase.Visible = (tipo = "Total de la clase")
            realizar_calculos()
        Catch ex As Exception
            MsgBox("Se ha producido un error al seleccionar el error y realizar los cálculos.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    Private Sub txtTamaPo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTamaPo.KeyPress
        recalcular_con_intro(e.KeyChar)
        ' Allows digits, comma, minus and backspace. Any other key is cleared so it is not typed,
        ' including Enter after it has started the recalculation.
        If InStr(1, "0123456789,-" & Chr(8), e.KeyChar) = 0 Then e.KeyChar = ""
    End Sub

    Private Sub txtErrorTama_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtErrorTamaMedia.KeyPress, txtErrorTamaTotal.KeyPress, txtErrorTamaProporcion.KeyPress, txtErrorTamaTotalClase.KeyPress
        recalcular_con_intro(e.KeyChar)
        ' Also the operators and spaces that evaluar understands.
        If InStr(1, "0123456789,-+*/ " & Chr(8), e.KeyChar) = 0 Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Enter (character 13) runs the same recalculation as the button, passing no sender.
    ''' </summary>
    Private Sub recalcular_con_intro(ByVal tecla As Char)
        If tecla = Chr(13) Then btRecalcular_Click(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Builds the printed text as blocks drawn from top to bottom. Which blocks appear depends on
    ''' the intervalos and deter_tama_muestra flags.
    ''' </summary>
    Private Sub DocumentoA4_PrintPage(sender As Object, e As PrintPageEventArgs) Handles DocumentoA4.PrintPage
        Try
            Dim FontEstandar As New Font("Arial", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Dim FontSubrayado As New Font("Arial", 9.75, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
            Dim FontNSubrayado As New Font("Arial", 9.75, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
            Dim FontPie As New Font("Arial", 6.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' Same layout as the qualitative window: 1/100 inch units, 20 per line, one page.
            Dim ypos As Integer = 40
            e.Graphics.DrawString(DocumentoA4.DocumentName, FontNSubrayado, Brushes.Black, CSng(250), ypos)
            ' The first block has an empty heading, so its six lines print at 80 through 180. The
            ' 20-unit gap after it puts the "Estimadores" heading at 220.
            ypos = ypos + 40
            Dim lineas As New List(Of String())
            lineas.Add(New String() {"", "N: " & txtTamaPo.Text, "n: " & txtTamaMu.Text, "Media muestral: " & txtMediaMuestral.Text, _
                "Cuasivarianza: " & txtCuasiVarianza.Text, "Proporción: " & txtProporcion.Text, lbRegla.Text & " " & lbCondicionActual.Text})
            lineas.Add(New String() {"Estimadores", "Media: " & txtEstimadorMedia.Text, "Total: " & txtEstimadorTotal.Text, _
                "Proporción: " & txtEstimadorProporcion.Text, "Total de la clase: " & txtEstimadorTotalClase.Text})
            lineas.Add(New String() {"Varianzas estimadas", "Media: " & txtVarianzaMedia.Text, "Total: " & txtVarianzaTotal.Text, _
                "Proporción: " & txtVarianzaProporcion.Text, "Total de la clase: " & txtVarianzaTotalClase.Text})
            lineas.Add(New String() {"Errores de estimación", "Media: " & txtErrorMedia.Text, "Total: " & txtErrorTotal.Text, _
                "Proporción: " & txtErrorProporcion.Text, "Total de la clase: " & txtErrorTotalClase.Text})
            If intervalos = True Then
                lineas.Add(New String() {"Intervalos de confianza - Aproximación a la normal (1 - α)%", "Nivel de confianza: " & txtAlfa.Text, _
                    "Media: " & txtNormalMedia.Text, "Total: " & txtNormalTotal.Text, "Proporción: " & txtNormalProporcion.Text, _
                    "Total de la clase: " & txtNormalTotalClase.Text})
                lineas.Add(New String() {"Intervalos de confianza - Tchebychev (1 - α)%", "Nivel de confianza: " & txtAlphaTche.Text, _
                    "Media: " & txtTcheMedia.Text, "Total: " & txtTcheTotal.Text, "Proporción: " & txtTcheProporcion.Text, _
                    "Total de la clase: " & txtTcheTotalClase.Text})
            End If
            If deter_tama_muestra = True Then
                lineas.Add(New String() {"Determinación del tamaño de muestra", _
                    "Media: " & txtTamaMedia.Text & "  (Máximo error admisible: " & txtErrorTamaMedia.Text & " )", _
                    "Total: " & txtTamaTotal.Text & "  (Máximo error admisible: " & txtErrorTamaTotal.Text & " )", _
                    "Proporción: " & txtTamaProporcion.Text & "  (Máximo error admisible: " & txtErrorTamaProporcion.Text & " )", _
                    "Total de la clase: " & txtTamaTotalClase.Text & "  (Máximo error admisible: " & txtErrorTamaTotalClase.Text & " )"})
            End If
            For Each bloque As String() In lineas
                ' The first entry of each block is its underlined heading.
                If bloque(0) <> "" Then
                    e.Graphics.DrawString(bloque(0), FontSubrayado, Brushes.Black, CSng(100), ypos)
                    ypos = ypos + 20
                End If
                For i As Integer = 1 To bloque.Length - 1
                    e.Graphics.DrawString(bloque(i), FontEstandar, Brushes.Black, CSng(100), ypos)
                    ypos = ypos + 20
                Next
                ypos = ypos + 20
            Next
            ' The footer and the icon use fixed positions, near the bottom and the top right,
            ' whatever number of blocks was printed.
            e.Graphics.DrawString("Fecha de impresión: " & Now.ToString("dd/MM/yyyy") & " a las " & Now.ToString("HH:mm:ss"), FontPie, Brushes.Black, CSng(600), CSng(1110))
            e.Graphics.DrawImage(Principal.Icon.ToBitmap(), 725, 20)
        Catch ex As Exception
            MsgBox("Error: No se ha podido pintar en el folio A4 el resultado del muestreo.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

End Class
