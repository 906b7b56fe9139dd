''' <summary>
''' Dialog that validates one number, appends it to the parent window's single-column sample list
''' and closes; the parent recalculates from the FormClosing handler, whether or not a value was
''' added.
''' </summary>
Public Class addAleatorioSimpleCuantitativoNoCondicion
    Public ventana As AleatorioSimpleCuantitativoNoCondicion
    ''' <summary>
    ''' Rejects blank text and anything CDbl cannot convert under the current culture, flagging the
    ''' box.
    ''' </summary>
    Private Function es_valido() As Boolean
        Dim valido As Boolean = True
        ErrorProvider1.SetError(txtMuestra, "")
        If txtMuestra.Text.Trim = "" Then
            valido = False
            ErrorProvider1.SetError(txtMuestra, "Error: Dato incorrecto")
        End If
        Try
            Dim a As Double = CDbl(txtMuestra.Text)
        Catch ex As Exception
            valido = False
            ErrorProvider1.SetError(txtMuestra, "Error: Dato incorrecto")
        End Try
        Return valido
    End Function

    Private Sub addAleatorioSimpleCuantitativoNoCondicion_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ventana.realizar_calculos()
    End Sub

    Private Sub addAleatorioSimpleCuantitativoNoCondicion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider1.SetError(txtMuestra, "")
        txtMuestra.Text = ""
        Me.ActiveControl = txtMuestra
    End Sub

    Private Sub btAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAñadir.Click
        If es_valido() Then
            ' Stores the text as typed, untrimmed, rather than the converted Double.
            Dim lstm As New ListViewItem(txtMuestra.Text)
            ventana.lstMuestras.Items.Add(lstm)
            ' Closing triggers the recalculation in the FormClosing handler.
            Me.Close()
        End If
    End Sub
End Class
