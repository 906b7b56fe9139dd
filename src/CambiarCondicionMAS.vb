''' <summary>
''' Dialog that takes a numeric threshold and one of five comparisons, then flags every row of the
''' owner window's sample list with 1 if its value meets the comparison and 0 otherwise. On Accept,
''' the input is validated first. Each row is then rebuilt and the owner's rule label is updated.
''' Finally the owner's condition flag is set and its calculations are rerun. The ventana field must
''' be assigned before Accept is pressed.
''' </summary>
Public Class CambiarCondicionMAS
    ''' <summary>
    ''' Owner window whose lstMuestras, lbRegla, lbCondicionModificada, condicion and
    ''' realizar_calculos are all used by Accept.
    ''' </summary>
    Public ventana As AleatorioSimpleCuantitativoCondicion

    ''' <summary>
    ''' Each load resets the dialog to "greater than" with an empty number box and puts the focus on
    ''' that box.
    ''' </summary>
    Private Sub CambiarReglaMAS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rdMayor.Checked = True
        txtNumero.Text = ""
        Me.ActiveControl = txtNumero
    End Sub

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Me.Close()
    End Sub

    Private Sub txtNumero_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumero.KeyPress

    End Sub

    ''' <summary>
    ''' Reports False and shows the error icon when the text is blank or CDbl cannot convert it. A
    ''' blank entry fails both checks but shows the same message.
    ''' </summary>
    Private Function es_valido() As Boolean
        Dim valido As Boolean = True
        ErrorProvider1.SetError(txtNumero, "")

        If txtNumero.Text.Trim = "" Then
            valido = False
            ErrorProvider1.SetError(txtNumero, "Error: Dato incorrecto")
        End If

        Try
            Dim numero As Double
            numero = CDbl(txtNumero.Text)
        Catch ex As Exception
            valido = False
            ErrorProvider1.SetError(txtNumero, "Error: Dato incorrecto")
        End Try

        Return valido
    End Function

    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        If es_valido() = False Then Exit Sub

        For i As Integer = 0 To ventana.lstMuestras.Items.Count - 1
            Try
                Dim item As ListViewItem
                ' The rebuilt row keeps only the sample value from column 0, so any earlier flag
                ' or other columns are dropped before the new flag is added.
                item = New ListViewItem(ventana.lstMuestras.Items(i).SubItems(0).Text)

                With item

                    If rdMayor.Checked = True Then
                        ' For example, a sample of 5 with a threshold of 3 gets flag 1; a sample
                        ' of 3 gets 0.
                        If CType(ventana.lstMuestras.Items(i).SubItems(0).Text, Double) > CType(txtNumero.Text, Double) Then
                            .SubItems.Add(1)
                        Else
                            .SubItems.Add(0)
                        End If
                        ' This is set once per row with identical text, so an empty list leaves
                        ' the label unchanged.
                        ventana.lbRegla.Text = "Condición seleccionada : Mayores que " & txtNumero.Text
                    ElseIf rdMayorIgual.Checked = True Then
                        If CType(ventana.lstMuestras.Items(i).SubItems(0).Text, Double) >= CType(txtNumero.Text, Double) Then
                            .SubItems.Add(1)
                        Else
                            .SubItems.Add(0)
                        End If
                        ventana.lbRegla.Text = "Condición seleccionada : Mayores e iguales que " & txtNumero.Text
                    ElseIf rdMenor.Checked = True Then
                        If CType(ventana.lstMuestras.Items(i).SubItems(0).Text, Double) < CType(txtNumero.Text, Double) Then
                            .SubItems.Add(1)
                        Else
                            .SubItems.Add(0)
                        End If
                        ventana.lbRegla.Text = "Condición seleccionada : Menores que " & txtNumero.Text
                    ElseIf rdMenorIgual.Checked = True Then
                        If CType(ventana.lstMuestras.Items(i).SubItems(0).Text, Double) <= CType(txtNumero.Text, Double) Then
                            .SubItems.Add(1)
                        Else
                            .SubItems.Add(0)
                        End If
                        ventana.lbRegla.Text = "Condición seleccionada : Menores e iguales que " & txtNumero.Text
                    ElseIf rdIgual.Checked = True Then
                        If CType(ventana.lstMuestras.Items(i).SubItems(0).Text, Double) = CType(txtNumero.Text, Double) Then
                            .SubItems.Add(1)
                        Else
                            .SubItems.Add(0)
                        End If
                        ventana.lbRegla.Text = "Condición seleccionada : Iguales que " & txtNumero.Text
                    End If

                End With

                ' A row whose value fails conversion throws before this line and keeps its old
                ' contents.
                ventana.lstMuestras.Items(i) = item

            Catch ex As Exception

            End Try
        Next

        ventana.lbCondicionModificada.Visible = False
        ' The flag is raised before recalculation, presumably so realizar_calculos uses the new
        ' 1/0 column.
        ventana.condicion = True
        ventana.realizar_calculos()

        Me.Close()

    End Sub


End Class
