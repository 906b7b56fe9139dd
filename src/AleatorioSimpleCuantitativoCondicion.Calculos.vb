' Computes and displays simple-random-sampling results for a list of samples: the sample mean,
' quasivariance and proportion, required sample sizes, estimators of the mean, total, proportion
' and class total, their variances and errors, and normal and Tchebychev intervals.
' realizar_calculos is the one entry point: it first validates the input text boxes through
' ErrorProvider1 and then fills the output boxes by calling the formula functions. Those functions
' do not cache anything; each call re-reads lstMuestras (column 0 for the value, column 1 for the
' proportion) and the text boxes. Rows come in from the add dialog or from the Excel import, and
' the import runs realizar_calculos again when it finishes.
Imports System.Math

Partial Public Class AleatorioSimpleCuantitativoCondicion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flags set outside this file that decide whether realizar_calculos checks and computes the
    ''' sample-size block (deter_tama_muestra) and the interval block (intervalos).
    ''' </summary>
    Dim intervalos, deter_tama_muestra As Boolean
    ''' <summary>
    ''' Keeps the evaluated error bound from the validation phase of realizar_calculos so the
    ''' calculation phase can pass it to the selected tama* function.
    ''' </summary>
    Dim resultado_evaluar_expresion As Double
    ''' <summary>
    ''' Validates first and computes afterwards. With fewer than two samples it resets every output,
    ''' because cuasivarianza divides by n − 1. An invalid population size only refreshes the sample
    ''' count, and a failed condition check leaves the outputs untouched. Printing is re-enabled
    ''' only on the full calculation path.
    ''' </summary>
    Public Sub realizar_calculos()
        ' Printing stays off unless the full calculation path is reached further down.
        btImprimir.Enabled = False
        Dim error_tamaño_p0, error_alfa, error_alpha_tche, error_tamaño_media, error_tamaño_total As Boolean
        Dim error_tamaño_proporcion, error_tamaño_total_clase As Boolean
        error_tamaño_p0 = False
        error_alfa = False
        error_alpha_tche = False
        error_tamaño_media = False
        error_tamaño_total = False
        error_tamaño_proporcion = False
        error_tamaño_total_clase = False
        ' Clears the error icons left by a previous run, so that only the current problems are
        ' shown.
        ErrorProvider1.SetError(txtTamaPo, "")
        ErrorProvider1.SetError(txtAlfa, "")
        ErrorProvider1.SetError(txtAlphaTche, "")
        ErrorProvider1.SetError(txtErrorTamaMedia, "")
        ErrorProvider1.SetError(txtErrorTamaTotal, "")
        ErrorProvider1.SetError(txtErrorTamaProporcion, "")
        ErrorProvider1.SetError(txtErrorTamaTotalClase, "")
        If lstMuestras.Items.Count >= 2 Then
            Try
                Dim tamaño_p0 As Double = 0
                ' Assigning Text to a Double forces an implicit conversion. Empty or non-numeric
                ' text throws and sets the flag. The local value is thrown away; only the flag is
                ' used later.
                tamaño_p0 = txtTamaPo.Text
            Catch ex As Exception
                error_tamaño_p0 = True
                ErrorProvider1.SetError(txtTamaPo, "Error: Introducir dato")
            End Try
            If deter_tama_muestra Then
                ' Assumes an error type is selected whenever deter_tama_muestra is set. Only the
                ' bound that belongs to the chosen type is evaluated, with evaluar, into
                ' resultado_evaluar_expresion.
                If cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Media" Then
                    Dim error_media As Boolean
                    error_media = False
                    resultado_evaluar_expresion = evaluar(txtErrorTamaMedia.Text, txtErrorTamaMedia, error_media)
                    If error_media = True Then
                        error_tamaño_media = True
                    Else
                        error_tamaño_media = False
                    End If
                ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total" Then
                    Dim error_total As Boolean
                    error_total = False
                    resultado_evaluar_expresion = evaluar(txtErrorTamaTotal.Text, txtErrorTamaTotal, error_total)
                    If error_total = True Then
                        error_tamaño_total = True
                    Else
                        error_tamaño_total = False
                    End If
                ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Proporción" Then
                    Dim error_proporcion As Boolean
                    error_proporcion = False
                    resultado_evaluar_expresion = evaluar(txtErrorTamaProporcion.Text, txtErrorTamaProporcion, error_proporcion)
                    If error_proporcion = True Then
                        error_tamaño_proporcion = True
                    Else
                        error_tamaño_proporcion = False
                    End If
                ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total de la clase" Then
                    Dim error_total_clase As Boolean
                    error_total_clase = False
                    resultado_evaluar_expresion = evaluar(txtErrorTamaTotalClase.Text, txtErrorTamaTotalClase, error_total_clase)
                    If error_total_clase = True Then
                        error_tamaño_total_clase = True
                    Else
                        error_tamaño_total_clase = False
                    End If
                End If
            End If
            ' Alfa and the Tchebychev alpha are checked separately, so either interval family can
            ' still be shown when the other input is bad.
            If intervalos Then
                Try
                    Dim valor_alfa As Double = 0
                    valor_alfa = txtAlfa.Text
                Catch ex As Exception
                    error_alfa = True
                    ErrorProvider1.SetError(txtAlfa, "Error: Introducir dato")
                End Try
                Try
                    Dim valor_alpha_tche As Double = 0
                    valor_alpha_tche = txtAlphaTche.Text
                Catch ex As Exception
                    error_alpha_tche = True
                    ErrorProvider1.SetError(txtAlphaTche, "Error: Introducir dato")
                End Try
            End If
            'Comenzamos con los cálculos una vez que no haya ningún error
            If error_tamaño_p0 = False Then
                ErrorProvider1.SetError(btConfiguracionMuestras, "")
                ' If validez_condicion reports a problem, the message is attached to the
                ' configuration button and no output box is refreshed.
                If validez_condicion() = False Then
                    ErrorProvider1.SetError(btConfiguracionMuestras, "Compruebe que todos los datos tienen condición y viceversa")
                Else
                    btImprimir.Enabled = True
                    'Valores fijos
                    txtTamaMu.Text = lstMuestras.Items.Count
                    txtMediaMuestral.Text = Round(media, 4)
                    txtCuasiVarianza.Text = Round(cuasivarianza, 4)
                    txtProporcion.Text = Round(proporcion, 4)
                    'Tamaño de la muestra
                    If deter_tama_muestra Then
                        ' At most one of these flags can be true, since only the selected error
                        ' type was evaluated. On error, only that type's result box is cleared.
                        If error_tamaño_media = False And error_tamaño_total = False And error_tamaño_proporcion = False And error_tamaño_total_clase = False Then
                            If cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Media" Then
                                txtTamaMedia.Text = Round(tamaMedia(resultado_evaluar_expresion), 4)
                            ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total" Then
                                txtTamaTotal.Text = Round(tamaTotal(resultado_evaluar_expresion), 4)
                            ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Proporción" Then
                                txtTamaProporcion.Text = Round(tamaProporcion(resultado_evaluar_expresion), 4)
                            ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total de la clase" Then
                                txtTamaTotalClase.Text = Round(tamaTotalClase(resultado_evaluar_expresion), 4)
                            End If
                        Else
                            If cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Media" Then
                                txtTamaMedia.Text = ""
                            ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total" Then
                                txtTamaTotal.Text = ""
                            ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Proporción" Then
                                txtTamaProporcion.Text = ""
                            ElseIf cbTipoError.Items.Item(cbTipoError.SelectedIndex).ToString = "Total de la clase" Then
                                txtTamaTotalClase.Text = ""
                            End If
                        End If
                    End If
                    'Estimadores
                    txtEstimadorMedia.Text = Round(estimadorMedia, 4)
                    txtEstimadorTotal.Text = Round(estimadorTotal, 4)
                    txtEstimadorProporcion.Text = Round(estimadorProporcion, 4)
                    txtEstimadorTotalClase.Text = Round(estimadorTotalClase, 4)
                    'Varianza
                    txtVarianzaMedia.Text = Round(varianzaMedia, 4)
                    txtVarianzaTotal.Text = Round(varianzaTotal, 4)
                    txtVarianzaProporcion.Text = Round(varianzaProporcion, 4)
                    txtVarianzaTotalClase.Text = Round(varianzaTotalClase, 4)
                    'Error
                    txtErrorMedia.Text = Round(errorMedia, 4)
                    txtErrorTotal.Text = Round(errorTotal, 4)
                    txtErrorProporcion.Text = Round(errorProporcion, 4)
                    txtErrorTotalClase.Text = Round(errorTotalClase, 4)
                    'Intervalos
                    If intervalos Then
                        If error_alfa = False Then
                            ' txtAlfa was already checked to convert, so CDbl cannot fail here.
                            ' For example, alfa 0.05 shows a probability of 0.95.
                            txtProbabilidad.Text = Round(1 - CDbl(txtAlfa.Text), 4)
                            'Normal
                            txtNormalMedia.Text = "(" & Round(normalMediaMenor, 4) & "  ,  " & Round(normalMediaMayor, 4) & ")"
                            txtNormalTotal.Text = "(" & Round(normalTotalMenor, 4) & "  ,  " & Round(normalTotalMayor, 4) & ")"
                            txtNormalProporcion.Text = "(" & Round(normalProporcionMenor, 4) & "  ,  " & Round(normalProporcionMayor, 4) & ")"
                            txtNormalTotalClase.Text = "(" & Round(normalTotalClaseMenor, 4) & "  ,  " & Round(normalTotalClaseMayor, 4) & ")"
                        End If
                        If error_alpha_tche = False Then
                            'Tche
                            txtTcheMedia.Text = "(" & Round(tcheMediaMenor, 4) & "  ,  " & Round(tcheMediaMayor, 4) & ")"
                            txtTcheTotal.Text = "(" & Round(tcheTotalMenor, 4) & "  ,  " & Round(tcheTotalMayor, 4) & ")"
                            txtTcheProporcion.Text = "(" & Round(tcheProporcionMenor, 4) & "  ,  " & Round(tcheProporcionMayor, 4) & ")"
                            txtTcheTotalClase.Text = "(" & Round(tcheTotalClaseMenor, 4) & "  ,  " & Round(tcheTotalClaseMayor, 4) & ")"
                        End If
                    End If
                End If
            Else
                ' With a bad population size, only the count is refreshed and the other outputs
                ' keep their earlier values.
                txtTamaMu.Text = lstMuestras.Items.Count
            End If
        Else
            ' Fewer than two samples: every numeric output is set to 0 and every interval to the
            ' "(-  ,  -)" placeholder.
            txtTamaMu.Text = lstMuestras.Items.Count
            txtMediaMuestral.Text = 0
            txtCuasiVarianza.Text = 0
            txtProbabilidad.Text = 0
            txtProporcion.Text = 0
            txtk.Text = 0
            txtTamaMedia.Text = 0
            txtTamaTotal.Text = 0
            txtTamaProporcion.Text = 0
            txtTamaTotalClase.Text = 0
            txtEstimadorMedia.Text = 0
            txtEstimadorTotal.Text = 0
            txtEstimadorProporcion.Text = 0
            txtEstimadorTotalClase.Text = 0
            txtVarianzaMedia.Text = 0
            txtVarianzaTotal.Text = 0
            txtVarianzaProporcion.Text = 0
            txtVarianzaTotalClase.Text = 0
            txtErrorMedia.Text = 0
            txtErrorTotal.Text = 0
            txtErrorProporcion.Text = 0
            txtErrorTotalClase.Text = 0
            txtNormalMedia.Text = "(-  ,  -)"
            txtNormalTotal.Text = "(-  ,  -)"
            txtNormalProporcion.Text = "(-  ,  -)"
            txtNormalTotalClase.Text = "(-  ,  -)"
            txtTcheMedia.Text = "(-  ,  -)"
            txtTcheTotal.Text = "(-  ,  -)"
            txtTcheProporcion.Text = "(-  ,  -)"
            txtTcheTotalClase.Text = "(-  ,  -)"
        End If
    End Sub
    'Calcula la media muestral
    Private Function media() As Double
        Dim m As Double
        m = 0
        For i = lstMuestras.Items.Count - 1 To 0 Step -1
            m += CDbl(lstMuestras.Items.Item(i).SubItems.Item(0).Text)
        Next
        Return m / lstMuestras.Items.Count
    End Function
    'Calcula la cuasivarianza muestral
    Private Function cuasivarianza() As Double
        Dim cv As Double
        cv = 0
        For i = lstMuestras.Items.Count - 1 To 0 Step -1
            cv += CDbl(lstMuestras.Items.Item(i).SubItems.Item(0).Text) ^ 2
        Next
        cv -= lstMuestras.Items.Count * media() ^ 2
        cv /= lstMuestras.Items.Count - 1
        Return cv
    End Function
    'Calcula la proporción muestral
    Private Function proporcion() As Double
        Dim p As Double
        p = 0
        For i = lstMuestras.Items.Count - 1 To 0 Step -1
            p += CDbl(lstMuestras.Items.Item(i).SubItems.Item(1).Text)
        Next
        Return p / lstMuestras.Items.Count
    End Function
    'Devuelve el valor de k para los intervalos de Tchebychev
    'Entrada: alpha
    Private Function k(ByVal alpha As Double) As Double
        alpha = 1 - alpha
        Return Sqrt(1 / alpha)
    End Function
    'Devuelve el tamaño de la muestra con la media
    'Entrada: cota de error
    Private Function tamaMedia(ByVal cota_error As Double) As Double
        Return (CDbl(txtTamaPo.Text) * cuasivarianza()) / (cota_error ^ 2 * CDbl(txtTamaPo.Text) + cuasivarianza())
    End Function
    'Devuelve el tamaño de la muestra con el total
    'Entrada: cota de error
    Private Function tamaTotal(ByVal cota_error As Double) As Double
        Return (CDbl(txtTamaPo.Text) ^ 3 * cuasivarianza()) / (cota_error ^ 2 * CDbl(txtTamaPo.Text) + CDbl(txtTamaPo.Text) ^ 2 * cuasivarianza())
    End Function
    'Devuelve el tamaño de la muestra con la proporción
    'Entrada: cota de error
    Private Function tamaProporcion(ByVal cota_error As Double) As Double
        Return (CDbl(txtTamaPo.Text) * proporcion() * (1 - proporcion()) + cota_error ^ 2 * CDbl(txtTamaPo.Text)) / (cota_error ^ 2 * CDbl(txtTamaPo.Text) + proporcion() * (1 - proporcion()))
    End Function
    'Devuelve el valor del cálculo del tamaño de la muestra mediante el total de la clase
    'Entrada: cota de error
    Private Function tamaTotalClase(ByVal cota_error As Double) As Double
        Return (CDbl(txtTamaPo.Text) ^ 2 * proporcion() * (1 - proporcion()) + cota_error ^ 2) / (CDbl(txtTamaPo.Text) * proporcion() * (1 - proporcion()) + cota_error ^ 2)
    End Function
    'Devuelve el estimador de la media
    Private Function estimadorMedia() As Double
        Return media()
    End Function
    'Devuelve el estimador del total
    Private Function estimadorTotal() As Double
        Return CDbl(txtTamaPo.Text) * media()
    End Function
    'Devuelve el estimador de la proporción
    Private Function estimadorProporcion() As Double
        Return proporcion()
    End Function
    'Devuelve el estimador del total de la clase
    Private Function estimadorTotalClase() As Double
        Return CDbl(txtTamaPo.Text) * proporcion()
    End Function
    'Devuelve la varianza del estimador de la media
    Private Function varianzaMedia() As Double
        Return ((CDbl(txtTamaPo.Text) - CDbl(txtTamaMu.Text)) * cuasivarianza()) / (CDbl(txtTamaPo.Text) * CDbl(txtTamaMu.Text))
    End Function
    'Devuelve la varianza del estimador del total
    Private Function varianzaTotal() As Double
        Return varianzaMedia() * CDbl(txtTamaPo.Text) ^ 2
    End Function
    'Devuelve la varianza del estimador de la proporción
    Private Function varianzaProporcion() As Double
        Return ((CDbl(txtTamaPo.Text) - CDbl(txtTamaMu.Text)) * proporcion() * (1 - proporcion())) / (CDbl(txtTamaPo.Text) * (CDbl(txtTamaMu.Text) - 1))
    End Function
    'Devuelve la varianza del estimador del total de la clase
    Private Function varianzaTotalClase() As Double
        Return varianzaProporcion() * CDbl(txtTamaPo.Text) ^ 2
    End Function
    'Devuelve el error de la media
    Private Function errorMedia() As Double
        Return Sqrt(varianzaMedia())
    End Function
    'Devuelve el error del total
    Private Function errorTotal() As Double
        Return Sqrt(varianzaTotal())
    End Function
    'Devuelve el error de la proporción
    Private Function errorProporcion() As Double
        Return Sqrt(varianzaProporcion())
    End Function
    'Devuelve el error del total de la clase
    Private Function errorTotalClase() As Double
        Return Sqrt(varianzaTotalClase())
    End Function
    ''' <summary>
    ''' Normal bounds are the estimator ∓ z·error, where z is the text of txtZAlfa converted
    ''' implicitly. For example, a mean of 4, an error of 0.6 and z = 1.96 give a lower bound of
    ''' 2.824.
    ''' </summary>
    Private Function normalMediaMenor() As Double
        Return estimadorMedia() - txtZAlfa.Text * errorMedia()
    End Function
    Private Function normalTotalMenor() As Double
        Return estimadorTotal() - txtZAlfa.Text * errorTotal()
    End Function
    Private Function normalProporcionMenor() As Double
        Return estimadorProporcion() - txtZAlfa.Text * errorProporcion()
    End Function
    Private Function normalTotalClaseMenor() As Double
        Return estimadorTotalClase() - txtZAlfa.Text * errorTotalClase()
    End Function
    Private Function normalMediaMayor() As Double
        Return estimadorMedia() + txtZAlfa.Text * errorMedia()
    End Function
    Private Function normalTotalMayor() As Double
        Return estimadorTotal() + txtZAlfa.Text * errorTotal()
    End Function
    Private Function normalProporcionMayor() As Double
        Return estimadorProporcion() + txtZAlfa.Text * errorProporcion()
    End Function
    Private Function normalTotalClaseMayor() As Double
        Return estimadorTotalClase() + txtZAlfa.Text * errorTotalClase()
    End Function
    ''' <summary>
    ''' Tchebychev bounds are the estimator ∓ k·error, with k built from txtAlphaTche. For example,
    ''' a mean of 4, an error of 0.6 and alpha 0.75 (k = 2) give (2.8, 5.2).
    ''' </summary>
    Private Function tcheMediaMenor() As Double
        Return estimadorMedia() - k(txtAlphaTche.Text) * errorMedia()
    End Function
    Private Function tcheTotalMenor() As Double
        Return estimadorTotal() - k(txtAlphaTche.Text) * errorTotal()
    End Function
    Private Function tcheProporcionMenor() As Double
        Return estimadorProporcion() - k(txtAlphaTche.Text) * errorProporcion()
    End Function
    Private Function tcheTotalClaseMenor() As Double
        Return estimadorTotalClase() - k(txtAlphaTche.Text) * errorTotalClase()
    End Function
    Private Function tcheMediaMayor() As Double
        Return estimadorMedia() + k(txtAlphaTche.Text) * errorMedia()
    End Function
    Private Function tcheTotalMayor() As Double
        Return estimadorTotal() + k(txtAlphaTche.Text) * errorTotal()
    End Function
    Private Function tcheProporcionMayor() As Double
        Return estimadorProporcion() + k(txtAlphaTche.Text) * errorProporcion()
    End Function
    Private Function tcheTotalClaseMayor() As Double
        Return estimadorTotalClase() + k(txtAlphaTche.Text) * errorTotalClase()
    End Function
    'AÑADE MUESTRAS----------------------------------------------------------------------------------------------------
    'Llama a la ventana de Añadir Muestras
    Private Sub btAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddMuestra.Click
        ' Hands this form to the add dialog before it is shown modally, so that dialog has a
        ' reference back to this window.
        addAleatorioSimple.ventana = Me
        addAleatorioSimple.ShowDialog()
    End Sub
    'Permite hallar la cadena invertida
    Private Function Reverse(ByVal value As String) As String
        ' Strings of length 0 or 1 are their own reverse. Longer strings are rebuilt from the last
        ' character down to the first.
        If value.Length <= 1 Then Return value
        Dim sb As New System.Text.StringBuilder
        For index = value.Length - 1 To 0 Step -1
            sb.Append(value(index))
        Next
        Return sb.ToString
    End Function
    'Importar datos desde un Excel
    Private Sub btImportar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btImportarMuestra.Click
        Try
            Dim otroLibro As String = ""
            Dim Hoja = ""
            OpenFileDialog1.Title = "Importar datos desde un libro de Microsoft Excel"
            OpenFileDialog1.Filter = "Libro de Excel 97-2003 (*.xls)|*.xls|Libro de Excel 2007 (*.xlsx)|*.xlsx"
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                Dim separa As String() = Nothing
                Dim invertido As String = ""
                invertido = Reverse(OpenFileDialog1.FileName)
                separa = invertido.Split(IO.Path.DirectorySeparatorChar)
                ' Reversing the path puts the file name first, so the first piece of the split is
                ' the reversed name. For example, "C:\datos\libro.xlsx" (19 characters) gives a
                ' name piece of 10 characters, so the folder is the first 19 − 10 − 1 = 8
                ' characters, "C:\datos".
                otroLibro = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.Length - separa(0).Length - 1)
                Hoja = Reverse(separa(0))

                ' leerExcel receives the folder with a trailing separator and, in Hoja, the file
                ' name.
                otroLibro += IO.Path.DirectorySeparatorChar
                'Salvamos los datos
                leerExcel(otroLibro, Hoja)
                ' Recomputes all outputs from the newly loaded rows. Any exception in the dialog,
                ' the path split, the read or the calculations is caught by the generic message
                ' below.
                realizar_calculos()
                MsgBox("Se ha terminado de importar los datos.", MsgBoxStyle.OkOnly, "Información")
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos. Puede que los datos del excel no estén correctamente.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Información")
        End Try

    End Sub

    'Evalúa un número, o dos números unidos por " + ", " - ", " * " o " / "
    Private Function evaluar(ByVal expresion As String, ByRef txtControl As TextBox, ByRef hay_error As Boolean) As Double
        ErrorProvider1.SetError(txtControl, "")
        hay_error = False
        expresion = expresion.Trim
        Dim operador As String = ""
        ' An operator only counts when it has a space on each side, so "-5" is read as a negative
        ' number and "2-3" fails as a plain number. Operators are tried in the order +, −, *, /.
        ' For example, in "10 - 2 + 3" the "+" wins and "10-2" then fails to convert.
        For Each op As String In New String() {" + ", " - ", " * ", " / "}
            If operador = "" And expresion.Contains(op) Then operador = op
        Next
        Try
            ' With no operator the whole text goes through CDbl, which uses the current culture's
            ' decimal separator.
            If operador = "" Then Return CDbl(expresion)
            Dim calc() As String = Split(expresion, operador)
            ' Spaces are removed from each side before conversion. For example, "3 * 1,5" in a
            ' culture that uses a decimal comma gives 4.5.
            Dim a As Double = CDbl(calc(0).Replace(" ", ""))
            Dim b As Double = CDbl(calc(1).Replace(" ", ""))
            Select Case operador
                Case " + " : Return a + b
                Case " - " : Return a - b
                Case " * " : Return a * b
                Case Else : Return a / b
            End Select
        Catch ex As Exception
            hay_error = True
            ' The message depends on whether an operator was found: a plain value that fails gets
            ' "Dato incorrecto", and a failed two-number expression gets the expression message.
            If operador = "" Then
                ErrorProvider1.SetError(txtControl, "Error: Dato incorrecto")
            Else
                ErrorProvider1.SetError(txtControl, "Expresión matemática incorrecta")
            End If
            Return 0
        End Try
    End Function
End Class
