''' <summary>
''' A form that only closes itself when btAceptar is clicked.
''' </summary>
Public Class Licencia

    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        Me.Close()
    End Sub
End Class
