''' <summary>
''' Dialog that reads one number and writes it into the parent window's two-column sample list,
''' either completing a row that already holds only a second value or appending a new row. After a
''' change it re-evaluates the parent's condition and recalculates; closing by any route also
''' recalculates through FormClosing.
''' </summary>
Public Class addAleatorioSimple
    Public ventana As AleatorioSimpleCuantitativoCondicion
    ''' <summary>
    ''' Blank text fails both checks; any text CDbl cannot convert under the current culture also
    ''' fails and flags the box.
    ''' </summary>
    Private Function es_valido() As Boolean
        Dim valido As Boolean = True
        ErrorProvider1.SetError(txtMuestra1, "")
        If txtMuestra1.Text.Trim = "" Then
            valido = False
            ErrorProvider1.SetError(txtMuestra1, "Error: Dato incorrecto")
        End If
        Try
            Dim a As Double = CDbl(txtMuestra1.Text)
        Catch ex As Exception
            valido = False
            ErrorProvider1.SetError(txtMuestra1, "Error: Dato incorrecto")
        End Try
        Return valido
    End Function

    Private Sub addAleatorioSimple_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including after a successful add, so the parent recalculates even
        ' when nothing was inserted.
        ventana.realizar_calculos()
    End Sub

    Private Sub addAleatorioSimple_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider1.SetError(txtMuestra1, "")
        txtMuestra1.Text = ""
        Me.ActiveControl = txtMuestra1
    End Sub

    Private Sub btAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAñadir.Click
        If es_valido() Then
            Try
                Dim m1 As Double = -1
                Dim m2 As Double = -1
                Dim pos As Integer = -1
                Dim encontrado As Boolean = False
                If ventana.lstMuestras.Items.Count > 0 Then
                    For i As Integer = 0 To ventana.lstMuestras.Items.Count - 1
                        ' Takes only the first row whose first column is blank and whose second is
                        ' filled; e.g. rows ("","4") and ("","") with input 7 turn row 0 into
                        ' ("7","4").
                        If ventana.lstMuestras.Items(i).SubItems(0).Text.Trim = "" And _
                           (Not ventana.lstMuestras.Items(i).SubItems(1).Text.Trim = "") And _
                           Not encontrado Then
                            pos = i
                            ' A non-numeric second column throws here and ends in the message
                            ' below, before the list is changed.
                            m2 = CDbl(ventana.lstMuestras.Items(i).SubItems(1).Text)
                            encontrado = True
                        End If
                    Next
                End If
                m1 = CDbl(txtMuestra1.Text)
                If encontrado Then
                    Dim lstm As New ListViewItem(CStr(m1))
                    With lstm
                        .SubItems.Add(CStr(m2))
                    End With
                    ' Replacing at pos keeps the completed row in its original place.
                    ventana.lstMuestras.Items(pos) = lstm
                Else
                    Dim lstm As New ListViewItem(CStr(m1))
                    With lstm
                        .SubItems.Add("")
                    End With
                    ventana.lstMuestras.Items.Add(lstm)
                End If
                ventana.condicion = ventana.validez_condicion()
                ventana.realizar_calculos()
                Me.Close()
            Catch ex As Exception
                MsgBox("No se ha podido insertar el dato en la muestra.", MsgBoxStyle.Information, "Información")
            End Try
        End If
    End Sub
End Class
