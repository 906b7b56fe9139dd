''' <summary>
''' Configures the sample held by the window in ventana: values are typed one at a time, copied from
''' the open sample generator window, or read from column A of an Excel workbook, and every path
''' writes straight into ventana.lstMuestras. ventana must be set by the caller before any add or
''' import runs, since no handler checks it. Choosing a file fills direccion, archivo and
''' path_fichero and only then enables the Excel import controls. The three source radio buttons
''' share one rule that decides which input panel is usable, and Enter is routed to the add button
''' while the number box is in use.
''' </summary>
Public Class ConfigMuestASCuanNoCon

    Public ventana As AleatorioSimpleCuantitativoNoCondicion
    Public path_fichero As String
    Public direccion As String = ""
    Public archivo As String = ""

    Private Sub ConfigMuestASCuanNoCon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Resets every choice and the stored file location each time the form loads, so Excel
        ' import stays disabled until a new file is picked in btFicheroImportar_Click.
        rdMuestraX.Checked = True
        rdIntroducirNo.Checked = True
        rdAddCuantitativo.Checked = True
        rdEsMuestra.Checked = True
        direccion = ""
        archivo = ""
        path_fichero = ""
        txtFicheroSeleccionado.Text = ""
        txtNumeroCuantitativo.Text = ""
        rdEsMuestra.Enabled = False
        rdEsCondicion.Enabled = False
        btImportarExcel.Enabled = False

        ' The qualitative count combo offers only "0" and "1", with "0" preselected.
        cbNumeroCualitativo.Items.Clear()
        cbNumeroCualitativo.Items.Add("0")
        cbNumeroCualitativo.Items.Add("1")
        cbNumeroCualitativo.SelectedIndex = 0


    End Sub


    ''' <summary>
    ''' Closing needs no saving step because values were already written into ventana's list as they
    ''' were added or imported.
    ''' </summary>
    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' All three source handlers run the same checks, so whichever radio button fires, the file
    ''' panel, manual panel and generated import group end up enabled only for the checked source.
    ''' </summary>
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

    ''' <summary>
    ''' While the number box has focus, Enter presses btAddCuantitativo, so values can be entered
    ''' one after another from the keyboard.
    ''' </summary>
    Private Sub txtNumeroCuantitativo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumeroCuantitativo.GotFocus
        Try
            Me.AcceptButton = btAddCuantitativo
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtNumeroCuantitativo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroCuantitativo.KeyPress
        ' InStr returns 0 when the key is not among the digits, comma, minus and backspace
        ' (Chr(8)); setting KeyChar to Chr(0) then drops the key. Characters are not checked by
        ' position, so text such as "1-2" can still reach CDbl and fail there.
        If InStr(1, "0123456789,-" & Chr(8), e.KeyChar) = 0 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub btImportarGenerada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarGenerada.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' generar_muestra_abierto is a shared flag: 0 means the generator window is closed, 1
            ' means open; any other value does nothing here.
            If generar_muestra_abierto = 0 Then
                MsgBox("La ventana de 'Generar Muestra Aleatoria de una población' está cerrada. Cierra este 'Panel de Configuración', genera la muestra dejando la ventana abierta (la puedes minimizar) y vuelve a abrirlo para importarla.", MsgBoxStyle.Information, "Información")
            Else
                If generar_muestra_abierto = 1 Then

                    If GenerarMuestra.lstMuestra1.Items.Count > 0 Then

                        'Si hay algún elemento en la muestra principal se pregunta si se desea borrar para importar las demás muestras.
                        Dim continuar As Boolean
                        continuar = True

                        ' The user is asked before clearing only when ventana already holds
                        ' values; answering No cancels the whole import.
                        If ventana.lstMuestras.Items.Count > 0 Then
                            If MsgBox("Se borrará toda la muestra actual. ¿Continuar?", vbYesNo, "Información") = vbYes Then
                                ventana.lstMuestras.Items.Clear()
                                continuar = True
                            Else
                                continuar = False
                            End If
                        End If

                        If continuar Then
                            'Verificaciones previas para importar correctamente las muestras.
                            If GenerarMuestra.lstMuestra1.Items.Count > 0 Then


                                ' Only the first column text of each generated item is copied,
                                ' appended in the same order.
                                For i As Integer = 0 To GenerarMuestra.lstMuestra1.Items.Count - 1
                                    Dim l As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(GenerarMuestra.lstMuestra1.Items(i).SubItems(0).Text)
                                    ventana.lstMuestras.Items.Add(l)
                                Next


                            Else
                                MsgBox("Asegúrate de que la muestra generada 1 tiene datos (muestra para el Estrato 1).", vbInformation, "Información")
                            End If

                            MsgBox("Se ha terminado de importar la muestra.", vbInformation, "Información")

                        End If 'If continuar
                    Else
                        MsgBox("Asegúrate de que la muestra generada 1 tiene datos.", vbInformation, "Información")
                    End If 'lstMuestra1.Items.Count > 0 para mirar si contiene datos la muestra generada
                End If
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos.", vbInformation, "Información")
        End Try
        ' The cursor is reset after the Try block, so it returns to normal even when the import
        ' throws.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reverses the characters so the file name can be cut at the last directory separator by
    ''' splitting on the first one; strings of zero or one character come back unchanged.
    ''' </summary>
    Private Function Reverse(ByVal value As String) As String
        If value.Length > 1 Then
            Dim chars As New System.Text.StringBuilder
            For count As Integer = value.Length - 1 To 0 Step -1
                chars.Append(value(count))
            Next
            Return chars.ToString
        Else
            Return value
        End If
    End Function

    Private Sub btFicheroImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFicheroImportar.Click


        Try
            OpenFileDialog1.Title = "Importar datos desde un libro de Microsoft Excel"
            OpenFileDialog1.Filter = "Libro de Excel 97-2003 (*.xls)|*.xls|Libro de Excel 2007 (*.xlsx)|*.xlsx"
            OpenFileDialog1.FileName = ""

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                'Obtiene el archivo seleccionado
                Dim l_aux(), aux As String
                aux = ""

                ' Example: "C:\datos\libro.xlsx" (19 chars) reverses to "xslx.orbil\sotad\:C",
                ' whose first piece has 10 chars, so direccion is the first 19-10-1 = 8 chars
                ' "C:\datos" and archivo is "libro.xlsx".
                aux = Reverse(OpenFileDialog1.FileName)
                l_aux = aux.Split(IO.Path.DirectorySeparatorChar)

                direccion = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.Length - l_aux(0).Length - 1)
                archivo = Reverse(l_aux(0))

                ' The separator is added back so direccion & archivo rebuilds the full path used
                ' by leerExcelMuestraX.
                direccion = direccion & IO.Path.DirectorySeparatorChar
                path_fichero = direccion & archivo

                txtFicheroSeleccionado.Text = archivo

                'Cuando se ha seleccionado un fichero se puede seleccionar el botón de importar los datos.
                rdEsMuestra.Enabled = True
                rdEsCondicion.Enabled = True
                btImportarExcel.Enabled = True

            End If

        Catch ex As Exception
            MsgBox("Se ha producido un error al obtener el fichero.", vbInformation, "Información")
        End Try

    End Sub

    Private Sub btImportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarExcel.Click
        Me.Cursor = Cursors.WaitCursor
        Try

            ' Rows are read only when rdMuestraX is checked, yet the completion message shows
            ' either way.
            If rdMuestraX.Checked Then
                leerExcelMuestraX(direccion, archivo)
            End If

            MsgBox("Se ha terminado de importar los datos.", MsgBoxStyle.OkOnly, "Información")

        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos. Puede que los datos del excel no estén correctamente.", vbInformation, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Importa los datos del excel en la muestra, lo realiza hasta que encuentre celdas vacías.
    ''' </summary>
    ''' <param name="direccion">El path donde está la muestra.</param>
    ''' <param name="archivo">El nombre del archivo donde está la muestra.</param>
    Private Sub leerExcelMuestraX(ByVal direccion As String, ByVal archivo As String)

        Dim fin As Boolean = False
        Dim num As Integer = 1
        Dim muestra As Double = -1
        ' Excel is driven by late-bound COM automation, so every member call below is resolved at
        ' run time and fails only when executed.
        Dim excel As Object
        excel = CreateObject("Excel.Application")

        abrir_libro(excel, direccion & archivo)

        ' The workbook is activated by its file name, so the unqualified Range calls below read
        ' from its active sheet.
        excel.Workbooks(archivo).activate()

        Do Until fin = True

            Try
                ' Reading goes down column A from row 1 and stops at the first blank cell. An
                ' empty cell or a value that cannot become a Double throws instead, and the Catch
                ' also ends the loop, so rows after the first bad one are never read.
                If excel.Range("a" & num).Value.ToString().Trim() = "" Then
                    fin = True
                    ' Continue Do skips the row increment, but fin is already True so the loop
                    ' exits.
                    Continue Do
                End If
                muestra = excel.Range("a" & num).Value
                Dim l As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(CStr(muestra))
                ' Imported values are appended after whatever the list already holds; nothing is
                ' cleared first.
                ventana.lstMuestras.Items.Add(l)
            Catch ex As Exception
                fin = True
            End Try

            num = num + 1
        Loop

        ' Errors while closing Excel are ignored so that a failed shutdown does not hide a
        ' completed read.
        Try
            excel.Workbooks.close()
            excel.Quit()
            excel = Nothing
        Catch ex As Exception

        End Try


    End Sub

    Private Sub btAddCuantitativo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddCuantitativo.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            If txtNumeroCuantitativo.Text.Length > 0 Then
                If rdMuestraX.Checked Then
                    Dim muestra As Double = -1
                    Dim indice As Integer = -1
                    Dim existe As Boolean
                    existe = False
                    If ventana.lstMuestras.Items.Count > 0 Then
                        Dim j As Integer = 0

                        ' The scan keeps only the first blank entry, because existe blocks later
                        ' matches. Example: items "3", "", "" give indice = 1.
                        Do While (j < ventana.lstMuestras.Items.Count)

                            If ventana.lstMuestras.Items.Item(j).SubItems(0).Text.Trim = "" AndAlso existe = False Then
                                indice = j
                                existe = True
                            End If
                            j += 1
                        Loop

                    End If

                    ' Parsing happens after the scan; CDbl uses the current culture, and invalid
                    ' text jumps to the Catch without changing the list.
                    muestra = CDbl(txtNumeroCuantitativo.Text)

                    ' A blank slot is reused before the list grows, so with "3", "", "5" entering
                    ' 7 yields "3", "7", "5".
                    If existe Then
                        'Inserta el valor cuantitativo en la posición donde se encuentra vacio.
                        Dim l As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(CStr(muestra))
                        ventana.lstMuestras.Items(indice) = l
                    Else
                        Dim l As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(CStr(muestra))
                        ventana.lstMuestras.Items.Add(l)

                    End If

                End If

                ' Focus and the selected text return to the number box so the next value
                ' overwrites the last one and Enter adds it again.
                If txtNumeroCuantitativo.Text.Length > 0 Then
                    txtNumeroCuantitativo.Focus()
                    txtNumeroCuantitativo.SelectAll()
                    Me.AcceptButton = btAddCuantitativo
                End If
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al insertar el dato.", vbInformation, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub


End Class
