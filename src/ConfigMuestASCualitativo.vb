''' <summary>
''' A configuration form that fills the sample list of the owning window `ventana` with qualitative
''' values from three sources: rows copied from the `GenerarMuestra` window, column A of an Excel
''' workbook, or a 0/1 value picked by hand. The radio buttons decide which panels are enabled and
''' which import path runs. `btFicheroImportar_Click` splits the chosen path into `direccion` and
''' `archivo`, and `btImportarExcel_Click` then passes both to `leerExcelCondicionMuestraX`. Every
''' source appends items to `ventana.lstMuestras`, so `ventana` has to be assigned before any import
''' or add button is used.
''' </summary>
Public Class ConfigMuestASCualitativo
    Public ventana As AleatorioSimpleCualitativo
    Public path_fichero As String
    ''' <summary>
    ''' Both stay empty until a file is chosen. After that, `direccion` ends with a directory
    ''' separator, so `direccion &amp; archivo` is the full path.
    ''' </summary>
    Public direccion As String = "", archivo As String = ""

    ''' <summary>
    ''' Restores the defaults each time the form loads. The Excel import stays disabled until a file
    ''' is picked, and the combo offers only "0" and "1" with "0" selected. Checking
    ''' `rdIntroducirNo` raises the shared CheckedChanged logic, which disables all three input
    ''' panels.
    ''' </summary>
    Private Sub ConfigMuestASCualitativo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rdMuestraX.Checked = True
        rdIntroducirNo.Checked = True
        rdAddCualitativo.Checked = True
        rdEsCondicion.Checked = True
        direccion = ""
        archivo = ""
        path_fichero = ""
        txtFicheroSeleccionado.Text = ""
        btImportarExcel.Enabled = False
        cbNumeroCualitativo.Items.Clear()
        cbNumeroCualitativo.Items.Add("0")
        cbNumeroCualitativo.Items.Add("1")
        cbNumeroCualitativo.SelectedIndex = 0
    End Sub

    Private Sub btImportarGenerada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarGenerada.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Only 0 and 1 are handled. Any other value of the flag does nothing.
            If (generar_muestra_abierto = 0) Then
                MsgBox("La ventana de 'Generar Muestra Aleatoria de una población' está cerrada." & _
                      " Cierra este 'Panel de Configuración', genera la muestra dejando la ventana abierta (la puedes minimizar)" & _
                      " y vuelve a abrirlo para importarla.", MsgBoxStyle.Information, "Información")
            ElseIf (generar_muestra_abierto = 1) Then
                If GenerarMuestra.lstMuestra1.Items.Count > 0 Then
                    Dim correcto As Boolean = True

                    correcto = True

                    '///////////// Muestras

                    If ventana.lstMuestras.Items.Count > 0 Then
                        ' The prompt appears only when the destination already has items.
                        ' Answering No keeps the current list and skips the copy entirely.
                        If MsgBox("Se borrará toda la muestra actual. ¿Continuar?", vbYesNo, "Información") = vbYes Then
                            ventana.lstMuestras.Items.Clear()
                            correcto = True
                        Else
                            correcto = False
                        End If
                    End If
                    If correcto Then
                        If GenerarMuestra.lstMuestra1.Items.Count > 0 Then
                            Dim contador As Integer
                            For contador = 0 To GenerarMuestra.lstMuestra1.Items.Count - 1
                                ' Only the text of the first subitem in each row is copied, so any
                                ' other columns of the generated sample are dropped.
                                Dim lstItem As New ListViewItem(GenerarMuestra.lstMuestra1.Items.Item(contador).SubItems.Item(0).Text)
                                ventana.lstMuestras.Items.Add(lstItem)
                            Next
                        Else
                            MsgBox("Asegúrate de que la muestra generada 1 tiene datos (muestra para el Estrato 1).", MsgBoxStyle.Information, "Información")
                        End If
                        MsgBox("Se ha terminado de importar las muestras.", MsgBoxStyle.Information, "Información")
                    End If
                Else
                    MsgBox("Asegúrate de que la muestra generada 1 tiene datos.", MsgBoxStyle.Information, "Información")
                End If
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos.", MsgBoxStyle.Information, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reverses a string by appending characters from last to first, for example "m.xls" becomes
    ''' "slx.m". Strings of length 0 or 1 come back unchanged.
    ''' </summary>
    Private Function Reverse(ByVal value As String) As String
        If value.Length > 1 Then
            Dim sb As New System.Text.StringBuilder
            For i As Integer = value.Length - 1 To 0 Step -1
                sb.Append(value(i))
            Next
            Return sb.ToString
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' The four `rdIntroducir*` handlers share the same body and recompute all three panels from
    ''' the current radio states. CheckedChanged fires for both the button being cleared and the
    ''' button being set, so whichever handler runs last leaves exactly the panel of the checked
    ''' option enabled.
    ''' </summary>
    Private Sub rdIntroducirNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIntroducirNo.CheckedChanged
        If rdIntroducirImportar.Checked Then
            pnFichero.Enabled = True
        Else
            pnFichero.Enabled = False
        End If
        If rdIntroducirManual.Checked Then
            pnIntroducirManual.Enabled = True
        Else
            pnIntroducirManual.Enabled = False
        End If
        If rdIntroducirGenerada.Checked Then
            gbImportar.Enabled = True
        Else
            gbImportar.Enabled = False
        End If
    End Sub

    Private Sub rdIntroducirImportar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIntroducirImportar.CheckedChanged
        If rdIntroducirImportar.Checked Then
            pnFichero.Enabled = True
        Else
            pnFichero.Enabled = False
        End If
        If rdIntroducirManual.Checked Then
            pnIntroducirManual.Enabled = True
        Else
            pnIntroducirManual.Enabled = False
        End If
        If rdIntroducirGenerada.Checked Then
            gbImportar.Enabled = True
        Else
            gbImportar.Enabled = False
        End If
    End Sub

    Private Sub rdIntroducirManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIntroducirManual.CheckedChanged
        If rdIntroducirImportar.Checked Then
            pnFichero.Enabled = True
        Else
            pnFichero.Enabled = False
        End If
        If rdIntroducirManual.Checked Then
            pnIntroducirManual.Enabled = True
        Else
            pnIntroducirManual.Enabled = False
        End If
        If rdIntroducirGenerada.Checked Then
            gbImportar.Enabled = True
        Else
            gbImportar.Enabled = False
        End If
    End Sub

    Private Sub rdIntroducirGenerada_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdIntroducirGenerada.CheckedChanged
        If rdIntroducirImportar.Checked Then
            pnFichero.Enabled = True
        Else
            pnFichero.Enabled = False
        End If
        If rdIntroducirManual.Checked Then
            pnIntroducirManual.Enabled = True
        Else
            pnIntroducirManual.Enabled = False
        End If
        If rdIntroducirGenerada.Checked Then
            gbImportar.Enabled = True
        Else
            gbImportar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The manual-add group is usable only while its radio button is checked.
    ''' </summary>
    Private Sub rdAddCualitativo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAddCualitativo.CheckedChanged
        If rdAddCualitativo.Checked Then
            gbAddCualitativo.Enabled = True
        Else
            gbAddCualitativo.Enabled = False
        End If
    End Sub

    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rows are read only when both `rdEsCondicion` and `rdMuestraX` are checked. In any other
    ''' combination the "finished" message still appears, but nothing is imported.
    ''' </summary>
    Private Sub btImportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarExcel.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            If rdEsCondicion.Checked Then
                If rdMuestraX.Checked Then
                    leerExcelCondicionMuestraX(direccion, archivo)
                End If
            End If
            MsgBox("Se ha terminado de importar los datos.", MsgBoxStyle.OkOnly, "Información")
        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos. Puede que los datos del excel" & _
                     " no estén correctamente.", MsgBoxStyle.Information, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btFicheroImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFicheroImportar.Click
        Try
            OpenFileDialog1.Title = "Importar datos desde un libro de Microsoft Excel"
            OpenFileDialog1.Filter = "Libro de Excel 97-2003 (*.xls)|*.xls|Libro de Excel 2007 (*.xlsx)|*.xlsx"
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim invertido As String = ""
                ' Reversing the path puts the file name first, so `array(0)` is that name
                ' reversed. For example, "C:\datos\m.xlsx" (15 chars) reverses to
                ' "xslx.m\sotad\:C", and `array(0)` is "xslx.m" (6 chars).
                invertido = Reverse(OpenFileDialog1.FileName)
                Dim array() As String = invertido.Split(IO.Path.DirectorySeparatorChar)
                ' The trailing -1 drops the separator before the file name. Continuing the
                ' example, Substring(0, 15 - 6 - 1) gives "C:\datos", and reversing `array(0)`
                ' again gives `archivo` = "m.xlsx".
                direccion = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.Length - array(0).Length - 1)
                archivo = Reverse((array(0)))
                ' The trailing separator lets direccion & archivo rebuild the full path.
                direccion += IO.Path.DirectorySeparatorChar
                path_fichero = direccion & archivo
                txtFicheroSeleccionado.Text = archivo
                ' The Excel import only becomes available after a file has been chosen
                ' successfully.
                btImportarExcel.Enabled = True
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al obtener el fichero.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Drives Excel through late-bound COM and reads column A from row 1 downward, appending each
    ''' value to `ventana.lstMuestras`. Its parameters shadow the fields of the same names. Reading
    ''' stops at the first blank cell or at any exception. Rows already added stay in the list,
    ''' because nothing is cleared before or after.
    ''' </summary>
    Private Sub leerExcelCondicionMuestraX(ByVal direccion As String, ByVal archivo As String)
        Dim valor As Double
        Dim pos As Integer = 1, fin As Boolean = False
        valor = -1
        Dim newExcel As Object = CreateObject("Excel.Application")

        abrir_libro(newExcel, direccion & archivo)

        ' The workbook is activated by its file name so that the following `Range` calls on the
        ' application address its active sheet.
        newExcel.Workbooks(archivo).activate()
        While Not fin
            Try
                ' A cell that trims to an empty string ends the loop. A truly empty cell has a
                ' `Value` of `Nothing`, so `ToString` throws, and the Catch below also ends the
                ' loop.
                If (newExcel.Range("a" & pos).Value.ToString.Trim = "") Then
                    fin = True
                Else

                    ' Assigning the cell to a `Double` means text that cannot be converted throws
                    ' and stops reading at that row. A cell holding 1 is added as the item "1".
                    valor = newExcel.Range("a" & pos).Value
                    Dim lstItem As New ListViewItem(CStr(valor))
                    ventana.lstMuestras.Items.Add(lstItem)
                End If
                ' Advances to the next row of column A. The loop ends only through a blank cell or
                ' an exception.
                pos = pos + 1

            Catch ex As Exception
                fin = True
            End Try
        End While

        ' Cleanup errors are swallowed, so a failure while closing Excel does not hide the rows
        ' already imported.
        Try
            ' This closes every workbook open in this Excel instance, and Quit ends it.
            newExcel.Workbooks.close()
            newExcel.Quit()
            newExcel = Nothing
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btAddCualitativo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddCualitativo.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The chosen value is added only in `rdMuestraX` mode. Otherwise the click does
            ' nothing.
            If rdMuestraX.Checked Then
                Dim lstItem As ListViewItem
                Dim valor As Double = 0
                ' The selected string ("0" or "1") is converted to a `Double` and back with
                ' `CStr`, so the item text is "0" or "1". If nothing is selected, the index is -1,
                ' and the resulting exception shows the error message.
                valor = cbNumeroCualitativo.Items.Item(cbNumeroCualitativo.SelectedIndex).ToString
                lstItem = New ListViewItem(CStr(valor))
                ventana.lstMuestras.Items.Add(lstItem)
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al insertar el dato.", MsgBoxStyle.Information, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub
End Class
