''' <summary>
''' Edits row posicion of ventana.lstMuestras: its value and its 0/1 condition, which the user
''' chooses unless a condition rule is set; under a rule the mark follows the rule.
''' The caller sets every public field and the boxes before showing it.
''' </summary>
Public Class ModificarDatoCuantitativoCondicion
    Public ventana As AleatorioSimpleCuantitativoCondicion
    Public posicion As Integer
    Public modificar_condicion As Boolean

    Private Sub ModificarDatoCuantitativoCondicion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider1.SetError(txtMuestra, "")
        ' While a rule sets the conditions, the user may not choose the 0/1 mark.
        gbCondicion.Enabled = modificar_condicion
        ActiveControl = txtMuestra
    End Sub

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Me.Close()
    End Sub

    Private Function es_valido() As Boolean
        Dim dato As Double
        ErrorProvider1.SetError(txtMuestra, "")
        If txtMuestra.Text.Trim = "" OrElse Not Double.TryParse(txtMuestra.Text, dato) Then
            ErrorProvider1.SetError(txtMuestra, "Error: Dato incorrecto")
            Return False
        End If
        Return True
    End Function

    Private Sub btGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuardar.Click
        If es_valido() Then
            Dim condicion As String = ventana.lstMuestras.Items(posicion).SubItems(1).Text
            If modificar_condicion Then
                If rd1.Checked Then condicion = "1" Else condicion = "0"
            Else
                ' The mark that ConfigMuestASCuanCon gives a value added under the same rule.
                Dim dato As Double = CDbl(txtMuestra.Text), limite As Double = ventana.condicionNumero
                Select Case ventana.condicionSentido
                    Case "Igual" : condicion = If(dato = limite, "1", "0")
                    Case "Mayor" : condicion = If(dato > limite, "1", "0")
                    Case "Mayor e igual" : condicion = If(dato >= limite, "1", "0")
                    Case "Menor" : condicion = If(dato < limite, "1", "0")
                    Case "Menor e igual" : condicion = If(dato <= limite, "1", "0")
                End Select
            End If
            Dim lst As New ListViewItem(CStr(CDbl(txtMuestra.Text)))
            lst.SubItems.Add(condicion)
            ventana.lstMuestras.Items(posicion) = lst
            ventana.condicion = ventana.validez_condicion()
            ventana.realizar_calculos()
            Me.Close()
        End If
    End Sub
End Class
