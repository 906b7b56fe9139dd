''' <summary>
''' Overwrites one row of a caller's list with a 0 or 1 value. The caller must set ventana and
''' posicion before the form is used. Saving writes 0 if rd0 is checked, otherwise 1, into
''' ventana.lstMuestras at index posicion, then calls realizar_calculos so the results reflect the
''' edit.
''' </summary>
Public Class ModificarDatoCualitativo

    Public posicion As Integer
    Public ventana As AleatorioSimpleCualitativo

    Private Sub ModificarDatoCualitativo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Me.Close()
    End Sub

    Private Sub btGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuardar.Click
        Dim valor As Integer
        If rd0.Checked = True Then
            valor = 0
        Else
            valor = 1
        End If

        Dim lst As New ListViewItem(CStr(valor))

        ventana.lstMuestras.Items(posicion) = lst

        ventana.realizar_calculos()

        Me.Close()
    End Sub
End Class
