''' <summary>
''' Adds one typed value to GenerarMuestra's population, as ModificarDatoPoblacion edits one.
''' </summary>
Public Class addPoblacion

    ''' <summary>
    ''' Clears any earlier error mark and typed text, then focuses the box.
    ''' </summary>
    Private Sub addPoblacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider1.SetError(txtPoblacion, "")
        txtPoblacion.Text = ""
        ActiveControl = txtPoblacion
    End Sub

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Close()
    End Sub

    Private Function es_valido() As Boolean
        Dim dato As Double
        ErrorProvider1.SetError(txtPoblacion, "")
        ' Blank text, or text that Double.TryParse rejects, such as a lone "-" or ",", is marked
        ' and refused.
        If txtPoblacion.Text.Trim = "" OrElse Not Double.TryParse(txtPoblacion.Text, dato) Then
            ErrorProvider1.SetError(txtPoblacion, "Error: Dato incorrecto")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' On invalid input the dialog stays open with the error mark, so the user can correct it.
    ''' </summary>
    Private Sub btAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAñadir.Click
        If es_valido() Then
            ' One column holding the text as typed.
            GenerarMuestra.lstPoblacion.Items.Add(New ListViewItem(txtPoblacion.Text))
            Close()
        End If
    End Sub

    Private Sub txtPoblacion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPoblacion.KeyPress
        ' Only digits, comma, minus and backspace get through; other keys are blanked. Pasted text
        ' skips this filter, so es_valido still checks it.
        If InStr(1, "0123456789,-" & Chr(8), CStr(e.KeyChar)) = 0 Then e.KeyChar = ""
    End Sub
End Class
