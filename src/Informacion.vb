''' <summary>
''' Shows an information window that stays above other windows, with the accept button focused, and
''' closes on accept.
''' </summary>
Public Class Informacion

    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        Me.Close()
    End Sub

    Private Sub Informacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.ActiveControl = btAceptar
    End Sub
End Class
