''' <summary>
''' Windows form that keeps a population of numbers in lstPoblacion and draws up to four random
''' samples from it into lstMuestra1 to lstMuestra4. The population can be typed in through
''' addPoblacion, edited by double-click, deleted through the context menu, or appended from column
''' A of a spreadsheet read over COM automation. btGenerar_Click drives generation: es_valido checks
''' the size boxes against the selected sample count and the population size, then one of eight
''' generarN routines is chosen from cbNumeroMuestras and cbTipoMuestreo, where "Si" means with
''' replacement. Every draw goes through aleatorio and adds a clone of the chosen ListViewItem.
''' Loading sets the shared flag generar_muestra_abierto to 1 and closing sets it back to 0.
''' </summary>
Public Class GenerarMuestra

    Private Sub GenerarMuestra_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Resets the shared flag generar_muestra_abierto, which the load handler sets to 1, so the
        ' flag reads 0 once the form is closing.
        generar_muestra_abierto = 0
    End Sub

    Private Sub GenerarMuestra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, j As Integer
        Dim posicion As Integer = 0
        ' X position halfway across the gap between the right edge of lstPoblacion and the left
        ' edge of lstMuestra1. For example, lstPoblacion at X 10 with width 200 ends at 210, and
        ' lstMuestra1 at X 250 gives (250 - 210) / 2 + 210 = 230. The division yields a Double,
        ' which is rounded when it is stored in the Integer.
        posicion = (lstMuestra1.Location.X - (lstPoblacion.Location.X + lstPoblacion.Width)) / 2 + (lstPoblacion.Location.X + lstPoblacion.Width)
        ' A borderless gray label one pixel wide and as tall as the form is drawn at that X, so it
        ' shows as a vertical divider between the population and the samples.
        Dim Vertical As New Label
        Vertical.Location = New Point(posicion, 0)
        Vertical.Size = New Size(1, Me.Height)
        Vertical.BorderStyle = BorderStyle.None
        Vertical.BackColor = Color.Gray
        Vertical.Text = ""
        Me.Controls.Add(Vertical)
        ' Removes any error icon left on the first three size boxes. es_valido clears all four
        ' boxes itself before each check.
        ErrorProvider1.SetError(txtTamaMuestra1, "")
        ErrorProvider1.SetError(txtTamaMuestra2, "")
        ErrorProvider1.SetError(txtTamaMuestra3, "")

        informar.SetToolTip(pbLimpiar0, "Vacía la población")
        informar.SetToolTip(pbLimpiar1, "Vacía la muestra 1")
        informar.SetToolTip(pbLimpiar2, "Vacía la muestra 2")
        informar.SetToolTip(pbLimpiar3, "Vacía la muestra 3")
        informar.SetToolTip(pbLimpiar4, "Vacía la muestra 4")

        ' Each sample list gets one column 25 pixels narrower than the control. For example, a
        ' list 150 wide gets a column 125 wide.
        i = (lstMuestra1.Width - 25)
        lstMuestra1.Items.Clear()
        ' ListView.Clear removes columns as well as items, so the Columns.Add below leaves exactly
        ' one column.
        lstMuestra1.Clear()
        lstMuestra1.Columns.Add("Muestra 1", i)

        i = (lstMuestra2.Width - 25)
        lstMuestra2.Items.Clear()
        lstMuestra2.Clear()
        lstMuestra2.Columns.Add("Muestra 2", i)

        i = (lstMuestra3.Width - 25)
        lstMuestra3.Items.Clear()
        lstMuestra3.Clear()
        lstMuestra3.Columns.Add("Muestra 3", i)

        i = (lstMuestra4.Width - 25)
        lstMuestra4.Items.Clear()
        lstMuestra4.Clear()
        lstMuestra4.Columns.Add("Muestra 4", i)

        ' The population column is 30 pixels narrower than its list, not 25 like the sample
        ' columns.
        j = (lstPoblacion.Width - 30)
        lstPoblacion.Items.Clear()
        lstPoblacion.Clear()
        lstPoblacion.Columns.Add("Población", j)

        ' The context menu has a single entry, "Eliminar". menuRaton_Click handles a click
        ' anywhere on the strip as a delete.
        menuRaton.Items.Clear()
        menuRaton.Items.Add("Eliminar")

        cbNumeroMuestras.Items.Clear()
        cbNumeroMuestras.Items.Add("1")
        cbNumeroMuestras.Items.Add("2")
        cbNumeroMuestras.Items.Add("3")
        cbNumeroMuestras.Items.Add("4")
        ' After Items.Clear the selection is -1, so setting index 0 raises SelectedIndexChanged.
        ' cbNumeroMuestras_SelectedIndexChanged then enables only the first size box and its
        ' label.
        cbNumeroMuestras.SelectedIndex = 0

        cbTipoMuestreo.Items.Clear()
        cbTipoMuestreo.Items.Add("Si")
        cbTipoMuestreo.Items.Add("No")
        ' Index 1 is "No", so the form starts with sampling without replacement. btLimpiar_Click
        ' later resets this to index 0, which is "Si".
        cbTipoMuestreo.SelectedIndex = 1

        txtTamaMuestra1.Text = ""
        txtTamaMuestra2.Text = ""
        txtTamaMuestra3.Text = ""
        generar_muestra_abierto = 1
        ' Shows the population count, which is 0 at this point because the list was just cleared.
        ' The Integer is converted to text implicitly.
        txtCantidad.Text = lstPoblacion.Items.Count

    End Sub

    ''' <summary>
    ''' Key filter that returns the key code unchanged for the digits 0 to 9, Backspace (8) and
    ''' Enter (13), and 0 for any other key. For example, '5' (53) returns 53, 'a' (97) returns 0,
    ''' and Backspace returns 8.
    ''' </summary>
    Public Function solo_numeros(ByVal Keyascii As Short) As Short
        If InStr("1234567890", Chr(Keyascii)) = 0 Then
            solo_numeros = 0
        Else
            solo_numeros = Keyascii
        End If

        ' Backspace and Enter are not in the digit string, so InStr gave 0 for them above. This
        ' Select puts their codes back so they are not blocked.
        Select Case Keyascii
            Case 8
                solo_numeros = Keyascii
            Case 13
                solo_numeros = Keyascii
        End Select


    End Function

    ''' <summary>
    ''' Any key that solo_numeros maps to 0 is swallowed by setting Handled, so typing can only add
    ''' digits. The handlers for the other three size boxes repeat this pattern.
    ''' </summary>
    Private Sub txtTamaMuestra1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTamaMuestra1.KeyPress
        Dim keyascii As Short = CShort(Asc(e.KeyChar))
        keyascii = solo_numeros(keyascii)
        If keyascii = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTamaMuestra2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTamaMuestra2.KeyPress
        Dim keyascii As Short = CShort(Asc(e.KeyChar))
        keyascii = solo_numeros(keyascii)

        If keyascii = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTamaMuestra3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTamaMuestra3.KeyPress
        Dim keyascii As Short = CShort(Asc(e.KeyChar))
        keyascii = solo_numeros(keyascii)

        If keyascii = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTamaMuestra4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTamaMuestra4.KeyPress
        Dim keyascii As Short = CShort(Asc(e.KeyChar))
        keyascii = solo_numeros(keyascii)

        If keyascii = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes, and puts an error icon on each failing box. The
    ''' checks do not stop at the first failure, so several icons can show at once, and a later
    ''' check can replace an earlier message on the same box. CInt on a digits-only string longer
    ''' than Integer allows throws, and the exception reaches the Catch in btGenerar_Click.
    ''' </summary>
    Private Function es_valido() As Boolean
        es_valido = True
        ErrorProvider1.SetError(txtTamaMuestra1, "")
        ErrorProvider1.SetError(txtTamaMuestra2, "")
        ErrorProvider1.SetError(txtTamaMuestra3, "")
        ErrorProvider1.SetError(txtTamaMuestra4, "")

        ' The first sample size is required whatever sample count is selected.
        If txtTamaMuestra1.Text = "" Then
            es_valido = False
            ErrorProvider1.SetError(txtTamaMuestra1, "Error: Inserte una cantidad")
        End If

        ' Each filled size must be strictly smaller than the population. With 10 items, 9 passes
        ' and 10 fails. A size of 0 passes and produces an empty sample. Boxes disabled by the
        ' sample count are still checked here if they still hold text.
        If txtTamaMuestra1.Text.Length > 0 Then
            If CInt(txtTamaMuestra1.Text) >= lstPoblacion.Items.Count Then
                es_valido = False
                ErrorProvider1.SetError(txtTamaMuestra1, "La muestra tiene que ser menor a la población")
            End If
        End If

        If txtTamaMuestra2.Text.Length > 0 Then
            If CInt(txtTamaMuestra2.Text) >= lstPoblacion.Items.Count Then
                es_valido = False
                ErrorProvider1.SetError(txtTamaMuestra2, "La muestra tiene que ser menor a la población")
            End If
        End If

        If txtTamaMuestra3.Text.Length > 0 Then
            If CInt(txtTamaMuestra3.Text) >= lstPoblacion.Items.Count Then
                es_valido = False
                ErrorProvider1.SetError(txtTamaMuestra3, "La muestra tiene que ser menor a la población")
            End If
        End If

        If txtTamaMuestra4.Text.Length > 0 Then
            If CInt(txtTamaMuestra4.Text) >= lstPoblacion.Items.Count Then
                es_valido = False
                ErrorProvider1.SetError(txtTamaMuestra4, "La muestra tiene que ser menor a la población")
            End If
        End If

        ' Flags a blank first box while any later box has a size. The trailing "= True" binds only
        ' to the last length test, which is already Boolean, so the result is the same.
        If (txtTamaMuestra1.Text.Length = 0) And ((txtTamaMuestra2.Text.Length > 0) Or (txtTamaMuestra3.Text.Length > 0) Or (txtTamaMuestra4.Text.Length > 0) = True) Then
            es_valido = False
            ErrorProvider1.SetError(txtTamaMuestra1, "Error: Inserte una cantidad")
        End If

        ' For 2, 3 or 4 samples the boxes must be filled in order. Each nested Else stops at the
        ' first blank box, so only that box gets the missing-size error. The items are exactly "1"
        ' to "4", so Contains works here as an equality test.
        If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("2") Then
            If txtTamaMuestra1.Text.Length <= 0 Then
                es_valido = False
                ErrorProvider1.SetError(txtTamaMuestra1, "Error: Inserte una cantidad")
            Else
                If txtTamaMuestra2.Text.Length <= 0 Then
                    es_valido = False
                    ErrorProvider1.SetError(txtTamaMuestra2, "Error: Inserte una cantidad")
                End If
            End If
        End If

        If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("3") Then
            If txtTamaMuestra1.Text.Length <= 0 Then
                es_valido = False
                ErrorProvider1.SetError(txtTamaMuestra1, "Error: Inserte una cantidad")
            Else
                If txtTamaMuestra2.Text.Length <= 0 Then
                    es_valido = False
                    ErrorProvider1.SetError(txtTamaMuestra2, "Error: Inserte una cantidad")
                Else
                    If txtTamaMuestra3.Text.Length <= 0 Then
                        es_valido = False
                        ErrorProvider1.SetError(txtTamaMuestra3, "Error: Inserte una cantidad")
                    End If
                End If
            End If
        End If

        If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("4") Then
            If txtTamaMuestra1.Text.Length <= 0 Then
                es_valido = False
                ErrorProvider1.SetError(txtTamaMuestra1, "Error: Inserte una cantidad")
            Else
                If txtTamaMuestra2.Text.Length <= 0 Then
                    es_valido = False
                    ErrorProvider1.SetError(txtTamaMuestra2, "Error: Inserte una cantidad")
                Else
                    If txtTamaMuestra3.Text.Length <= 0 Then
                        es_valido = False
                        ErrorProvider1.SetError(txtTamaMuestra3, "Error: Inserte una cantidad")
                    Else
                        If txtTamaMuestra4.Text.Length <= 0 Then
                            es_valido = False
                            ErrorProvider1.SetError(txtTamaMuestra4, "Error: Inserte una cantidad")
                        End If
                    End If
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns a whole number from Minimo to Maximo, each with the same chance. Rnd() lies in
    ''' [0, 1), so the product lies in [0, Maximo - Minimo + 1) and Int cuts it to one of the
    ''' Maximo - Minimo + 1 whole numbers. With Minimo 0 and Maximo 4, Rnd() = 0 gives 0 and
    ''' Rnd() = 0.9 gives 4. Randomize reseeds from the system timer on every call.
    ''' </summary>
    Private Function aleatorio(ByVal Minimo As Long, ByVal Maximo As Long) As Long
        Randomize()
        ' When Maximo equals Minimo - 1, as when the pool is empty, the factor is 0 and the result
        ' is Minimo. Callers must therefore make sure the pool has items before they index into
        ' it.
        aleatorio = CLng(Int((Maximo - Minimo + 1) * Rnd()) + Minimo)
    End Function

    ''' <summary>
    ''' Draws sample 1 without replacement. The population is copied into a working pool, and each
    ''' round picks a random index, adds a clone of that item to lstMuestra1, and removes it from
    ''' the pool.
    ''' </summary>
    Private Sub generar1_sin_reposicion()
        Dim N, numero As Integer
        ' datos is a ListView that is never shown and serves as a working copy from which items
        ' can be removed, so lstPoblacion itself is never changed.
        Dim datos As New ListView

        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            ' A clone is needed because a ListViewItem can belong to only one ListView at a time.
            ' Adding the original here would throw, since it is still in lstPoblacion.
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        numero = 0
        ' es_valido keeps the size below the population count, so the pool still holds at least
        ' two items at the last draw. For example, a population of 5 and a size of 4 draws from
        ' pools of 5, 4, 3 and then 2 items.
        For N = 0 To (CInt(txtTamaMuestra1.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
            ' Removing the drawn item keeps it from being picked again in this sample. Equal
            ' values stored as separate population items can still both appear.
            datos.Items.RemoveAt(numero)
        Next
        ' The working ListView is disposed once the sample is complete.
        datos.Dispose()
    End Sub

    ''' <summary>
    ''' Two samples without replacement. Each sample draws from its own fresh copy of the
    ''' population, so no item repeats within a sample, but the same item can appear in both sample
    ''' 1 and sample 2.
    ''' </summary>
    Private Sub generar2_sin_reposicion()
        Dim N, numero As Integer
        Dim datos As New ListView

        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        numero = 0
        For N = 0 To (CInt(txtTamaMuestra1.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()

        ' Rebuilds the pool from lstPoblacion so the items removed while drawing sample 1 are
        ' available again for sample 2.
        datos = New ListView
        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        For N = 0 To (CInt(txtTamaMuestra2.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra2.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()
    End Sub

    ''' <summary>
    ''' Same scheme as generar2_sin_reposicion, extended to a third sample, with a fresh pool built
    ''' for each sample.
    ''' </summary>
    Private Sub generar3_sin_reposicion()
        Dim N, numero As Integer
        Dim datos As New ListView

        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        numero = 0
        For N = 0 To (CInt(txtTamaMuestra1.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()

        datos = New ListView
        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        For N = 0 To (CInt(txtTamaMuestra2.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra2.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()

        datos = New ListView
        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        For N = 0 To (CInt(txtTamaMuestra3.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra3.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()

    End Sub

    ''' <summary>
    ''' Same scheme as generar3_sin_reposicion, extended to a fourth sample, with four independent
    ''' pools.
    ''' </summary>
    Private Sub generar4_sin_reposicion()
        Dim N, numero As Integer
        Dim datos As New ListView

        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        numero = 0
        For N = 0 To (CInt(txtTamaMuestra1.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()

        datos = New ListView
        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        For N = 0 To (CInt(txtTamaMuestra2.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra2.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()

        datos = New ListView
        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        For N = 0 To (CInt(txtTamaMuestra3.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra3.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()

        datos = New ListView
        datos.Items.Clear()
        For N = 0 To lstPoblacion.Items.Count - 1
            Dim objDato As New ListViewItem
            objDato = CType(lstPoblacion.Items(N).Clone, ListViewItem)
            datos.Items.Add(objDato)
        Next
        For N = 0 To (CInt(txtTamaMuestra4.Text) - 1)
            Dim objDato As New ListViewItem
            numero = aleatorio(0, datos.Items.Count - 1)
            objDato = CType(datos.Items(numero).Clone, ListViewItem)
            lstMuestra4.Items.Add(objDato)
            datos.Items.RemoveAt(numero)
        Next
        datos.Dispose()
    End Sub

    ''' <summary>
    ''' Draws sample 1 with replacement. Every draw picks a random index across all of lstPoblacion
    ''' and nothing is removed, so the same item can appear more than once. For example, size 3 over
    ''' the values [4, 7] can give 7, 7, 4.
    ''' </summary>
    Private Sub generar1_con_reposicion()
        Dim numero As Integer = 0
        For i As Integer = 0 To CInt(txtTamaMuestra1.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
        Next
    End Sub

    ''' <summary>
    ''' Two samples with replacement, each filled by independent draws over the whole population.
    ''' </summary>
    Private Sub generar2_con_reposicion()
        Dim numero As Integer = 0
        For i As Integer = 0 To CInt(txtTamaMuestra1.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
        Next
        For i As Integer = 0 To CInt(txtTamaMuestra2.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra2.Items.Add(objDato)
        Next
    End Sub

    ''' <summary>
    ''' Three samples with replacement, each filled by independent draws over the whole population.
    ''' </summary>
    Private Sub generar3_con_reposicion()
        Dim numero As Integer = 0
        For i As Integer = 0 To CInt(txtTamaMuestra1.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
        Next
        For i As Integer = 0 To CInt(txtTamaMuestra2.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra2.Items.Add(objDato)
        Next
        For i As Integer = 0 To CInt(txtTamaMuestra3.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra3.Items.Add(objDato)
        Next
    End Sub

    ''' <summary>
    ''' Four samples with replacement, each filled by independent draws over the whole population.
    ''' </summary>
    Private Sub generar4_con_reposicion()
        Dim numero As Integer = 0
        For i As Integer = 0 To CInt(txtTamaMuestra1.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra1.Items.Add(objDato)
        Next
        For i As Integer = 0 To CInt(txtTamaMuestra2.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra2.Items.Add(objDato)
        Next
        For i As Integer = 0 To CInt(txtTamaMuestra3.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra3.Items.Add(objDato)
        Next
        For i As Integer = 0 To CInt(txtTamaMuestra4.Text) - 1
            Dim objDato As New ListViewItem
            numero = aleatorio(0, lstPoblacion.Items.Count - 1)
            objDato = CType(lstPoblacion.Items(numero).Clone, ListViewItem)
            lstMuestra4.Items.Add(objDato)
        Next
    End Sub

    ''' <summary>
    ''' Generation entry point: validate, optionally clear old samples, dispatch on replacement mode
    ''' and sample count, then report completion.
    ''' </summary>
    Private Sub btGenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGenerar.Click
        Try
            ' With an empty population the click does nothing and shows no message, and es_valido
            ' is not run.
            If lstPoblacion.Items.Count > 0 Then
                If es_valido() Then
                    Dim siguiente As Boolean = True

                    ' The generators append to the sample lists, so existing samples are cleared
                    ' first, and only after the user confirms. Answering No skips generation
                    ' entirely.
                    If (lstMuestra1.Items.Count > 0) Or (lstMuestra2.Items.Count > 0) Or (lstMuestra3.Items.Count > 0) Or (lstMuestra4.Items.Count > 0) Then
                        If MsgBox("Se borrarán todas las muestras actuales." & Chr(13) & "¿Continuar?", MsgBoxStyle.YesNo, "Información") = vbYes Then
                            lstMuestra1.Items.Clear()
                            lstMuestra2.Items.Clear()
                            lstMuestra3.Items.Clear()
                            lstMuestra4.Items.Clear()
                            siguiente = True
                        Else
                            siguiente = False
                        End If
                    End If

                    If siguiente Then
                        ' The items are "Si" and "No", and "Si" selects the with-replacement
                        ' routines. The nested tests then pick the routine that fills as many
                        ' lists as the selected sample count.
                        If cbTipoMuestreo.Items.Item(cbTipoMuestreo.SelectedIndex).ToString.Contains("Si") Then
                            'Si reposicion
                            If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("1") Then
                                generar1_con_reposicion()
                            Else
                                If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("2") Then
                                    generar2_con_reposicion()
                                Else
                                    If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("3") Then
                                        generar3_con_reposicion()
                                    Else
                                        If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("4") Then
                                            generar4_con_reposicion()
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            'sin reposición
                            If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("1") Then
                                generar1_sin_reposicion()
                            Else
                                If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("2") Then
                                    generar2_sin_reposicion()
                                Else
                                    If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("3") Then
                                        generar3_sin_reposicion()
                                    Else
                                        If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("4") Then
                                            generar4_sin_reposicion()
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ' Shown only when generation finishes without an exception.
                        MsgBox("Generación de muestras terminada.", MsgBoxStyle.Information, "Información")
                    End If
                End If

            End If
        Catch ex As Exception
            ' Any exception from validation or drawing ends up here. Items already added to the
            ' sample lists before the failure stay in them.
            MsgBox("Error: Se ha producido un error al generar las muestras.", MsgBoxStyle.Information, "Información")
        End Try

    End Sub

    ''' <summary>
    ''' Asks for a .xls or .xlsx file, splits its full path into a folder and a file name, then
    ''' passes both to leerExcel.
    ''' </summary>
    Private Sub btImportarPoblacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImportarPoblacion.Click
        Try
            Dim direccion As String = ""
            Dim archivo As String = ""
            OpenFileDialog1.Title = "Importar datos desde un libro de Microsoft Excel"
            OpenFileDialog1.Filter = "Libro de Excel 97-2003 (*.xls)|*.xls|Libro de Excel 2007 (*.xlsx)|*.xlsx"
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                Dim auxiliar As String = ""
                ' Reversing the path puts the file name first, so the first piece after splitting
                ' on the directory separator is the reversed file name.
                auxiliar = Reverse(OpenFileDialog1.FileName)
                Dim datos() As String = auxiliar.Split(IO.Path.DirectorySeparatorChar)

                ' Drops the file name and its preceding separator. For "C:\datos\libro.xls" (18
                ' characters), datos(0) is "slx.orbil" (9 characters), so the substring takes 18 -
                ' 9 - 1 = 8 characters, "C:\datos". The separator is added back below to give
                ' "C:\datos\" and "libro.xls".
                direccion = OpenFileDialog1.FileName.Substring(0, OpenFileDialog1.FileName.Length - datos(0).Length - 1)
                archivo = Reverse(datos(0))
                direccion = direccion & IO.Path.DirectorySeparatorChar

                ' New values are appended to whatever population is already in the list, which is
                ' not cleared first.
                leerExcel(direccion, archivo)
                txtCantidad.Text = lstPoblacion.Items.Count
                MsgBox("Se ha terminado de importar los datos.", MsgBoxStyle.OkOnly, "Información")
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al importar los datos. Puede que los datos del excel no estén correctamente.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the string with its characters in reverse order. A string of 0 or 1 characters is
    ''' returned unchanged.
    ''' </summary>
    Private Function Reverse(ByVal value As String) As String
        If value.Length > 1 Then
            Dim sb As New System.Text.StringBuilder()
            Dim i As Integer
            For i = value.Length - 1 To 0 Step -1
                sb.Append(value(i))
            Next
            Return sb.ToString
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' Opens the workbook through late-bound COM automation and appends each value in column A,
    ''' starting at row 1, to lstPoblacion as a new item. The folder and the file name come in
    ''' separately because the workbook is later looked up by file name alone.
    ''' </summary>
    Public Sub leerExcel(ByVal direccion As String, ByVal archivo As String)
        Dim celda As Integer
        Dim fin As Boolean = False
        Dim dato As Double

        Dim xlApp, xlLibro As Object
        xlApp = CreateObject("Excel.Application") ' Creamos el objeto con la referencia a Excel
        ' If the file cannot be opened, Excel is told to quit and the exception reaches
        ' btImportarPoblacion_Click; nothing is added.
        abrir_libro(xlApp, direccion & archivo)  ' Abrimos el libro
        ' Workbooks(archivo) finds the opened workbook by its file name, not its full path, and
        ' activating it makes the Range calls below read its active sheet.
        xlLibro = xlApp.Workbooks(archivo)
        xlLibro.activate
        celda = 1 'celda por donde empezará a leer

        ' The loop ends at the first empty cell. A blank cell whose Value is Nothing makes
        ' ToString throw, and the Catch then ends the loop as well.
        While (Not fin)
            Try
                If xlApp.Range(("a" & celda)).Value.ToString.Trim = "" Then
                    fin = True
                Else
                    ' Assigning to a Double converts the cell. Text that is not a number throws
                    ' and ends the read, so the population stops at the first non-numeric cell.
                    ' CStr then formats the number with the current culture, so 2.5 may appear as
                    ' "2,5".
                    dato = xlApp.Range(("a" & celda)).Value

                    Dim objetoDato As New ListViewItem(CStr(dato))
                    lstPoblacion.Items.Add(objetoDato)
                End If
                celda = celda + 1
            Catch ex As Exception
                fin = True
            End Try
        End While

        ' Workbooks.close closes every workbook open in this Excel instance, and Quit ends it.
        ' Errors while closing are ignored, and the values already read stay in lstPoblacion.
        Try
            xlApp.Workbooks.close
            xlApp.Quit()
            xlApp = Nothing
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btAddPoblacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddPoblacion.Click
        ' Opens addPoblacion modally, then refreshes the count in case that dialog changed the
        ' population.
        addPoblacion.ShowDialog()
        txtCantidad.Text = lstPoblacion.Items.Count
    End Sub

    ''' <summary>
    ''' Double-clicking passes the index and text of the first selected item to the default instance
    ''' of ModificarDatoPoblacion, then shows it modally. With nothing selected, SelectedIndices(0)
    ''' throws and the error message is shown. The count is not refreshed afterwards.
    ''' </summary>
    Private Sub lstPoblacion_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPoblacion.DoubleClick
        Dim posicion As Integer = -1

        Try
            posicion = lstPoblacion.SelectedIndices(0)

            If posicion >= 0 Then
                ModificarDatoPoblacion.posicion = posicion
                ModificarDatoPoblacion.txtPoblacion.Text = lstPoblacion.Items(posicion).SubItems(0).Text
                ModificarDatoPoblacion.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("Error al intentar modificar el dato.", MsgBoxStyle.Information, "Información")
        End Try

    End Sub

    Private Sub lstPoblacion_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstPoblacion.MouseUp
        Try
            ' The menu is attached to the list only when a right mouse button is released, and it
            ' stays attached from then on.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                lstPoblacion.ContextMenuStrip = menuRaton
            End If
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the first selected population item and updates the count. With nothing selected, the
    ''' first Try yields -1 and nothing happens, with no message.
    ''' </summary>
    Private Sub menuRaton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuRaton.Click
        Dim posicion As Integer = -1

        Try
            posicion = lstPoblacion.SelectedIndices(0)
        Catch ex As Exception
            posicion = -1
        End Try

        Try
            If posicion >= 0 Then
                lstPoblacion.Items.RemoveAt(posicion)
                txtCantidad.Text = lstPoblacion.Items.Count
            End If
        Catch ex As Exception
            MsgBox("No se ha podido eliminar el dato de la población.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the whole form: empties the four size boxes, all sample lists and the population. It
    ''' sets the replacement choice to index 0 ("Si") and the sample count to 1, and a change of
    ''' sample count re-runs the enabling handler.
    ''' </summary>
    Private Sub btLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLimpiar.Click
        Try
            txtTamaMuestra1.Text = ""
            txtTamaMuestra2.Text = ""
            txtTamaMuestra3.Text = ""
            txtTamaMuestra4.Text = ""
            cbTipoMuestreo.SelectedIndex = 0
            cbNumeroMuestras.SelectedIndex = 0
            lstMuestra1.Items.Clear()
            lstMuestra2.Items.Clear()
            lstMuestra3.Items.Clear()
            lstMuestra4.Items.Clear()
            lstPoblacion.Items.Clear()
            txtCantidad.Text = 0
        Catch ex As Exception
            MsgBox("No se ha podido limpiar todo.", MsgBoxStyle.Information, "Información")
        End Try

    End Sub

    ''' <summary>
    ''' Clears sample 1 at once, without the confirmation that pbLimpiar1 asks for. The next three
    ''' handlers do the same for samples 2 to 4.
    ''' </summary>
    Private Sub btLista1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLista1.Click
        If lstMuestra1.Items.Count > 0 Then
            lstMuestra1.Items.Clear()
        End If
    End Sub

    Private Sub btLista2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLista2.Click
        If lstMuestra2.Items.Count > 0 Then
            lstMuestra2.Items.Clear()
        End If
    End Sub

    Private Sub btLista3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLista3.Click
        If lstMuestra3.Items.Count > 0 Then
            lstMuestra3.Items.Clear()
        End If
    End Sub

    Private Sub btLista4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLista4.Click
        If lstMuestra4.Items.Count > 0 Then
            lstMuestra4.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Enables the first N size boxes and their labels for the selected count N and disables the
    ''' rest. Disabled boxes keep their text, which es_valido still checks.
    ''' </summary>
    Private Sub cbNumeroMuestras_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNumeroMuestras.SelectedIndexChanged
        If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("1") Then
            lbMuestra1.Enabled = True
            txtTamaMuestra1.Enabled = True
            lbMuestra2.Enabled = False
            txtTamaMuestra2.Enabled = False
            lbMuestra3.Enabled = False
            txtTamaMuestra3.Enabled = False
            lbMuestra4.Enabled = False
            txtTamaMuestra4.Enabled = False
        Else
            If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("2") Then
                lbMuestra1.Enabled = True
                txtTamaMuestra1.Enabled = True
                lbMuestra2.Enabled = True
                txtTamaMuestra2.Enabled = True
                lbMuestra3.Enabled = False
                txtTamaMuestra3.Enabled = False
                lbMuestra4.Enabled = False
                txtTamaMuestra4.Enabled = False
            Else
                If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("3") Then
                    lbMuestra1.Enabled = True
                    txtTamaMuestra1.Enabled = True
                    lbMuestra2.Enabled = True
                    txtTamaMuestra2.Enabled = True
                    lbMuestra3.Enabled = True
                    txtTamaMuestra3.Enabled = True
                    lbMuestra4.Enabled = False
                    txtTamaMuestra4.Enabled = False
                Else
                    If cbNumeroMuestras.Items.Item(cbNumeroMuestras.SelectedIndex).ToString.Contains("4") Then
                        lbMuestra1.Enabled = True
                        txtTamaMuestra1.Enabled = True
                        lbMuestra2.Enabled = True
                        txtTamaMuestra2.Enabled = True
                        lbMuestra3.Enabled = True
                        txtTamaMuestra3.Enabled = True
                        lbMuestra4.Enabled = True
                        txtTamaMuestra4.Enabled = True
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation before emptying sample 1, and any exception is ignored. The handlers
    ''' for samples 2 to 4 follow the same pattern.
    ''' </summary>
    Private Sub pbLimpiar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLimpiar1.Click
        Try
            If lstMuestra1.Items.Count > 0 Then
                If MsgBox("Se va a perder la muestra, ¿Continuar?", MsgBoxStyle.YesNo, "Atención") = vbYes Then
                    lstMuestra1.Items.Clear()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pbLimpiar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLimpiar2.Click
        Try
            If lstMuestra2.Items.Count > 0 Then
                If MsgBox("Se va a perder la muestra, ¿Continuar?", MsgBoxStyle.YesNo, "Atención") = vbYes Then
                    lstMuestra2.Items.Clear()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pbLimpiar3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLimpiar3.Click
        Try
            If lstMuestra3.Items.Count > 0 Then
                If MsgBox("Se va a perder la muestra, ¿Continuar?", MsgBoxStyle.YesNo, "Atención") = vbYes Then
                    lstMuestra3.Items.Clear()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub pbLimpiar4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLimpiar4.Click
        Try
            If lstMuestra4.Items.Count > 0 Then
                If MsgBox("Se va a perder la muestra, ¿Continuar?", MsgBoxStyle.YesNo, "Atención") = vbYes Then
                    lstMuestra4.Items.Clear()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Empties the population after confirmation and refreshes the count. Existing samples are left
    ''' in place.
    ''' </summary>
    Private Sub pbLimpiar0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLimpiar0.Click
        Try
            If lstPoblacion.Items.Count > 0 Then
                If MsgBox("Se va a perder la población, ¿Continuar?", MsgBoxStyle.YesNo, "Atención") = vbYes Then
                    lstPoblacion.Items.Clear()
                    txtCantidad.Text = lstPoblacion.Items.Count
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
