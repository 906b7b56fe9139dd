' Computes estimates for a simple random sample of numeric values: the population size N comes
' from txtTamaPo and the sample from the rows of lstMuestras. realizar_calculos reads the list
' twice, once through media and again through cuasivarianza, which is given the mean, and writes
' rounded results to the output boxes. The add and configuration dialogs get this form through
' their ventana field and are shown modally. btRecalcular_Click wraps the calculation so a failure
' shows a message instead of escaping the form.
Imports System.Math

Public Class AleatorioSimpleCuantitativoNoCondicion

    Private Sub AleatorioSimpleCuantitativoNoCondicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstMuestras.Items.Clear()
        lstMuestras.Clear()
        ' The value is the item's own text, which is what media and cuasivarianza read back as
        ' subitem 0.
        lstMuestras.Columns.Add("Muestra", lstMuestras.Width - 25)
        Me.ActiveControl = btAddMuestra
    End Sub

    ''' <summary>
    ''' With at least two values and a valid N, fills every output box. A bad N is marked and only
    ''' n is refreshed; with fewer than two values the outputs go to 0.
    ''' </summary>
    Public Sub realizar_calculos()
        ErrorProvider1.SetError(txtTamaPo, "")
        ' n is shown before N is checked, so it updates even when N is rejected.
        txtTamaMu.Text = lstMuestras.Items.Count
        If lstMuestras.Items.Count >= 2 Then
            Dim N As Double
            Try
                ' CDbl uses the current culture; text such as "mil" throws, the box is marked and
                ' the earlier outputs stay.
                N = CDbl(txtTamaPo.Text)
            Catch ex As Exception
                ErrorProvider1.SetError(txtTamaPo, "Error: Introducir dato")
                Exit Sub
            End Try
            Dim n_muestra As Double = lstMuestras.Items.Count
            Dim media_muestral As Double = media()
            Dim cuasi_varianza As Double = cuasivarianza(media_muestral)
            ' Variance of the mean's estimator, (N − n)·S²/(N·n); the total's is N² times it.
            Dim varianza_media As Double = ((N - n_muestra) * cuasi_varianza) / (N * n_muestra)
            ' E.g. values 2, 4, 6 with N = 10: mean 4, S² = (56 − 3·16)/2 = 4, mean variance
            ' 7·4/30 ≈ 0,9333, total variance ≈ 93,3333.
            txtMediaMuestral.Text = Round(media_muestral, 4)
            txtCuasiVarianza.Text = Round(cuasi_varianza, 4)
            txtEstimadorMedia.Text = Round(media_muestral, 4)
            txtEstimadorTotal.Text = Round(N * media_muestral, 4)
            txtVarianzaMedia.Text = Round(varianza_media, 4)
            txtVarianzaTotal.Text = Round(varianza_media * N ^ 2, 4)
            txtErrorMedia.Text = Round(Sqrt(varianza_media), 4)
            txtErrorTotal.Text = Round(Sqrt(varianza_media * N ^ 2), 4)
        Else
            For Each caja As TextBox In New TextBox() {txtMediaMuestral, txtCuasiVarianza, txtEstimadorMedia, txtEstimadorTotal, _
                                                      txtVarianzaMedia, txtVarianzaTotal, txtErrorMedia, txtErrorTotal}
                caja.Text = 0
            Next
        End If
    End Sub

    'Calcula la media muestral
    Private Function media() As Double
        Dim m As Double = 0
        For i As Integer = 0 To lstMuestras.Items.Count - 1
            ' A non-numeric row throws here; btRecalcular_Click turns that into a message.
            m += CDbl(lstMuestras.Items.Item(i).SubItems.Item(0).Text)
        Next
        Return m / lstMuestras.Items.Count
    End Function

    'Calcula la cuasivarianza muestral: (Σx² − n·x̄²)/(n − 1)
    Private Function cuasivarianza(ByVal media_muestral As Double) As Double
        Dim cv As Double = 0
        For i As Integer = 0 To lstMuestras.Items.Count - 1
            cv += CDbl(lstMuestras.Items.Item(i).SubItems.Item(0).Text) ^ 2
        Next
        ' The caller only gets here with at least two rows, so the divisor is at least 1.
        Return (cv - lstMuestras.Items.Count * media_muestral ^ 2) / (lstMuestras.Items.Count - 1)
    End Function

    Private Sub btAddMuestra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddMuestra.Click
        addAleatorioSimpleCuantitativoNoCondicion.ventana = Me
        addAleatorioSimpleCuantitativoNoCondicion.ShowDialog()
    End Sub

    Private Sub btConfiguracionMuestras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btConfiguracionMuestras.Click
        ConfigMuestASCuanNoCon.ventana = Me
        ConfigMuestASCuanNoCon.ShowDialog()
        ' Recalculates once the modal dialog returns, so the outputs follow the list as it was
        ' left.
        btRecalcular_Click(sender, e)
    End Sub

    Private Sub btRecalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRecalcular.Click
        Try
            realizar_calculos()
        Catch ex As Exception
            MsgBox("Se ha producido un error al realizar los cálculos, revíselos.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub
End Class
