''' <summary>
''' Edits one entry of GenerarMuestra's population list: the caller sets posicion, and saving checks
''' that the text parses as a number, then replaces that list item and closes.
''' </summary>
Public Class ModificarDatoPoblacion
    ''' <summary>
    ''' Index of the lstPoblacion item to replace; an out-of-range value makes the assignment in
    ''' btGuardar_Click throw.
    ''' </summary>
    Public posicion As Integer

    Private Sub ModificarDatoPoblacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider1.SetError(txtPoblacion, "")
        ActiveControl = txtPoblacion
    End Sub

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Close()
    End Sub
    Private Function es_valido() As Boolean
        Dim resp As Boolean = True

        ErrorProvider1.SetError(txtPoblacion, "")

        If txtPoblacion.Text.Trim = "" Then
            resp = False
            ErrorProvider1.SetError(txtPoblacion, "Error: Dato incorrecto")
        End If

        ' Empty text also fails CDbl, so both checks leave the same error message.
        Try
            Dim datos As Double
            datos = CDbl(txtPoblacion.Text)
        Catch ex As Exception
            resp = False
            ErrorProvider1.SetError(txtPoblacion, "Error: Dato incorrecto")
        End Try

        Return resp
    End Function

    Private Sub btGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuardar.Click
        If es_valido() Then
            Dim i = New ListViewItem(txtPoblacion.Text)
            GenerarMuestra.lstPoblacion.Items.Item(posicion) = i
            Close()
        End If
    End Sub

    Private Sub txtPoblacion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPoblacion.KeyPress
        ' Only digits, comma, minus and backspace get through; other keys are blanked, while
        ' pasted text is left to es_valido.
        If InStr(1, "0123456789,-" & Chr(8), CStr(e.KeyChar)) = 0 Then
            e.KeyChar = ""
        End If
    End Sub
End Class
