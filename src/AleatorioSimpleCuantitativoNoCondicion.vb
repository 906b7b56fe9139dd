Imports System.Math

Public Class AleatorioSimpleCuantitativoNoCondicion

    Private Sub AleatorioSimpleCuantitativoNoCondicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstMuestras.Items.Clear()
        ' Clear also removes columns, so the single column is rebuilt after it.
        lstMuestras.Clear()
        lstMuestras.Columns.Add("Muestra", lstMuestras.Width - 25)
        Me.ActiveControl = btAddMuestra
    End Sub

    ''' <summary>
    ''' With at least two values and a valid N, fills every output box. A bad N is marked and only
    ''' n is refreshed; with fewer than two values the outputs go to 0.
    ''' </summary>
    Public Sub realizar_calculos()
        ErrorProvider1.SetError(txtTamaPo, "")
        txtTamaMu.Text = lstMuestras.Items.Count
        If lstMuestras.Items.Count >= 2 Then
            Try
                Dim tamaño_p0 As Double = CDbl(txtTamaPo.Text)
            Catch ex As Exception
                ErrorProvider1.SetError(txtTamaPo, "Error: Introducir dato")
                Exit Sub
            End Try
            txtMediaMuestral.Text = Round(media(), 4)
            txtCuasiVarianza.Text = Round(cuasivarianza(), 4)
            txtEstimadorMedia.Text = Round(media(), 4)
            txtEstimadorTotal.Text = Round(CDbl(txtTamaPo.Text) * media(), 4)
            txtVarianzaMedia.Text = Round(varianzaMedia(), 4)
            txtVarianzaTotal.Text = Round(varianzaMedia() * CDbl(txtTamaPo.Text) ^ 2, 4)
            txtErrorMedia.Text = Round(Sqrt(varianzaMedia()), 4)
            txtErrorTotal.Text = Round(Sqrt(varianzaMedia() * CDbl(txtTamaPo.Text) ^ 2), 4)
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
            m += CDbl(lstMuestras.Items.Item(i).SubItems.Item(0).Text)
        Next
        Return m / lstMuestras.Items.Count
    End Function

    'Calcula la cuasivarianza muestral: (Σx² − n·x̄²)/(n − 1)
    Private Function cuasivarianza() As Double
        Dim cv As Double = 0
        For i As Integer = 0 To lstMuestras.Items.Count - 1
            cv += CDbl(lstMuestras.Items.Item(i).SubItems.Item(0).Text) ^ 2
        Next
        Return (cv - lstMuestras.Items.Count * media() ^ 2) / (lstMuestras.Items.Count - 1)
    End Function

    'Devuelve la varianza del estimador de la media: (N − n)·S²/(N·n)
    Private Function varianzaMedia() As Double
        Dim N As Double = CDbl(txtTamaPo.Text)
        Dim n_muestra As Double = lstMuestras.Items.Count
        Return ((N - n_muestra) * cuasivarianza()) / (N * n_muestra)
    End Function

    Private Sub btAddMuestra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddMuestra.Click
        addAleatorioSimpleCuantitativoNoCondicion.ventana = Me
        addAleatorioSimpleCuantitativoNoCondicion.ShowDialog()
    End Sub

    Private Sub btConfiguracionMuestras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btConfiguracionMuestras.Click
        ConfigMuestASCuanNoCon.ventana = Me
        ' The dialog is modal, so the recalculation runs only after it closes.
        ConfigMuestASCuanNoCon.ShowDialog()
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
