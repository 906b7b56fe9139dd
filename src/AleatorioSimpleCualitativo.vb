''' <summary>
''' Windows form that estimates a population proportion and class total from a simple random sample
''' of qualitative values kept as rows of lstMuestras. Rows come from a modal dialog, a spreadsheet
''' import or another form's generated sample, and every change ends in realizar_calculos.
''' realizar_calculos validates the inputs, calls the chain of small estimator functions and writes
''' rounded results into text boxes. Those text boxes are also shared state: varianzaProporcion
''' reads n back from txtTamaMu, and the print handler copies the boxes onto the page. The flags
''' intervalos and deter_tama_muestra follow the visibility of the optional sections and decide what
''' is validated, computed and printed.
''' </summary>
Public Class AleatorioSimpleCualitativo

    ''' <summary>
    ''' Created on first use by seleccionarImpresora and kept on the form, so the printer chosen
    ''' last time is offered again and handed to DocumentoA4.
    ''' </summary>
    Dim prtSettings As Printing.PrinterSettings
    ''' <summary>
    ''' Kept in step with the visibility of the two interval group boxes by btIntervalos_Click;
    ''' realizar_calculos and the print handler use it to decide whether alphas are checked and
    ''' intervals computed and printed.
    ''' </summary>
    Private intervalos As Boolean
    ''' <summary>
    ''' Same role for the sample-size group box: gates the evaluation of the admissible error, the
    ''' size calculation and the size section of the printout.
    ''' </summary>
    Private deter_tama_muestra As Boolean
    ''' <summary>
    ''' Holds the admissible error that evaluar returned in the last recalculation; evaluar returns
    ''' 0 when it fails, but the size box is then emptied instead of using it.
    ''' </summary>
    Private resultado_evaluar_expresion As Double = 0
    ''' <summary>
    ''' Starts with both optional sections hidden, their flags false and printing disabled until a
    ''' calculation succeeds. Items.Clear followed by Clear also drops the columns, so the single
    ''' column is added again, 25 pixels narrower than the list.
    ''' </summary>
    Private Sub AleatorioSimpleCualitativo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btImprimir.Enabled = False
        grControlesOcultos.Visible = False
        gbIntervalosNormal.Visible = False
        gbIntervalosTche.Visible = False
        lbIntervalos.Visible = False
        intervalos = False
        gbDeterTamaMuestra.Visible = False
        deter_tama_muestra = False
        lstMuestras.Items.Clear()
        lstMuestras.Clear()
        lstMuestras.Columns.Add("Muestra", lstMuestras.Width - 25)


        informar.SetToolTip(Me.Label2, "Tamaño poblacional")
        informar.SetToolTip(Me.Label4, "Alpha para intervalos de aproximación a la Normal")
        informar.SetToolTip(Me.btAddCondicion, "Añadir dato cualitativo a la muestra")
        informar.SetToolTip(Me.Label3, "Tamaño muestral")
        informar.SetToolTip(Me.Label30, "Proporción")

        menuRaton.Items.Clear()
        menuRaton.Items.Add("Eliminar")

        ' menuAlpha_ItemClicked matches the entries by the substrings "0,90", "0,95" and "0,99";
        ' the "-" entries match none, so clicking them does nothing.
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

        cbTipoError.Items.Clear()
        cbTipoError.Items.Add("Proporción")
        cbTipoError.Items.Add("Total de la clase")
        ' Moving the index from -1 to 0 raises cbTipoError_SelectedIndexChanged, which already
        ' runs realizar_calculos here while the list is empty, so the result boxes start at zero.
        cbTipoError.SelectedIndex = 0

        ' The two error panels are stacked at the same place so that
        ' cbTipoError_SelectedIndexChanged can switch between them by visibility alone.
        pnErrorTotalClase.Top = pnErrorProporcion.Top
        pnErrorTotalClase.Left = pnErrorProporcion.Left

        pnErrorProporcion.Visible = True
        pnErrorTotalClase.Visible = False

        Me.ActiveControl = Me.btAddCondicion
    End Sub

    ''' <summary>
    ''' Recalculates everything from the list and the input boxes. A bad population size blocks all
    ''' results except n. A bad alpha only skips its own interval, and a bad admissible error only
    ''' empties the size box. With an empty list every result is reset. Exceptions from the
    ''' estimator functions are not caught here but in the callers' Try blocks.
    ''' </summary>
    Public Sub realizar_calculos()

        'Disable print button
        btImprimir.Enabled = False

        'Comprobamos si hay error en el tamaño poblacional, alpha y k para calculos de intervalo de confianza y el error admisible
        Dim hay_error_tamapo As Boolean = False
        Dim hay_error_alfa As Boolean = False
        Dim hay_error_alfatche As Boolean = False
        Dim hay_error_de_resultados2 As Boolean = False

        'Limpiamos los ErrorProviders
        ErrorProvider1.SetError(txtTamaPo, "")
        ErrorProvider1.SetError(txtAlfa, "")
        ErrorProvider1.SetError(txtAlphaTche, "")
        ErrorProvider1.SetError(txtErrorTamaProporcion, "")
        ErrorProvider1.SetError(txtErrorTamaTotalClase, "")

        ' Any calculation needs at least one row, because proporcion divides by the row count.
        If lstMuestras.Items.Count > 0 Then

            'Determinamos si hay error en el tamaño poblacional, en el alpha (para la aprox. a la normal) y en los datos del error (en este caso proporcion y total de la clase)
            Try
                ' The parsed value is discarded: this Try only checks that the text converts,
                ' since every estimator function converts txtTamaPo again by itself.
                Dim tmpTamaPo As Double = 0
                tmpTamaPo = CDbl(txtTamaPo.Text)
            Catch ex As Exception
                hay_error_tamapo = True
                ErrorProvider1.SetError(txtTamaPo, "Error: Introducir dato")
            End Try

            'Si se muestran los intervalos, comprobación de Alpha
            If intervalos = True Then
                ' The two levels are checked separately, so a missing normal level leaves the
                ' Tchebychev interval computed and the other way round.
                Try
                    Dim tmpAlpha As Double = 0
                    tmpAlpha = CDbl(txtAlfa.Text)
                Catch ex As Exception
                    hay_error_alfa = True
                    ErrorProvider1.SetError(txtAlfa, "Error: Introducir dato")
                End Try
                Try
                    Dim tmpAlphaTche As Double = 0
                    tmpAlphaTche = CDbl(txtAlphaTche.Text)
                Catch ex As Exception
                    hay_error_alfatche = True
                    ErrorProvider1.SetError(txtAlphaTche, "Error: Introducir dato")
                End Try
            End If

            'Error de resultados si deter_tama_muestra = True
            If deter_tama_muestra = True Then
                ' The branch is picked by the item's text, which must match the strings added in
                ' Load exactly; either way the value ends in resultado_evaluar_expresion and the
                ' error flag in hay_error_de_resultados2.
                If cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Proporción" Then
                    Dim hay_error_deter_tama_muestra As Boolean = False
                    resultado_evaluar_expresion = evaluar(txtErrorTamaProporcion.Text, txtErrorTamaProporcion, hay_error_deter_tama_muestra)
                    If hay_error_deter_tama_muestra = True Then
                        hay_error_de_resultados2 = True
                    Else
                        hay_error_de_resultados2 = False
                    End If
                ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total de la clase" Then
                    Dim hay_error_deter_tama_muestra As Boolean = False
                    resultado_evaluar_expresion = evaluar(txtErrorTamaTotalClase.Text, txtErrorTamaTotalClase, hay_error_deter_tama_muestra)
                    If hay_error_deter_tama_muestra = True Then
                        hay_error_de_resultados2 = True
                    Else
                        hay_error_de_resultados2 = False
                    End If
                End If
            End If

            'Si no existe ningún tipo de error, procedemos a su cálculo
            If hay_error_tamapo = False Then

                'Set print button
                btImprimir.Enabled = True

                'Calculamos el tamaño muestral
                txtTamaMu.Text = lstMuestras.Items.Count

                'Calculamos la proporcion
                txtProporcion.Text = Math.Round(proporcion(), 4)

                'Calculam el tamaño de la muestra en el caso de que deter_tama_muestra = True
                If deter_tama_muestra = True Then
                    If hay_error_de_resultados2 = False Then
                        If cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Proporción" Then
                            txtTamaProporcion.Text = Math.Round(tamaProporcion(resultado_evaluar_expresion), 4)
                        ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total de la clase" Then
                            txtTamaTotalClase.Text = Math.Round(tamaTotalClase(resultado_evaluar_expresion), 4)
                        End If
                    Else
                        ' When the admissible error fails to evaluate, the size box for the chosen
                        ' kind is emptied rather than left with an earlier size.
                        If cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Proporción" Then
                            txtTamaProporcion.Text = ""
                        ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total de la clase" Then
                            txtTamaTotalClase.Text = ""
                        End If
                    End If
                End If

                'Calculamos el estimador
                txtEstimadorProporcion.Text = Math.Round(estimadorProporcion(), 4)
                txtEstimadorTotalClase.Text = Math.Round(estimadorTotalClase(), 4)

                'Calculamos la varianza estimada
                txtVarianzaProporcion.Text = Math.Round(varianzaProporcion(), 4)
                txtVarianzaTotalClase.Text = Math.Round(varianzaTotalClase(), 4)

                'Calculamos el error de estimación
                txtErrorProporcion.Text = Math.Round(errorProporcion(), 4)
                txtErrorTotalClase.Text = Math.Round(errorTotalClase(), 4)

                '=============
                'Calculo de intervalos de confianza
                'Aproximación a la Normal
                If intervalos = True Then
                    If hay_error_alfa = False Then
                        ' txtAlfa holds the confidence level picked in menuAlpha, so this box
                        ' shows its complement: 0.95 gives 0.05.
                        txtProbabilidad.Text = Math.Round(1 - CDbl(txtAlfa.Text), 4)
                        ' The bounds multiply by txtZAlfa, which is not checked above;
                        ' menuAlpha_ItemClicked fills it together with txtAlfa, and text that does
                        ' not convert throws out to the caller.
                        txtNormalProporcion.Text = "(" + Math.Round(normalProporcionMenor(), 4).ToString + "  ,  " + Math.Round(normalProporcionMayor(), 4).ToString + ")"
                        txtNormalTotalClase.Text = "(" + Math.Round(normalTotalClaseMenor(), 4).ToString + "  ,  " + Math.Round(normalTotalClaseMayor(), 4).ToString + ")"
                    End If
                    If hay_error_alfatche = False Then
                        txtTcheProporcion.Text = "(" + Math.Round(tcheProporcionMenor(), 4).ToString + "  ,  " + Math.Round(tcheProporcionMayor(), 4).ToString + ")"
                        txtTcheTotalClase.Text = "(" + Math.Round(tcheTotalClaseMenor(), 4).ToString + "  ,  " + Math.Round(tcheTotalClaseMayor(), 4).ToString + ")"
                    End If
                End If
            Else
                'Calculamos el tamaño muestral
                txtTamaMu.Text = lstMuestras.Items.Count
            End If
        Else
            ' Empty list: every numeric result becomes 0 and every interval the placeholder "(-  ,
            ' -)", while earlier input boxes keep their text.
            txtTamaMu.Text = lstMuestras.Items.Count
            txtProbabilidad.Text = 0
            txtProporcion.Text = 0
            txtTamaProporcion.Text = 0
            txtTamaTotalClase.Text = 0
            txtEstimadorProporcion.Text = 0
            txtEstimadorTotalClase.Text = 0
            txtVarianzaProporcion.Text = 0
            txtVarianzaTotalClase.Text = 0
            txtErrorProporcion.Text = 0
            txtErrorTotalClase.Text = 0
            txtNormalProporcion.Text = "(-  ,  -)"
            txtNormalTotalClase.Text = "(-  ,  -)"
            txtTcheProporcion.Text = "(-  ,  -)"
            txtTcheTotalClase.Text = "(-  ,  -)"
        End If

    End Sub

    ''' <summary>
    ''' Mean of the row values, each row's text converted with CDbl; the edit dialog treats 0 and
    ''' non-zero as the two classes, but any number read in is summed as it is. Every call walks the
    ''' whole list again, and one recalculation calls it many times.
    ''' </summary>
    Private Function proporcion() As Double
        'Calculamos la proporcion
        Dim i As Integer
        Dim suma As Double = 0

        For i = lstMuestras.Items.Count - 1 To 0 Step -1
            suma = suma + CDbl(lstMuestras.Items.Item(i).SubItems(0).Text)
        Next

        Return suma / lstMuestras.Items.Count
    End Function

    ''' <summary>
    ''' Sample size for a given bound on the proportion error, from N and p·(1 − p) of the current
    ''' sample. For N = 100, p = 0.75 (p·q = 0.1875) and bound 0.1: (18.75 + 1) / (1 + 0.1875) =
    ''' 16.6316.
    ''' </summary>
    Private Function tamaProporcion(ByVal cota_error As Double) As Double
        Return ((CDbl(txtTamaPo.Text) * proporcion() * (1 - proporcion())) + ((cota_error ^ 2) * CDbl(txtTamaPo.Text))) / ((cota_error ^ 2 * CDbl(txtTamaPo.Text)) + (proporcion() * (1 - proporcion())))
    End Function

    ''' <summary>
    ''' Same calculation for a bound on the class total. For N = 100, p·q = 0.1875 and bound 10:
    ''' (1875 + 100) / (18.75 + 100) = 16.6316, the same as a proportion bound of 0.1, because both
    ''' expressions reduce to N(pq + e²)/(pq + Ne²) with e = bound/N.
    ''' </summary>
    Private Function tamaTotalClase(ByVal cota_error As Double) As Double
        Return (((CDbl(txtTamaPo.Text) ^ 2) * proporcion() * (1 - proporcion())) + (cota_error ^ 2)) / ((CDbl(txtTamaPo.Text) * proporcion() * (1 - proporcion())) + (cota_error ^ 2))
    End Function

    Private Function estimadorProporcion() As Double
        Return proporcion()
    End Function

    ''' <summary>
    ''' Proportion scaled to the population: N = 100 and p = 0.75 give 75.
    ''' </summary>
    Private Function estimadorTotalClase() As Double
        Return CDbl(txtTamaPo.Text) * proporcion()
    End Function

    ''' <summary>
    ''' (N − n)·p·(1 − p) / (N·(n − 1)), with n taken from txtTamaMu. The factor N − n makes the
    ''' variance 0 when the whole population is sampled. With n = 1 the divisor is 0 and Double
    ''' division gives NaN or infinity instead of throwing.
    ''' </summary>
    Private Function varianzaProporcion() As Double
        Return ((CDbl(txtTamaPo.Text) - CDbl(txtTamaMu.Text)) * proporcion() * (1 - proporcion())) / (CDbl(txtTamaPo.Text) * (CDbl(txtTamaMu.Text) - 1))
    End Function

    Private Function varianzaTotalClase() As Double
        ' The total is N times the proportion, so its variance is the proportion's times N².
        Return varianzaProporcion() * CDbl(txtTamaPo.Text) ^ 2
    End Function

    ''' <summary>
    ''' Standard errors are the square roots of the variances, e.g. √0.06 = 0.2449 and √600 =
    ''' 24.4949.
    ''' </summary>
    Private Function errorProporcion() As Double
        Return Math.Sqrt(varianzaProporcion())
    End Function

    Private Function errorTotalClase() As Double
        Return Math.Sqrt(varianzaTotalClase())
    End Function

    ''' <summary>
    ''' Normal-approximation bounds are estimator ± z·error, with z converted from the text of
    ''' txtZAlfa. With z = 1.96 and the example above: 0.75 ± 0.4801 gives (0.2699, 1.2301); the
    ''' bounds are not limited to the range 0 to 1.
    ''' </summary>
    Private Function normalProporcionMenor() As Double
        Return estimadorProporcion() - (txtZAlfa.Text * errorProporcion())
    End Function
    Private Function normalTotalClaseMenor() As Double
        Return estimadorTotalClase() - (txtZAlfa.Text * errorTotalClase())
    End Function

    Private Function normalProporcionMayor() As Double
        Return estimadorProporcion() + (txtZAlfa.Text * errorProporcion())
    End Function

    Private Function normalTotalClaseMayor() As Double
        Return estimadorTotalClase() + (txtZAlfa.Text * errorTotalClase())
    End Function

    ''' <summary>
    ''' Tchebychev bounds are estimator ± k·error, with k recomputed from txtAlphaTche in each of
    ''' these four functions; the example above at 0.95 gives (−0.3454, 1.8454).
    ''' </summary>
    Private Function tcheProporcionMenor() As Double
        Return estimadorProporcion() - (k(CDbl(txtAlphaTche.Text)) * errorProporcion())
    End Function
    Private Function tcheTotalClaseMenor() As Double
        Return estimadorTotalClase() - (k(CDbl(txtAlphaTche.Text)) * errorTotalClase())
    End Function
    Private Function tcheProporcionMayor() As Double
        Return estimadorProporcion() + (k(CDbl(txtAlphaTche.Text)) * errorProporcion())
    End Function
    Private Function tcheTotalClaseMayor() As Double
        Return estimadorTotalClase() + (k(CDbl(txtAlphaTche.Text)) * errorTotalClase())
    End Function

    ''' <summary>
    ''' Takes the confidence level, not alpha, and turns it into 1/√(1 − level): 0.90 gives 3.1623,
    ''' 0.95 gives 4.4721 and 0.99 gives 10. A level of 1 gives 1/0, which is infinity in Double.
    ''' </summary>
    Private Function k(ByVal alpha As Double) As Double
        alpha = 1 - alpha
        Return Math.Sqrt(1 / alpha)
    End Function

    ''' <summary>
    ''' Returns the characters in reverse order; strings of length 0 or 1 come back unchanged.
    ''' btImportar_Click uses it to cut the file name off a full path.
    ''' </summary>
    Private Function Reverse(ByVal value As String) As String
        If value.Length > 1 Then
            Dim rev As New System.Text.StringBuilder
            For i As Integer = value.Length - 1 To 0 Step -1
                rev.Append(value(i))
            Next
            Reverse = rev.ToString
        Else
            Reverse = value
        End If
    End Function

    ''' <summary>
    ''' The dialog receives this form through ventana before it is shown modally.
    ''' </summary>
    Private Sub btAddCondicion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddCondicion.Click

        addCondicionAleatorioSimpleCualitativo.ventana = Me
        addCondicionAleatorioSimpleCualitativo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Lets the user choose a workbook, splits its path into folder and file name, and reads it
    ''' with leerExcel. Any exception while reading, including one from the recalculation, ends with
    ''' the same message box.
    ''' </summary>
    Private Sub btImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportar.Click
        Try
            Dim direccion As String = ""
            Dim archivo As String = ""

            OpenFileDialog1.Title = "Importar datos desde un libro de Microsoft Excel"
            OpenFileDialog1.Filter = "Libro de Excel 97-2003 (*.xls)|*.xls|Libro de Excel 2007 (*.xlsx)|*.xlsx"
            OpenFileDialog1.FileName = ""

            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                Dim tmpExcel As String = ""
                tmpExcel = Reverse(OpenFileDialog1.FileName)
                ' The reversed name is split so that its first field is the file name. For a path
                ' ending in \m.xls, that field is slx.m, 5 characters long. The folder is then the
                ' full name minus those 5 characters and the separator, and the field is reversed
                ' back into m.xls.
                Dim campos_excel() As String = tmpExcel.Split(IO.Path.DirectorySeparatorChar)
                direccion = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.Length - campos_excel(0).Length - 1)
                archivo = Reverse(campos_excel(0))

                ' The separator is added back because leerExcel opens direccion + archivo by plain
                ' concatenation.
                direccion = direccion + IO.Path.DirectorySeparatorChar

                ' Rows read from the sheet are added after those already in the list; nothing is
                ' cleared first.
                leerExcel(direccion, archivo)
                realizar_calculos()

                MsgBox("Se ha terminado de importar los datos.", MsgBoxStyle.OkOnly, "Información")
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos. Puede que los datos del excel no estén correctamente.", MsgBoxStyle.Information, "Información")
        End Try

    End Sub
    ''' <summary>
    ''' Reads column A of the active sheet from row 1 downward into lstMuestras, one row per cell,
    ''' through late-bound COM calls on an object typed as Object.
    ''' </summary>
    Private Sub leerExcel(ByVal direccion As String, ByVal archivo As String)

        Dim Fila As Integer
        Dim celda As Double

        Dim xlApp As Object


        Dim fin As Boolean = False

        Fila = 1
        celda = -1

        ' Late binding through CreateObject needs no compile-time reference; if the application is
        ' not installed, this throws out to btImportar_Click.
        xlApp = CreateObject("Excel.Application")


        Dim nuevo_item As ListViewItem

        abrir_libro(xlApp, direccion + archivo)
        ' The workbook is activated by its file name, which is why the name is passed apart from
        ' the folder; the unqualified Range calls below then read its active sheet.
        xlApp.Workbooks(archivo).activate()


        While fin = False

            Try

                ' Reading stops at the first cell that trims to empty text. It also stops at a
                ' cell with no value, because ToString on Nothing throws, and at a non-numeric
                ' cell, because storing it in a Double throws. Both exceptions end in the Catch
                ' below.
                If (xlApp.Range("a" & CStr(Fila)).Value().ToString.Trim = "") Then
                    fin = True
                Else
                    'Cojemos el valor de la celda en la hoja
                    celda = xlApp.Range("a" & CStr(Fila)).Value

                    nuevo_item = New ListViewItem(CStr(celda))
                    lstMuestras.Items.Add(nuevo_item)

                End If


                Fila = Fila + 1
            Catch ex As Exception
                fin = True
            End Try

        End While

        'Cerramos el Workbook
        Try
            ' Closing and quitting are attempted even after a reading error, and failures here are
            ' ignored so that the import still counts as finished.
            xlApp.Workbooks.close
            'Soltamos la aplicación de la memoria
            xlApp.Quit()
            xlApp = Nothing
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Recalculation from the button; exceptions from the estimator functions end in a message box
    ''' here.
    ''' </summary>
    Private Sub btRecalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRecalcular.Click
        Try
            realizar_calculos()
        Catch ex As Exception
            MsgBox("Se ha producido un error al realizar los cálculos, revíselos.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Empties the list and every input box; the following recalculation then takes the empty-list
    ''' branch and resets all results.
    ''' </summary>
    Private Sub btLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimpiar.Click
        lstMuestras.Items.Clear()
        txtTamaPo.Text = ""
        txtAlfa.Text = ""
        txtZAlfa.Text = ""
        txtAlphaTche.Text = ""
        txtErrorTamaProporcion.Text = ""
        txtErrorTamaTotalClase.Text = ""
        realizar_calculos()
    End Sub

    ''' <summary>
    ''' Opens the edit dialog for the selected row, with its option buttons set from the row's
    ''' value: 0 checks rd0 and any other value rd1. With no selection, SelectedIndices.Item(0)
    ''' throws and the message box is shown.
    ''' </summary>
    Private Sub lstMuestras_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstMuestras.DoubleClick
        Dim item_clickado As Integer = -1
        Try
            item_clickado = lstMuestras.SelectedIndices.Item(0)
            If item_clickado >= 0 Then
                ModificarDatoCualitativo.posicion = item_clickado
                ModificarDatoCualitativo.ventana = Me
                If CDbl(lstMuestras.Items.Item(item_clickado).Text) = 0 Then
                    ModificarDatoCualitativo.rd0.Checked = True
                Else
                    ModificarDatoCualitativo.rd1.Checked = True
                End If
                ModificarDatoCualitativo.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("Error al intentar modificar el dato.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' The context menu is only attached on the first right button release, so the list has no menu
    ''' until the user right-clicks once.
    ''' </summary>
    Private Sub lstMuestras_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstMuestras.MouseUp
        Try
            If e.Button = MouseButtons.Right Then
                lstMuestras.ContextMenuStrip = Me.menuRaton
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Handles Click on the whole strip, not on a particular item, so any click on the menu removes
    ''' the selected row. With no selection the index stays -1 and nothing happens.
    ''' </summary>
    Private Sub menuRaton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuRaton.Click
        Dim item_clickado As Integer = -1
        Try
            item_clickado = lstMuestras.SelectedIndices.Item(0)
        Catch ex As Exception
            item_clickado = -1
        End Try
        Try
            If item_clickado >= 0 Then
                lstMuestras.Items.RemoveAt(item_clickado)
                realizar_calculos()
            End If
        Catch ex As Exception
            MsgBox("No se ha podido eliminar el conjunto de la muestra.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the level menu at the button's top-left corner.
    ''' </summary>
    Private Sub btSeleccionarAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSeleccionarAlpha.Click
        Try
            menuAlpha.Show(Me.btSeleccionarAlpha, 0, 0)
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub
    ''' <summary>
    ''' Sets both the level and its z value, the two-sided standard normal quantiles for 90, 95 and
    ''' 99 %, then recalculates. The level is written as a number, so its text follows the current
    ''' culture.
    ''' </summary>
    Private Sub menuAlpha_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles menuAlpha.ItemClicked
        Try
            Dim Alpha As String = ""
            Dim Z As Double = 0
            Alpha = e.ClickedItem.Text
            If Alpha.Contains("0,90") = True Then
                Z = 1.644853627
                txtZAlfa.Text = Z
                txtAlfa.Text = 0.9
                realizar_calculos()
            ElseIf Alpha.Contains("0,95") = True Then
                Z = 1.959963985
                txtZAlfa.Text = Z
                txtAlfa.Text = 0.95
                realizar_calculos()
            ElseIf Alpha.Contains("0,99") = True Then
                Z = 2.575829304
                txtZAlfa.Text = Z
                txtAlfa.Text = 0.99
                realizar_calculos()
            End If
        Catch ex As Exception
            MsgBox("No se ha podido seleccionar el Alpha.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the sample of the generating form when generar_muestra_abierto is 1. The value 0 only
    ''' shows a message, and other values do nothing. An existing list is replaced only after the
    ''' user confirms.
    ''' </summary>
    Private Sub btImportarMuestraGenerada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarMuestraGenerada.Click
        Try
            If generar_muestra_abierto = 0 Then
                MsgBox("La ventana de 'Generar Muestra Aleatoria de una población' está cerrada.", MsgBoxStyle.Information, "Información")
            ElseIf generar_muestra_abierto = 1 Then
                If GenerarMuestra.lstMuestra1.Items.Count > 0 Then
                    Dim realizar_importacion As Boolean
                    realizar_importacion = True
                    realizar_importacion = True
                    If lstMuestras.Items.Count > 0 Then
                        If MsgBox("Se borrará la muestra actual. ¿Continuar?", MsgBoxStyle.YesNo, "Información") = MsgBoxResult.Yes Then
                            lstMuestras.Items.Clear()
                            realizar_importacion = True
                        Else
                            realizar_importacion = False
                        End If
                    End If
                    If realizar_importacion = True Then
                        Dim i As Integer
                        Dim nuevo_item As ListViewItem
                        For i = 0 To GenerarMuestra.lstMuestra1.Items.Count - 1
                            nuevo_item = New ListViewItem
                            ' Each row is cloned because a ListViewItem already in
                            ' GenerarMuestra's list cannot be added to a second ListView.
                            nuevo_item = GenerarMuestra.lstMuestra1.Items.Item(i).Clone
                            lstMuestras.Items.Add(nuevo_item)
                        Next
                        realizar_calculos()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the Tchebychev level menu at the button's top-left corner.
    ''' </summary>
    Private Sub btSeleccionarAlphaTche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSeleccionarAlphaTche.Click
        Try
            menuAlphaTche.Show(Me.btSeleccionarAlphaTche, 0, 0)
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub
    ''' <summary>
    ''' Only the level is stored; k derives the multiplier from it when the bounds are computed.
    ''' </summary>
    Private Sub menuAlphaTche_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles menuAlphaTche.ItemClicked
        Try
            Dim Alpha As String = ""
            Alpha = e.ClickedItem.Text
            If Alpha.Contains("0,90") = True Then
                txtAlphaTche.Text = 0.9
                realizar_calculos()
            ElseIf Alpha.Contains("0,95") = True Then
                txtAlphaTche.Text = 0.95
                realizar_calculos()
            ElseIf Alpha.Contains("0,99") = True Then
                txtAlphaTche.Text = 0.99
                realizar_calculos()
            End If
        Catch ex As Exception
            MsgBox("No se ha podido seleccionar el Alpha.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Only shows or hides the interval boxes and sets the flag; no recalculation happens here, so
    ''' newly shown boxes keep whatever they held until the next recalculation.
    ''' </summary>
    Private Sub btIntervalos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btIntervalos.Click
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
    ''' Shows or hides the sample-size box and sets its flag, also without recalculating.
    ''' </summary>
    Private Sub btDeterminacionTamaMuestra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDeterminacionTamaMuestra.Click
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
    ''' The print button is enabled only after a recalculation with a valid population size. After a
    ''' printer is confirmed, DocumentoA4 is shown in a preview dialog, where DocumentoA4_PrintPage
    ''' draws the page.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click

        Try
            Dim printOk As Boolean

            printOk = seleccionarImpresora()

            If printOk = False Then
                Exit Sub
            End If

            Dim cuadroDialogo As New PrintPreviewDialog

            DocumentoA4.DocumentName = "Muestreo Aleatorio Simple - Datos cualitativos"

            cuadroDialogo.Text = "Cuadro de previsualización"


            DocumentoA4.PrinterSettings = prtSettings
            cuadroDialogo.Document = DocumentoA4
            cuadroDialogo.Width = 400
            cuadroDialogo.Height = 550
            cuadroDialogo.Icon = Me.Icon
            cuadroDialogo.ShowDialog()

        Catch ex As Exception
            MsgBox("Error: No se ha podido iniciar la impresión.", MsgBoxStyle.Information, "Información")
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when the user confirms the print dialog; the chosen settings then replace
    ''' prtSettings and are reused next time.
    ''' </summary>
    Private Function seleccionarImpresora() As Boolean
        Dim dialog_printer As PrintDialog

        ' Create a settings object the first time it is needed.
        If prtSettings Is Nothing Then

            ' Create a printer settings object.
            ' Initialize it with the default printer.
            prtSettings = New Printing.PrinterSettings

        End If

        ' Use the form's Print dialog.
        dialog_printer = Me.PrintDialog1

        ' Initialize the dialog's PrinterSettings property to hold user
        ' choices. They will be initialized by the user's default 
        ' printer but can be modified by the control.
        With dialog_printer
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowSomePages = True

            ' Initialize From and To pages. 1 to really big number.
            prtSettings.MinimumPage = 1
            prtSettings.MaximumPage = 99
            prtSettings.FromPage = 1
            prtSettings.ToPage = 99

            ' Print to file unchecked.
            .PrintToFile = False

            ' Don't show help.
            .ShowHelp = False

            ' Network shown.
            .ShowNetwork = True

            ' Assign our settings object to it.
            .PrinterSettings = prtSettings

        End With

        ' Show the dialog and proceed if the user clicks "OK".
        If dialog_printer.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' User clicked "OK". Get a printer settings containing
            ' the user's choices.
            prtSettings = dialog_printer.PrinterSettings

        Else

            seleccionarImpresora = False

            Exit Function

        End If

        ' Release the reference to the dialog.
        dialog_printer = Nothing


        seleccionarImpresora = True

    End Function

    ''' <summary>
    ''' Draws one page from the text of the result boxes rather than recalculating, 20 units lower
    ''' per line from y = 40. The optional sections appear only while their flags are set, and
    ''' HasMorePages is never set, so output is always a single page.
    ''' </summary>
    Private Sub DocumentoA4_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles DocumentoA4.PrintPage
        Try
            Dim FontEstandar As New Font("Arial", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Dim FontSubrayado As New Font("Arial", 9.75, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
            Dim FontNSubrayado As New Font("Arial", 9.75, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
            Dim FontPie As New Font("Arial", 6.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Dim ypos As Integer = 40

            e.Graphics.DrawString(DocumentoA4.DocumentName, FontNSubrayado, Brushes.Black, CSng(250), ypos)

            ypos = ypos + 20

            ypos = ypos + 20

            e.Graphics.DrawString("N: " + txtTamaPo.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20

            e.Graphics.DrawString("n: " + txtTamaMu.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20

            e.Graphics.DrawString("Proporción: " + txtProporcion.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20

            '======================================
            ypos = ypos + 20

            'Estimadores
            e.Graphics.DrawString("Estimadores", FontSubrayado, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20
            e.Graphics.DrawString("Proporción: " + txtEstimadorProporcion.Text, FontEstandar, Brushes.Black, 100, ypos)
            ypos = ypos + 20
            e.Graphics.DrawString("Total de la clase: " + txtEstimadorTotalClase.Text, FontEstandar, Brushes.Black, 100, ypos)
            ypos = ypos + 20
            '======================================
            ypos = ypos + 20

            'Varianza estimada
            e.Graphics.DrawString("Varianzas estimadas", FontSubrayado, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20
            e.Graphics.DrawString("Proporción: " + txtVarianzaProporcion.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20
            e.Graphics.DrawString("Total de la clase: " + txtVarianzaTotalClase.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20
            '======================================
            ypos = ypos + 20

            'Error de estimación
            e.Graphics.DrawString("Errores de estimación", FontSubrayado, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20
            e.Graphics.DrawString("Proporción: " + txtErrorProporcion.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20
            e.Graphics.DrawString("Total de la clase: " + txtErrorTotalClase.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
            ypos = ypos + 20
            '======================================
            ypos = ypos + 20

            'Intervalos de confianza
            If intervalos = True Then

                'Aproximación a la Normal
                e.Graphics.DrawString("Intervalos de confianza - Aproximación a la normal (1 - α)%", FontSubrayado, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20
                'Nivel de significación
                e.Graphics.DrawString("Nivel de confianza: " + txtAlfa.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20

                e.Graphics.DrawString("Proporción: " + txtNormalProporcion.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20
                e.Graphics.DrawString("Total de la clase: " + txtNormalTotalClase.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20

                ypos = ypos + 20

                'Tchebychev
                e.Graphics.DrawString("Intervalos de confianza - Tchebychev (1 - α)%", FontSubrayado, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20
                'Nivel de significación
                e.Graphics.DrawString("Nivel de confianza: " + txtAlphaTche.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20

                e.Graphics.DrawString("Proporción: " + txtTcheProporcion.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20
                e.Graphics.DrawString("Total de la clase: " + txtTcheTotalClase.Text, FontEstandar, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20

                ypos = ypos + 20

            End If

            'Determinación del tamaño de la muestra
            If deter_tama_muestra = True Then

                e.Graphics.DrawString("Determinación del tamaño de muestra", FontSubrayado, Brushes.Black, CSng(100), ypos)
                ypos = ypos + 20
                e.Graphics.DrawString("Proporción: " + txtTamaProporcion.Text + "  (Máximo error admisible: " + txtErrorTamaProporcion.Text + " )", FontEstandar, Brushes.Black, 100, ypos)
                ypos = ypos + 20
                e.Graphics.DrawString("Total de la clase: " + txtTamaTotalClase.Text + "  (Máximo error admisible: " + txtErrorTamaTotalClase.Text + " )", FontEstandar, Brushes.Black, 100, ypos)
                ypos = ypos + 20
                ypos = ypos + 20

            End If

            'Fecha y hora de la impresión
            Dim d, m, y, hh, mm, ss As Integer
            Dim cd, cm, cy, ch, cmm, css As String

            d = System.DateTime.Now.Day
            m = System.DateTime.Now.Month
            y = System.DateTime.Now.Year

            cd = ""
            cm = ""
            cy = ""

            ' Values under 10 get a leading zero, e.g. day 7 becomes "07", so the footer always
            ' shows two digits.
            If d < 10 Then cd = "0" & d Else cd = d
            If m < 10 Then cm = "0" & m Else cm = m
            cy = y

            hh = System.DateTime.Now.Hour
            mm = System.DateTime.Now.Minute
            ss = System.DateTime.Now.Second

            ch = ""
            cmm = ""
            css = ""

            If hh < 10 Then ch = "0" & hh Else ch = hh
            If mm < 10 Then cmm = "0" & mm Else cmm = mm
            If ss < 10 Then css = "0" & ss Else css = ss

            ' The footer goes at fixed coordinates near the bottom right whatever the content
            ' height, and the main form's icon at the top right.
            e.Graphics.DrawString("Fecha de impresión: " + cd + "/" + cm + "/" + cy + " a las " + ch + ":" + cmm + ":" + css, FontPie, System.Drawing.Brushes.Black, CSng(600), CSng(1110))

            e.Graphics.DrawImage(Principal.Icon.ToBitmap(), 725, 20)

        Catch ex As Exception
            MsgBox("Error: No se ha podido pintar en el folio A4 el resultado del muestreo.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' The recalculation runs after the modal dialog closes, so any change the dialog made is
    ''' reflected at once.
    ''' </summary>
    Private Sub btConfiguracionMuestras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btConfiguracionMuestras.Click
        'Ser muestra la ventana de configuración
        ConfigMuestASCualitativo.ventana = Me
        ConfigMuestASCualitativo.ShowDialog()
        Try
            realizar_calculos()
        Catch ex As Exception
            MsgBox("Se ha producido un error al realizar los cálculos, revíselos.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Enter recalculates. Then only digits, comma, minus and backspace are let through; any other
    ''' key, Enter included, has its KeyChar overwritten.
    ''' </summary>
    Private Sub txtTamaPo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTamaPo.KeyPress
        If e.KeyChar = Chr(13) Then
            Try
                realizar_calculos()
            Catch ex As Exception
                MsgBox("Se ha producido un error al realizar los cálculos, revíselos.", MsgBoxStyle.Information, "Información")
            End Try
        End If
        If InStr(1, "0123456789,-" & Chr(8), e.KeyChar) = 0 Then e.KeyChar = ""
    End Sub
    Private Sub txtError_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If InStr(1, "0123456789,-" & Chr(8), e.KeyChar) = 0 Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Shows the panel for the chosen kind of error, moves focus into its box and recalculates, so
    ''' the size of the newly chosen kind is computed straight away.
    ''' </summary>
    Private Sub cbTipoError_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTipoError.SelectedIndexChanged
        Try
            If cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Proporción" Then
                pnErrorProporcion.Visible = True
                pnErrorTotalClase.Visible = False
                txtErrorTamaProporcion.Focus()
            ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total de la clase" Then
                pnErrorProporcion.Visible = False
                pnErrorTotalClase.Visible = True
                txtErrorTamaTotalClase.Focus()
            End If
            realizar_calculos()
        Catch ex As Exception
            MsgBox("Se ha producido un error al seleccionar el error y realizar los cálculos.", MsgBoxStyle.Information, "Información")
        End Try

    End Sub

    ''' <summary>
    ''' Same as txtTamaPo_KeyPress, but plus, asterisk, slash and space are also allowed, since
    ''' evaluar accepts one operator written with spaces around it.
    ''' </summary>
    Private Sub txtErrorTamaProporcion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtErrorTamaProporcion.KeyPress
        If e.KeyChar = Chr(13) Then
            Try
                realizar_calculos()
            Catch ex As Exception
                MsgBox("Se ha producido un error al realizar los cálculos, revíselos.", MsgBoxStyle.Information, "Información")
            End Try
        End If
        If InStr(1, "0123456789,-+*/ " & Chr(8), e.KeyChar) = 0 Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Same key handling for the admissible error on the class total.
    ''' </summary>
    Private Sub txtErrorTamaTotalClase_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtErrorTamaTotalClase.KeyPress
        If e.KeyChar = Chr(13) Then
            Try
                realizar_calculos()
            Catch ex As Exception
                MsgBox("Se ha producido un error al realizar los cálculos, revíselos.", MsgBoxStyle.Information, "Información")
            End Try
        End If
        If InStr(1, "0123456789,-+*/ " & Chr(8), e.KeyChar) = 0 Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Turns the error text into a number and flags failure through hay_error, marking txtControl
    ''' in ErrorProvider1. On failure it returns 0.
    ''' </summary>
    Private Function evaluar(ByVal expresion As String, ByRef txtControl As TextBox, ByRef hay_error As Boolean) As Double

        ErrorProvider1.SetError(txtControl, "")
        hay_error = False

        Dim resultado As Double = 0
        Dim calc() As String
        expresion = expresion.Trim
        ' An operator counts only with a space on each side, so "-0,5" is read as a plain negative
        ' number.
        If expresion.Contains(" + ") Or expresion.Contains(" - ") Or expresion.Contains(" * ") Or expresion.Contains(" / ") Then
            Try
                ' Operators are tried in the order +, −, *, /, and only the first two pieces of
                ' the split are used. "1 * 2 + 3" splits at " + " into "1 * 2" and "3"; the first
                ' becomes "1*2" after removing spaces, CDbl fails and the error is flagged. "0,1 /
                ' 2" gives 0.05.
                If expresion.Contains(" + ") Then
                    calc = Split(expresion, " + ")
                    calc(0) = calc(0).Trim
                    calc(1) = calc(1).Trim
                    calc(0) = calc(0).Replace(" ", "")
                    calc(1) = calc(1).Replace(" ", "")
                    resultado = CDbl(calc(0)) + CDbl(calc(1))
                ElseIf expresion.Contains(" - ") Then
                    calc = Split(expresion, " - ")
                    calc(0) = calc(0).Trim
                    calc(1) = calc(1).Trim
                    calc(0) = calc(0).Replace(" ", "")
                    calc(1) = calc(1).Replace(" ", "")
                    resultado = CDbl(calc(0)) - CDbl(calc(1))
                ElseIf expresion.Contains(" * ") Then
                    calc = Split(expresion, " * ")
                    calc(0) = calc(0).Trim
                    calc(1) = calc(1).Trim
                    calc(0) = calc(0).Replace(" ", "")
                    calc(1) = calc(1).Replace(" ", "")
                    resultado = CDbl(calc(0)) * CDbl(calc(1))
                ElseIf expresion.Contains(" / ") Then
                    calc = Split(expresion, " / ")
                    calc(0) = calc(0).Trim
                    calc(1) = calc(1).Trim
                    calc(0) = calc(0).Replace(" ", "")
                    calc(1) = calc(1).Replace(" ", "")
                    ' Division by zero gives infinity in Double and does not throw, so hay_error
                    ' stays False.
                    resultado = CDbl(calc(0)) / CDbl(calc(1))
                End If
                hay_error = False
            Catch ex As Exception
                hay_error = True
                ErrorProvider1.SetError(txtControl, "Expresión matemática incorrecta")
            End Try
        Else
            Try
                ' Conversion follows the current culture, which matches the comma that the key
                ' filters allow as decimal separator.
                resultado = CDbl(expresion.Trim)
                hay_error = False
            Catch ex As Exception
                hay_error = True
                ErrorProvider1.SetError(txtControl, "Error: Dato incorrecto")
            End Try
        End If


        Return resultado


    End Function

End Class
