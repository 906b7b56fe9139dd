''' <summary>
''' Dialog that picks a 0 or 1 condition, by radio button or by typing the digit, and writes it into
''' the owning window's lstMuestras list. The first row that has a subpopulation value but no
''' numeric condition gets this condition; if there is no such row, a new row with an empty
''' subpopulation is added. After writing, the owning window is revalidated and recalculated, and
''' then the dialog closes.
''' </summary>
Public Class addCondicionAleatorioSimple

    ''' <summary>
    ''' Must be set by the caller before the add button is clicked; otherwise the first access
    ''' throws and only the error message box appears.
    ''' </summary>
    Public ventana As AleatorioSimpleCuantitativoCondicion

    Private Sub addCondicionAleatorioSimple_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' ChrW(48) and ChrW(49) are the characters "0" and "1", so typing a digit selects the
        ' matching option.
        If (e.KeyChar = ChrW(48)) Then
            rd0.Checked = True
        ElseIf (e.KeyChar = ChrW(49)) Then
            rd1.Checked = True
        End If
    End Sub

    Private Sub addCondicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaulting to 0 means one option is always checked, so valor_condicion never stays at
        ' -1.
        rd0.Checked = True
        Me.ActiveControl = rd0
        rd0.Focus()
    End Sub

    Private Sub btAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAñadir.Click
        Try
            Dim valor_subPoblacion As Double = -1
            Dim valor_condicion As Double = -1
            Dim lugar_valor_subPoblacion As Integer = -1
            Dim encontrado As Boolean = False
            Dim nohay As Boolean = False

            If ventana.lstMuestras.Items.Count > 0 Then
                'Buscamos si hay ya un subpoblación vacia
                Dim numero As Double

                For i As Integer = 0 To ventana.lstMuestras.Items.Count - 1 Step 1
                    Try
                        ' This throws when the second column is non-numeric, such as "", or when
                        ' the row has no second subitem. Both cases mark the row as lacking a
                        ' condition.
                        numero = ventana.lstMuestras.Items.Item(i).SubItems(1).Text 'Buscamos si es un numero
                        nohay = False
                    Catch ex As Exception
                        nohay = True
                    End Try

                    If (ventana.lstMuestras.Items.Item(i).SubItems(0).Text <> "") And (nohay = True) Then
                        ' Only the first qualifying row is kept. For example, rows ("3",""),
                        ' ("5","") give lugar_valor_subPoblacion = 0.
                        If (encontrado = False) Then
                            lugar_valor_subPoblacion = i
                            valor_subPoblacion = ventana.lstMuestras.Items.Item(i).SubItems(0).Text
                            encontrado = True
                        End If
                    End If
                Next
            End If

            If rd0.Checked = True Then
                valor_condicion = 0
            ElseIf rd1.Checked = True Then
                valor_condicion = 1
            End If


            'Añadimos la condicion
            If (encontrado = True) Then
                Dim lvi As ListViewItem = New ListViewItem(CStr(valor_subPoblacion))
                lvi.SubItems.Add(CStr(valor_condicion))
                ' The whole item is replaced, so any subitems beyond the second are dropped.
                ventana.lstMuestras.Items(lugar_valor_subPoblacion) = lvi
            Else
                Dim lvi As ListViewItem = New ListViewItem("")
                lvi.SubItems.Add(CStr(valor_condicion))
                ventana.lstMuestras.Items.Add(lvi)
            End If

            ventana.lbCondicionModificada.Visible = True
            ' The condition is revalidated before realizar_calculos so the recalculation sees the
            ' updated state.
            ventana.condicion = ventana.validez_condicion()
            ventana.realizar_calculos()

            ' The dialog closes only on success; after any exception it stays open.
            Me.Close()
        Catch ex As Exception
            MsgBox("No se ha podido insertar la condición.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    Private Sub rd0_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rd0.KeyPress
        If (e.KeyChar = ChrW(48)) Then
            rd0.Checked = True
        ElseIf (e.KeyChar = ChrW(49)) Then
            rd1.Checked = True
        End If
    End Sub

    Private Sub rd1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rd1.KeyPress
        If (e.KeyChar = ChrW(48)) Then
            rd0.Checked = True
        ElseIf (e.KeyChar = ChrW(49)) Then
            rd1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The same digit keys work while the button has focus.
    ''' </summary>
    Private Sub btAñadir_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btAñadir.KeyPress
        If (e.KeyChar = ChrW(48)) Then
            rd0.Checked = True
        ElseIf (e.KeyChar = ChrW(49)) Then
            rd1.Checked = True
        End If
    End Sub
End Class
