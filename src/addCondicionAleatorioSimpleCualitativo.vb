''' <summary>
''' Dialog for adding one binary observation, 0 or 1, to the parent window's sample list. Load
''' preselects the 0 button so a choice is set from the start; pressing the 0 or 1 key switches the
''' choice, and the same key handling sits on the form, both radio buttons and the add button so it
''' works wherever focus is. Adding appends the chosen digit, recalculates the parent and closes.
''' </summary>
Public Class addCondicionAleatorioSimpleCualitativo
    Public ventana As AleatorioSimpleCualitativo

    Private Sub addCondicionAleatorioSimpleCualitativo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = "0" Then
            rd0.Checked = True
        ElseIf e.KeyChar = "1" Then
            rd1.Checked = True
        End If
    End Sub

    Private Sub addCondicionAleatorioSimpleCualitativo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rd0.Checked = True
        Me.ActiveControl = rd0
        rd0.Focus()
    End Sub

    Private Sub btAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAñadir.Click
        If rd0.Checked Then
            Dim lstm As New ListViewItem("0")
            ventana.lstMuestras.Items.Add(lstm)
        ElseIf rd1.Checked Then
            Dim lstm As New ListViewItem("1")
            ventana.lstMuestras.Items.Add(lstm)
        End If
        ' Recalculation happens only here; this dialog has no FormClosing handler, so closing
        ' without adding leaves the parent's results as they were.
        ventana.realizar_calculos()
        Me.Close()
    End Sub

    Private Sub rd0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rd0.KeyPress
        If e.KeyChar = "0" Then
            rd0.Checked = True
        ElseIf e.KeyChar = "1" Then
            rd1.Checked = True
        End If
    End Sub

    Private Sub rd1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rd1.KeyPress
        If e.KeyChar = "0" Then
            rd0.Checked = True
        ElseIf e.KeyChar = "1" Then
            rd1.Checked = True
        End If
    End Sub

    Private Sub btAñadir_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles btAñadir.KeyPress
        If e.KeyChar = "0" Then
            rd0.Checked = True
        ElseIf e.KeyChar = "1" Then
            rd1.Checked = True
        End If
    End Sub
End Class
