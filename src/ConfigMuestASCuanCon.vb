''' <summary>
''' Configuration dialog that fills and edits the two-column sample list of the window held in
''' ventana: column 0 holds a numeric value and column 1 a 0/1 mark. Values come from the generated
''' sample list, from column A of an Excel workbook, or are typed one at a time. Marks are either
''' typed or imported, or computed from a condition (a comparison sense plus a threshold) through
''' establecerCondicion and establecerCondicionLista1. Value-only and mark-only rows are paired: a
''' new value fills the first row that has a mark but no value, and a new mark fills the first row
''' that has a value but no mark. Every action writes straight into ventana's list and labels, so
''' the public fields and ventana must be set before the form is used.
''' </summary>
Public Class ConfigMuestASCuanCon
    ''' <summary>
    ''' Window whose lstMuestras list and condition labels each button here reads and rewrites
    ''' directly.
    ''' </summary>
    Public ventana As AleatorioSimpleCuantitativoCondicion
    ''' <summary>
    ''' True while a condition is active. While it is True, marks are computed from condicionSentido
    ''' and condicionNumero, and importing or typing marks is refused.
    ''' </summary>
    Public condicionSiNo As Boolean
    ''' <summary>
    ''' Threshold that each value is compared against when marks are computed.
    ''' </summary>
    Public condicionNumero As Double
    ''' <summary>
    ''' Expected to be one of the five combo texts, "Igual", "Mayor", "Mayor e igual", "Menor" or
    ''' "Menor e igual". Any other text matches no branch in the comparisons.
    ''' </summary>
    Public condicionSentido As String
    ''' <summary>
    ''' Full path of the chosen workbook, built in btFicheroImportar_Click from direccion and
    ''' archivo.
    ''' </summary>
    Public path_fichero As String
    ''' <summary>
    ''' Folder of the chosen workbook, stored with a trailing directory separator so that direccion
    ''' &amp; archivo gives the full path.
    ''' </summary>
    Public direccion As String = ""
    ''' <summary>
    ''' Bare file name. Besides building the path, it is used to find the opened book in Excel's
    ''' Workbooks collection.
    ''' </summary>
    Public archivo As String = ""

    ''' <summary>
    ''' Resets every input to its default and keeps the Excel import options disabled until a file
    ''' has been chosen. It then shows the condition stored in the public fields.
    ''' </summary>
    Private Sub ConfigMuestASCuanCon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rdMuestraX.Checked = True
        rdIntroducirNo.Checked = True
        rdAddCuantitativo.Checked = True
        rdNoCondicion.Checked = True
        rdEsMuestra.Checked = True

        direccion = ""
        archivo = ""
        path_fichero = ""
        txtFicheroSeleccionado.Text = ""
        txtNumeroCuantitativo.Text = ""
        txtNumeroCondicion.Text = ""

        ' These are enabled again only in btFicheroImportar_Click, after a file has been picked,
        ' so an Excel import always has a path to read.
        rdEsMuestra.Enabled = False
        rdEsCondicion.Enabled = False
        btImportarExcel.Enabled = False

        ' Mark choices for manual entry. The selected text is converted to Double when it is
        ' added.
        cbNumeroCualitativo.Items.Clear()
        cbNumeroCualitativo.Items.Add("0")
        cbNumeroCualitativo.Items.Add("1")
        cbNumeroCualitativo.SelectedIndex = 0

        ' The item order must match the indexes selected below, and the texts must match the
        ' sentido names tested in establecerCondicionLista1 and btAddCuantitativo_Click.
        cbCondicion.Items.Clear()
        cbCondicion.Items.Add("Igual")
        cbCondicion.Items.Add("Mayor")
        cbCondicion.Items.Add("Mayor e igual")
        cbCondicion.Items.Add("Menor")
        cbCondicion.Items.Add("Menor e igual")
        cbCondicion.SelectedIndex = 0


        ' Reads the public condition fields, so they must be set before the form loads. A sentido
        ' outside the five names leaves the label as it is, but the number is still copied into
        ' the text box.
        If condicionSiNo Then 'Si hay condicion
            If condicionSentido = "Igual" Then
                lbCondicionActual.Text = "Iguales que " & condicionNumero
                cbCondicion.SelectedIndex = 0
            ElseIf condicionSentido = "Mayor" Then
                lbCondicionActual.Text = "Mayor que " & condicionNumero
                cbCondicion.SelectedIndex = 1
            ElseIf condicionSentido = "Mayor e igual" Then
                lbCondicionActual.Text = "Mayor e igual que " & condicionNumero
                cbCondicion.SelectedIndex = 2
            ElseIf condicionSentido = "Menor" Then
                lbCondicionActual.Text = "Menor que " & condicionNumero
                cbCondicion.SelectedIndex = 3
            ElseIf condicionSentido = "Menor e igual" Then
                lbCondicionActual.Text = "Menor e igual que " & condicionNumero
                cbCondicion.SelectedIndex = 4
            End If
            ' Implicit Double-to-String conversion that follows the current culture, so 2.5 shows
            ' as "2,5" where the comma is the decimal separator.
            txtNumeroCondicion.Text = condicionNumero

        Else
            lbCondicionActual.Text = "Ninguna seleccionada"
        End If

    End Sub

    ''' <summary>
    ''' The data-source radios all run this same recomputation. Whichever one fires, each panel ends
    ''' up enabled only when its own radio is checked.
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

    ''' <summary>
    ''' Same panel update as rdIntroducirNo_CheckedChanged.
    ''' </summary>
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

    ''' <summary>
    ''' Same panel update as rdIntroducirNo_CheckedChanged.
    ''' </summary>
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
    ''' Only rdAddCuantitativo's event is wired here, yet each group box is set from its own radio.
    ''' The two boxes therefore follow their radios whenever this radio's Checked state flips.
    ''' </summary>
    Private Sub rdAddCuantitativo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAddCuantitativo.CheckedChanged
        If rdAddCuantitativo.Checked Then
            gbAddCuantitativo.Enabled = True
        Else
            gbAddCuantitativo.Enabled = False
        End If
        If rdAddCualitativo.Checked Then
            gbAddCualitativo.Enabled = True
        Else
            gbAddCualitativo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same panel update as rdIntroducirNo_CheckedChanged.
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

    ''' <summary>
    ''' InStr returns 0 when the typed key is not a digit, the comma, the minus sign or backspace
    ''' (Chr(8)). Setting KeyChar to Chr(0) then discards the key. The position and count of commas
    ''' and signs are not checked, so later conversions rely on the surrounding Try blocks.
    ''' </summary>
    Private Sub txtNumeroCondicion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroCondicion.KeyPress
        If InStr(1, "0123456789,-" & Chr(8), e.KeyChar) = 0 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Binds Enter to btAddCuantitativo while values are being typed, so numbers can be entered one
    ''' after another.
    ''' </summary>
    Private Sub txtNumeroCuantitativo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumeroCuantitativo.GotFocus
        Try
            Me.AcceptButton = btAddCuantitativo
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same key filter as txtNumeroCondicion_KeyPress.
    ''' </summary>
    Private Sub txtNumeroCuantitativo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroCuantitativo.KeyPress
        If InStr(1, "0123456789,-" & Chr(8), e.KeyChar) = 0 Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Both condition radios run this same check, so pnCondicion follows rdInsertarCondicion
    ''' whichever radio fired.
    ''' </summary>
    Private Sub rdNoCondicion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdNoCondicion.CheckedChanged
        If rdInsertarCondicion.Checked Then
            pnCondicion.Enabled = True
        Else
            pnCondicion.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every change has already been written into ventana's list and labels, so closing is the only
    ''' step left.
    ''' </summary>
    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the first column of the generated sample into ventana's list. If the list already has
    ''' rows, they are replaced only after the user confirms.
    ''' </summary>
    Private Sub btImportarGenerada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarGenerada.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' generar_muestra_abierto is read as a flag. A value of 0 shows a hint, 1 imports, and
            ' any other value does nothing.
            If generar_muestra_abierto = 0 Then
                MsgBox("La ventana de 'Generar Muestra Aleatoria de una población' está cerrada. Cierra este 'Panel de Configuración', genera la muestra dejando la ventana abierta (la puedes minimizar) y vuelve a abrirlo para importarla.", MsgBoxStyle.Information, "Información")
            ElseIf generar_muestra_abierto = 1 Then
                If GenerarMuestra.lstMuestra1.Items.Count > 0 Then
                    Dim respuestaInsertar As Integer
                    Dim continuar As Boolean = True

                    ' The user is asked only when the target list already has rows. Answering No
                    ' leaves the list untouched and skips the import.
                    If ventana.lstMuestras.Items.Count > 0 Then
                        respuestaInsertar = MsgBox("Se borrará toda la muestra actual y su condición. ¿Continuar?", MsgBoxStyle.YesNo, "Información")
                        If respuestaInsertar = MsgBoxResult.Yes Then
                            ventana.lstMuestras.Items.Clear()
                            continuar = True
                        Else
                            continuar = False
                        End If
                    End If

                    If continuar Then
                        If GenerarMuestra.lstMuestra1.Items.Count > 0 Then
                            Dim i As Integer
                            For i = 0 To GenerarMuestra.lstMuestra1.Items.Count - 1
                                ' Only the first column of the generated sample is copied. Marks
                                ' start empty and are then computed from the condition, if one is set.
                                Dim item2 As New ListViewItem(GenerarMuestra.lstMuestra1.Items.Item(i).SubItems.Item(0).Text)
                                item2.SubItems.Add("")
                                ventana.lstMuestras.Items.Add(item2)
                            Next i
                        Else
                            MsgBox("Asegúrate de que la muestra generada 1 tiene datos.", MsgBoxStyle.Information, "Información")
                        End If
                        ' The stored condition survives the import, so marks for the copied values
                        ' are recomputed at once. Without a condition, the mark column stays
                        ' empty.
                        If condicionSiNo Then establecerCondicion(condicionSentido, condicionNumero)
                        MsgBox("Se ha terminado de importar la muestra.", MsgBoxStyle.Information, "Información")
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
    ''' Returns the characters in reverse order; strings of length 0 or 1 are returned unchanged.
    ''' Reversing a path puts its file name first, which btFicheroImportar_Click relies on.
    ''' </summary>
    Private Function Reverse(ByVal value As String) As String
        If (value.Length > 1) Then
            Dim sb As New System.Text.StringBuilder()
            For i As Integer = (value.Length - 1) To 0 Step -1
                sb.Append(value(i))
            Next
            Return sb.ToString()
        Else
            Return value
        End If
    End Function


    ''' <summary>
    ''' Lets the user pick an .xls or .xlsx file and splits its full path into direccion and
    ''' archivo. The workbook itself is not opened here.
    ''' </summary>
    Private Sub btFicheroImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFicheroImportar.Click

        Try
            OpenFileDialog1.Title = "Importar datos desde un libro de Microsoft Excel"
            OpenFileDialog1.Filter = "Libro de Excel 97-2003 (*.xls)|*.xls|Libro de Excel 2007 (*.xlsx)|*.xlsx"
            OpenFileDialog1.FileName = ""

            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                Dim trozos() As String
                Dim archivoCambiado As String = ""
                ' Worked example: "C:\datos\m.xls" (14 characters) reverses to "slx.m\sotad\:C".
                ' Its first piece, "slx.m", has 5 characters, so direccion keeps 14 - 5 - 1 = 8
                ' characters, "C:\datos", without the separator. Reversing the piece again gives
                ' archivo = "m.xls".
                archivoCambiado = Reverse(OpenFileDialog1.FileName)
                trozos = archivoCambiado.Split(IO.Path.DirectorySeparatorChar)
                direccion = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.Length - trozos(0).Length - 1)
                archivo = Reverse(trozos(0))
                ' Adds back the separator that the Substring dropped, so direccion & archivo
                ' reproduces the chosen path.
                direccion = direccion & IO.Path.DirectorySeparatorChar
                path_fichero = direccion & archivo
                txtFicheroSeleccionado.Text = archivo
                ' The import options become usable only once a file is known.
                rdEsMuestra.Enabled = True
                rdEsCondicion.Enabled = True
                btImportarExcel.Enabled = True
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al obtener el fichero.", MsgBoxStyle.Information, "Información")
        End Try



    End Sub

    ''' <summary>
    ''' Botón para importar Datos desde un fichero de Excel 97 - 2003 o Excel 2007
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btImportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarExcel.Click
        ' Importing marks is refused while a condition is active; importing values is always
        ' allowed.
        Dim seguir As Boolean = True

        If condicionSiNo And rdEsCondicion.Checked Then
            seguir = False
            MsgBox("Ya hay una condición seleccionada para las muestras. Elimínala si quieres importar una nueva.", MsgBoxStyle.Information, "Información")
        End If

        If seguir Then
            Me.Cursor = Cursors.WaitCursor
            Try
                ' Values go into column 0. When a condition exists, marks for the whole list are
                ' then recomputed.
                If rdEsMuestra.Checked Then
                    ' Reading happens only when rdMuestraX is checked. Otherwise nothing is read,
                    ' but the completion message still appears.
                    If rdMuestraX.Checked Then
                        leerExcelMuestraX(direccion, archivo)
                    End If
                    If condicionSiNo Then
                        establecerCondicion(condicionSentido, condicionNumero)
                    End If
                ElseIf rdEsCondicion.Checked Then
                    If rdMuestraX.Checked Then
                        leerExcelCondicionMuestraX(direccion, archivo)
                    End If
                    ventana.lbCondicionActual.Text = "Importadas de Excel"
                End If
                MsgBox("Se ha terminado de importar los datos.", MsgBoxStyle.OkOnly, "Información")
            Catch ex As Exception
                MsgBox("Se ha producido un error al importar los datos. Puede que los datos del excel no estén correctamente.", MsgBoxStyle.Information, "Información")
            End Try
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Metodo que implementa la lectura de un libro de excel para introducir el contenido en la listView de la ventana para que esta calcule posteriormente.
    ''' </summary>
    ''' <param name="direccion"></param>
    ''' <param name="archivo"></param>
    ''' <remarks></remarks>
    Private Sub leerExcelMuestraX(ByVal direccion As String, ByVal archivo As String)
        Dim dato As Double
        Dim salir As Boolean = False
        ' i is incremented before each read, so reading starts at row 2 and row 1 is skipped.
        Dim i As Integer = 1
        Dim k As Integer
        Dim datoLista1 As Double = -1
        Dim donde As Integer = -1
        Dim encontrado As Boolean
        Dim datoLista2 As Double = -1

        ' Declared as Object, so every call on Excel is late-bound and resolved at run time.
        Dim appexcel As Object

        ' Excel is driven through late-bound COM, so it must be installed. A failure to open the
        ' workbook ends Excel and propagates to the catch in btImportarExcel_Click.
        ' Workbooks(archivo) finds the opened book by its file name.
        appexcel = CreateObject("Excel.Application")
        abrir_libro(appexcel, direccion & archivo)
        appexcel.Workbooks(archivo).activate()

        ' Reads column A downward until a blank cell or any exception. An empty cell's Value is
        ' Nothing, so ToString throws, and a cell that does not convert to Double ends the loop
        ' the same way.
        While Not (salir)
            i = i + 1
            Try
                If appexcel.Range("a" & i).Value.ToString.Trim = "" Then
                    salir = True
                Else
                    Dim lista2 As New ListViewItem
                    Dim lista3 As New ListViewItem
                    dato = appexcel.Range("a" & i).Value
                    k = 0
                    encontrado = False
                    ' Finds the first row that has a mark but no value, such as a mark typed or
                    ' imported earlier. The loop keeps running to the end, but encontrado keeps
                    ' only the first index.
                    For k = 0 To ventana.lstMuestras.Items.Count - 1
                        If Not (ventana.lstMuestras.Items.Item(k).SubItems.Item(1).Text = "") And ventana.lstMuestras.Items.Item(k).SubItems.Item(0).Text = "" Then
                            If (Not encontrado) Then
                                donde = k
                                ' The mark text is converted to Double here. A non-numeric mark
                                ' throws, which ends the import at this cell.
                                datoLista2 = ventana.lstMuestras.Items.Item(k).SubItems.Item(1).Text
                                encontrado = True
                            End If
                        End If
                    Next k
                    datoLista1 = dato
                    ' Worked example: with rows ("", "1") and ("", "0"), A2 = 5 fills row 0 as
                    ' ("5", "1"), A3 = 7 fills row 1 as ("7", "0"), and A4 = 9 is appended as
                    ' ("9", "").
                    If encontrado Then
                        lista2 = New ListViewItem(datoLista1)
                        lista2.SubItems.Add(datoLista2)
                        ' The row is replaced with a new item rather than edited, so both texts
                        ' take the string form of their Double values.
                        ventana.lstMuestras.Items.Item(donde) = lista2
                    Else
                        lista3 = New ListViewItem(datoLista1)
                        lista3.SubItems.Add("")
                        ventana.lstMuestras.Items.Add(lista3)
                    End If
                End If
            Catch ex As Exception
                salir = True
            End Try
        End While

        ' Closing the books and quitting ends Excel. Errors here are ignored, so the rows already
        ' added stay in the list.
        Try
            appexcel.Workbooks.close()
            appexcel.Quit()
            appexcel = Nothing
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Metodo que implementa la lectura de un libro de excel para introducir el contenido en la listView de la ventana para que esta calcule posteriormente.
    ''' </summary>
    ''' <param name="direccion"></param>
    ''' <param name="archivo"></param>
    ''' <remarks></remarks>
    Private Sub leerExcelCondicionMuestraX(ByVal direccion As String, ByVal archivo As String)
        ' Mirror of leerExcelMuestraX for marks. Column A is read from row 2 into column 1, and
        ' each mark pairs with the first row that has a value but no mark. When there is no such
        ' row, the mark is appended as a mark-only row.
        Dim dato As Double
        Dim salir As Boolean = False
        Dim i As Integer = 1
        Dim k As Integer
        Dim datoLista1 As Double = -1
        Dim donde As Integer = -1
        Dim encontrado As Boolean
        Dim datoLista2 As Double = -1
        Dim appexcel As Object

        appexcel = CreateObject("Excel.Application")
        abrir_libro(appexcel, direccion & archivo)
        appexcel.Workbooks(archivo).activate()

        While Not (salir)
            i = i + 1


            Try
                If appexcel.Range("a" & i).Value.ToString.Trim = "" Then
                    salir = True
                Else
                    Dim lista2 As New ListViewItem
                    Dim lista3 As New ListViewItem
                    dato = appexcel.Range("a" & i).Value

                    k = 0
                    encontrado = False
                    For k = 0 To ventana.lstMuestras.Items.Count - 1
                        If Not (ventana.lstMuestras.Items.Item(k).SubItems.Item(0).Text = "") And ventana.lstMuestras.Items.Item(k).SubItems.Item(1).Text = "" Then
                            If (Not encontrado) Then
                                donde = k
                                ' The existing value is converted to Double and back when the row
                                ' is rebuilt. Its text therefore takes the Double's format, so
                                ' "5,0" becomes "5" where the comma is the decimal separator.
                                datoLista1 = ventana.lstMuestras.Items.Item(k).SubItems.Item(0).Text
                                encontrado = True
                            End If
                        End If
                    Next k
                    datoLista2 = dato
                    If encontrado Then
                        lista2 = New ListViewItem(datoLista1)
                        lista2.SubItems.Add(datoLista2)
                        ventana.lstMuestras.Items.Item(donde) = lista2
                    Else
                        lista3 = New ListViewItem("")
                        lista3.SubItems.Add(datoLista2)
                        ventana.lstMuestras.Items.Add(lista3)
                    End If
                End If

            Catch ex As Exception
                ' Stops at the first blank cell, non-numeric cell or other error, as in
                ' leerExcelMuestraX.
                salir = True
            End Try
        End While

        Try
            appexcel.Workbooks.close()
            appexcel.Quit()
            appexcel = Nothing
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds a condition from the combo box and the text box and stores it in the public fields.
    ''' It then recomputes every mark and mirrors the label on ventana.
    ''' </summary>
    Private Sub btEstablecerCondicion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEstablecerCondicion.Click
        Dim continuar As Boolean = True
        Dim respuestaInsertar As Integer
        Me.Cursor = Cursors.WaitCursor

        Try
            ' Replacing an active condition needs confirmation. Answering No leaves everything as
            ' it was.
            If condicionSiNo = True Then
                respuestaInsertar = MsgBox("Hay una condición seleccionada para la muestra, si continúas sustituirás la elegida. ¿Continuar?", MsgBoxStyle.YesNo, "Información")
                If respuestaInsertar = MsgBoxResult.Yes Then
                    continuar = True
                Else
                    continuar = False
                End If
            End If
            If continuar Then
                If txtNumeroCondicion.Text.Length > 0 Then
                    ' Implicit String-to-Double conversion. Text such as "-" or "1,,2" throws and
                    ' is reported by the Catch before any field changes, so the previous condition
                    ' stays in place.
                    condicionNumero = txtNumeroCondicion.Text
                    ' The selected text sets both the label wording and the sentido name that
                    ' establecerCondicionLista1 tests.
                    If cbCondicion.Items.Item(cbCondicion.SelectedIndex).ToString() = "Igual" Then
                        lbCondicionActual.Text = "Iguales que " & condicionNumero
                        condicionSentido = "Igual"
                    ElseIf cbCondicion.Items.Item(cbCondicion.SelectedIndex).ToString() = "Mayor" Then
                        lbCondicionActual.Text = "Mayor que " & condicionNumero
                        condicionSentido = "Mayor"
                    ElseIf cbCondicion.Items.Item(cbCondicion.SelectedIndex).ToString() = "Mayor e igual" Then
                        lbCondicionActual.Text = "Mayor e igual que " & condicionNumero
                        condicionSentido = "Mayor e igual"
                    ElseIf cbCondicion.Items.Item(cbCondicion.SelectedIndex).ToString() = "Menor" Then
                        lbCondicionActual.Text = "Menor que " & condicionNumero
                        condicionSentido = "Menor"
                    ElseIf cbCondicion.Items.Item(cbCondicion.SelectedIndex).ToString() = "Menor e igual" Then
                        lbCondicionActual.Text = "Menor e igual que " & condicionNumero
                        condicionSentido = "Menor e igual"
                    End If
                    establecerCondicion(condicionSentido, condicionNumero)
                    ' establecerCondicion reports its own errors without rethrowing, so the flag
                    ' and labels are updated even if recomputing the marks failed.
                    condicionSiNo = True
                    ventana.lbCondicionActual.Text = lbCondicionActual.Text
                    ' This indicator is hidden whenever a condition is applied or removed.
                    ventana.lbCondicionModificada.Visible = False
                Else
                    MsgBox("Escribe un número para que la condición se pueda establecer.", MsgBoxStyle.Information, "Información")
                End If
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir la condición. Vuelve a intentarlo.", MsgBoxStyle.Information, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Skips an empty list and turns any error into a message instead of passing it to the caller.
    ''' </summary>
    Private Sub establecerCondicion(ByVal sentido As String, ByVal numeroSeparador As Double)
        Me.Cursor = Cursors.WaitCursor

        Try
            If ventana.lstMuestras.Items.Count > 0 Then
                establecerCondicionLista1(sentido, numeroSeparador)
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al modificar la condición. Vuelve a intentarlo.", MsgBoxStyle.Information, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds every row from its value text, with a mark of 1 when the value satisfies the
    ''' comparison with numeroSeparador and 0 otherwise. Comparing the text with a Double converts
    ''' the text to Double, so a row with an empty or non-numeric value throws, and the per-row
    ''' Catch leaves that row unchanged. Example: with "Mayor e igual" and 5, values "5" and "7" get
    ''' 1 and "4" gets 0.
    ''' </summary>
    Private Sub establecerCondicionLista1(ByVal sentido As String, ByVal numeroSeparador As Double)
        Dim i As Integer = 0
        For i = 0 To ventana.lstMuestras.Items.Count - 1
            Try
                Dim item As New ListViewItem(ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text)
                If sentido = "Mayor" Then
                    If ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text > numeroSeparador Then
                        item.SubItems.Add(1)
                    Else
                        item.SubItems.Add(0)
                    End If
                ElseIf sentido = "Mayor e igual" Then
                    If ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text >= numeroSeparador Then
                        item.SubItems.Add(1)
                    Else
                        item.SubItems.Add(0)
                    End If
                ElseIf sentido = "Menor" Then
                    If ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text < numeroSeparador Then
                        item.SubItems.Add(1)
                    Else
                        item.SubItems.Add(0)
                    End If
                ElseIf sentido = "Menor e igual" Then
                    If ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text <= numeroSeparador Then
                        item.SubItems.Add(1)
                    Else
                        item.SubItems.Add(0)
                    End If
                ElseIf sentido = "Igual" Then
                    If ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text = numeroSeparador Then
                        item.SubItems.Add(1)
                    Else
                        item.SubItems.Add(0)
                    End If
                End If
                ' sentido must be one of the five names. Otherwise the rebuilt row replaces the
                ' old one with no mark column at all.
                ventana.lstMuestras.Items.Item(i) = item
            Catch ex As Exception

            End Try
        Next i
    End Sub

    ''' <summary>
    ''' Same check as rdNoCondicion_CheckedChanged.
    ''' </summary>
    Private Sub rdInsertarCondicion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdInsertarCondicion.CheckedChanged
        If rdInsertarCondicion.Checked Then
            pnCondicion.Enabled = True
        Else
            pnCondicion.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, removes the condition and every mark from the list.
    ''' </summary>
    Private Sub btEliminarCondicion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminarCondicion.Click
        Dim continuar As Integer = MsgBox("¿Seguro que quieres eliminar la condición actual de la muestra?", MsgBoxStyle.YesNo, "Información")
        If continuar = MsgBoxResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            Try
                Dim i As Integer = 0
                If ventana.lstMuestras.Items.Count > 0 Then
                    ' Walks from the end so that RemoveAt does not shift rows that have not been
                    ' visited yet.
                    i = ventana.lstMuestras.Items.Count - 1
                    While i >= 0
                        ' Rows with no value carry only a mark, so they are dropped. Other rows
                        ' keep their value and lose their mark.
                        If ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text = "" Then
                            ventana.lstMuestras.Items.RemoveAt(i)
                        Else
                            ventana.lstMuestras.Items.Item(i).SubItems.Item(1).Text = ""
                        End If
                        i = i - 1
                    End While
                End If

                ' The flag is cleared both here and on ventana. condicionSentido and
                ' condicionNumero keep their last values, and Load ignores them while the flag is
                ' False.
                condicionSiNo = False
                ventana.lbCondicionActual.Text = "Ninguna seleccionada"
                ventana.lbCondicionModificada.Visible = False
                ventana.condicionSiNo = False
                lbCondicionActual.Text = "Ninguna seleccionada"
            Catch ex As Exception
                MsgBox("Se ha producido un error al eliminar las condiciones.", MsgBoxStyle.Information, "Información")
            End Try
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Adds one typed 0/1 mark. This is refused while a condition is active, since marks are then
    ''' computed from it.
    ''' </summary>
    Private Sub btAddCualitativo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddCualitativo.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            If condicionSiNo Then
                MsgBox("No puedes añadir condiciones porque tienes una seleccionada para la muestra actual. Elimínala primero y ya podrás insertar manualmente.", MsgBoxStyle.Information, "Información")
            Else
                If rdMuestraX.Checked Then
                    Dim numeroYaExiste As Boolean = False
                    Dim datoConversion As Double
                    Dim valor As Double = -1
                    Dim datoLista1 As Double = -1
                    Dim donde As Integer = -1
                    Dim sinCondicion As Boolean = False

                    ' Looks for the first row with a value whose mark does not convert to Double,
                    ' usually an empty mark; sinCondicion is True when that conversion
                    ' failed. That row receives the chosen 0 or 1; otherwise a new row with an
                    ' empty value is appended.
                    If ventana.lstMuestras.Items.Count > 0 Then
                        Dim i As Integer = 0
                        For i = 0 To ventana.lstMuestras.Items.Count - 1
                            Try
                                datoConversion = ventana.lstMuestras.Items.Item(i).SubItems.Item(1).Text
                                sinCondicion = False
                            Catch ex As Exception
                                sinCondicion = True
                            End Try
                            If Not (ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text = "") And sinCondicion = True Then
                                If Not numeroYaExiste Then
                                    donde = i
                                    datoLista1 = ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text
                                    numeroYaExiste = True
                                End If
                            End If
                        Next
                    End If
                    ' The combo text "0" or "1" is converted to Double.
                    valor = cbNumeroCualitativo.Items.Item(cbNumeroCualitativo.SelectedIndex).ToString()
                    ' Example: with rows ("5", "") and ("7", ""), choosing 1 gives ("5", "1"). A
                    ' second click fills row 1, and a third appends ("", "1"), which waits for a
                    ' value.
                    If numeroYaExiste Then
                        Dim item2 As New ListViewItem(datoLista1)
                        item2.SubItems.Add(valor)
                        ventana.lstMuestras.Items.Item(donde) = item2
                    Else
                        Dim item3 As New ListViewItem("")
                        item3.SubItems.Add(valor)
                        ventana.lstMuestras.Items.Add(item3)
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox("Se ha producido un error al insertar el dato.", MsgBoxStyle.Information, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds one typed value. With a condition, the mark is computed and a full row is always
    ''' appended. Without one, the value pairs with the first mark-only row or is appended with an
    ''' empty mark.
    ''' </summary>
    Private Sub btAddCuantitativo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddCuantitativo.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            If txtNumeroCuantitativo.Text.Length > 0 Then
                If condicionSiNo Then
                    Dim valor As Double = 0
                    ' Example: with "Menor" and 10, typing 7 gives mark 1 and typing 10 gives mark
                    ' 0. A sentido outside the five names leaves the mark at its initial 0.
                    If condicionSentido = "Igual" Then
                        If CDbl(txtNumeroCuantitativo.Text) = condicionNumero Then
                            valor = 1
                        Else
                            valor = 0
                        End If
                    ElseIf condicionSentido = "Mayor" Then
                        If CDbl(txtNumeroCuantitativo.Text) > condicionNumero Then
                            valor = 1
                        Else
                            valor = 0
                        End If
                    ElseIf condicionSentido = "Mayor e igual" Then
                        If CDbl(txtNumeroCuantitativo.Text) >= condicionNumero Then
                            valor = 1
                        Else
                            valor = 0
                        End If
                    ElseIf condicionSentido = "Menor" Then
                        If CDbl(txtNumeroCuantitativo.Text) < condicionNumero Then
                            valor = 1
                        Else
                            valor = 0
                        End If
                    ElseIf condicionSentido = "Menor e igual" Then
                        If CDbl(txtNumeroCuantitativo.Text) <= condicionNumero Then
                            valor = 1
                        Else
                            valor = 0
                        End If
                    End If
                    If rdMuestraX.Checked Then
                        ' The text passes through CDbl, so the stored value is the Double's string
                        ' form. A malformed entry throws before anything is added.
                        Dim item3 As New ListViewItem(CDbl(txtNumeroCuantitativo.Text))
                        item3.SubItems.Add(valor)
                        ventana.lstMuestras.Items.Add(item3)
                    End If
                Else
                    Dim numeroYaExiste As Boolean = False
                    Dim valor As Double = -1
                    Dim datoLista1 As Double = -1
                    Dim donde As Integer = -1
                    If rdMuestraX.Checked Then
                        If ventana.lstMuestras.Items.Count > 0 Then
                            Dim i As Integer = 0
                            For i = 0 To ventana.lstMuestras.Items.Count - 1
                                ' Finds the first row with a mark but no value. Trim makes
                                ' whitespace-only cells count as empty here, unlike in the Excel
                                ' readers.
                                If ventana.lstMuestras.Items.Item(i).SubItems.Item(0).Text.Trim = "" And Not (ventana.lstMuestras.Items.Item(i).SubItems.Item(1).Text.Trim = "") Then
                                    If Not numeroYaExiste Then
                                        donde = i
                                        datoLista1 = ventana.lstMuestras.Items.Item(i).SubItems.Item(1).Text
                                        numeroYaExiste = True
                                    End If
                                End If
                            Next
                        End If
                        ' If the text does not convert, CDbl throws before any row changes, and
                        ' the Catch reports the error.
                        valor = CDbl(txtNumeroCuantitativo.Text)
                        If numeroYaExiste Then
                            Dim item2 As New ListViewItem(valor)
                            item2.SubItems.Add(datoLista1)
                            ventana.lstMuestras.Items.Item(donde) = item2
                        Else
                            Dim item3 As New ListViewItem(valor)
                            item3.SubItems.Add("")
                            ventana.lstMuestras.Items.Add(item3)
                        End If
                    End If
                End If
                ' Keeps focus in the box and selects its text, so the next number overwrites it
                ' and Enter still adds it.
                If txtNumeroCuantitativo.Text.Length > 0 Then
                    txtNumeroCuantitativo.Focus()
                    txtNumeroCuantitativo.SelectAll()

                    Me.AcceptButton = btAddCuantitativo
                End If
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al insertar el dato.", MsgBoxStyle.Information, "Información")
        End Try
        Me.Cursor = Cursors.Default
    End Sub


End Class
