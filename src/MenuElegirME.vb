''' <summary>
''' Opens one of three forms as an MDI child of Principal, chosen by which radio button is checked,
''' then closes itself. Load pre-checks rdCuantitativo, so accepting without a change opens
''' AleatorioSimpleCuantitativoNoCondicion, and AleatorioSimpleCualitativo opens whenever neither
''' quantitative button is checked. Cancel closes without opening any form.
''' </summary>
Public Class MenuElegirME

    Private Sub MenuElegirMAS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rdCuantitativo.Checked = True
    End Sub

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Me.Close()
    End Sub

    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        If rdCuantitativo.Checked = True Then
            Dim frmME As New AleatorioSimpleCuantitativoNoCondicion
            frmME.MdiParent = Principal
            frmME.Show()
            Me.Close()
        ElseIf rdCuantitativoCondicion.Checked = True Then
            Dim frmME As New AleatorioSimpleCuantitativoCondicion
            frmME.MdiParent = Principal
            frmME.Show()
            Me.Close()
        Else
            Dim frmME As New AleatorioSimpleCualitativo
            frmME.MdiParent = Principal
            frmME.Show()
            Me.Close()
        End If
    End Sub
End Class
