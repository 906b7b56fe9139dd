''' <summary>
''' Dialog that lets the user choose which confidence intervals to print (normal, Tche or both) and
''' a confidence level for each. The caller sets imprimir_intervalo_normal and
''' imprimir_intervalo_tche before the form loads. Load uses those flags to enable each interval's
''' checkbox and resets every result field. Checking a box enables its group, where a button opens a
''' context menu of levels; picking a level fills the text boxes, and valido is re-run after each
''' change so the error icons stay current. Accept copies the boxes into the public fields and
''' closes, and the caller then reads aceptado before trusting the selection flags and values.
''' </summary>
Public Class SelecImpresionEstra

    ''' <summary>
    ''' Set True only by a successful accept; Load and btClose reset it to False, so any other way
    ''' of closing also leaves it False.
    ''' </summary>
    Public aceptado As Boolean
    ''' <summary>
    ''' Inputs from the caller: when False, the matching checkbox stays disabled and unchecked, and
    ''' valido skips that interval.
    ''' </summary>
    Public imprimir_intervalo_normal As Boolean
    Public imprimir_intervalo_tche As Boolean
    ''' <summary>
    ''' Outputs copied from the checkboxes only when accept succeeds.
    ''' </summary>
    Public seleccionado_intervalo_normal As Boolean
    Public seleccionado_intervalo_tche As Boolean
    ''' <summary>
    ''' 0 means the interval was not selected or has no level; otherwise the level as a Double, for
    ''' example 0.95.
    ''' </summary>
    Public alphaNormal As Double
    Public alphaTche As Double
    Public k As Double
    Public zalfa As Double

#Region "Eventos del Formulario"

    ''' <summary>
    ''' Both groups start disabled even for printable intervals, and only the CheckedChanged
    ''' handlers enable them.
    ''' </summary>
    Private Sub SeleccionarImpresion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        aceptado = False

        If imprimir_intervalo_normal = False Then
            Me.gbIntervalosNormal.Enabled = False
            Me.ckIntervalosNormal.Checked = False
            ckIntervalosNormal.Enabled = False
        Else
            Me.gbIntervalosNormal.Enabled = False
            Me.ckIntervalosNormal.Checked = False
            ckIntervalosNormal.Enabled = True
        End If
        If imprimir_intervalo_tche = False Then
            Me.gbIntervalosTche.Enabled = False
            Me.ckIntervalosTche.Checked = False
            Me.ckIntervalosTche.Enabled = False
        Else
            Me.gbIntervalosTche.Enabled = False
            Me.ckIntervalosTche.Checked = False
            Me.ckIntervalosTche.Enabled = True
        End If

        'Dos menus para pulsar en las opciones
        menuAlpha1.Items.Clear()
        ' The labels carry the level with a comma decimal, and the ItemClicked handlers match on
        ' the "0,90", "0,95" and "0,99" substrings, so labels and checks must change together.
        menuAlpha1.Items.Add("(1 - α) = 0,90")
        menuAlpha1.Items.Add("-")
        menuAlpha1.Items.Add("(1 - α) = 0,95")
        menuAlpha1.Items.Add("-")
        menuAlpha1.Items.Add("(1 - α) = 0,99")
        menuAlpha2.Items.Clear()
        menuAlpha2.Items.Add("(1 - α) = 0,90")
        menuAlpha2.Items.Add("-")
        menuAlpha2.Items.Add("(1 - α) = 0,95")
        menuAlpha2.Items.Add("-")
        menuAlpha2.Items.Add("(1 - α) = 0,99")

        ' Resetting here keeps values from an earlier showing of the form from reaching the
        ' caller.
        Me.txtAlfa.Text = ""
        Me.txtAlphaTche.Text = ""
        Me.txtk.Text = ""
        Me.txtZAlfa.Text = ""
        alphaNormal = 0
        alphaTche = 0
        k = 0
        zalfa = 0
    End Sub
    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        ' This check runs before valido, so no error icon is set when nothing is checked.
        If Me.ckIntervalosNormal.Checked = False And Me.ckIntervalosTche.Checked = False Then
            MsgBox("Seleccione por lo menos un intervalo para imprimir y escoja su nivel de confianza.", MsgBoxStyle.Information, "Información")
        ElseIf valido() = True Then
            aceptado = True
            'GUARDAMOS LOS DATOS PARA IMPRIMIR
            If Me.ckIntervalosNormal.Checked = True Then
                If Me.txtAlfa.Text.Length <= 0 Then
                    alphaNormal = 0
                    zalfa = 0
                Else
                    ' The Text values are converted to Double implicitly with the current culture,
                    ' which is the same culture that formatted them when the menu wrote the
                    ' numbers, so the round trip holds.
                    alphaNormal = Me.txtAlfa.Text
                    zalfa = Me.txtZAlfa.Text
                End If
            Else
                alphaNormal = 0
                zalfa = 0
            End If
            If Me.ckIntervalosTche.Checked = True Then
                If Me.txtAlphaTche.Text.Length <= 0 Then
                    alphaTche = 0
                    k = 0
                Else
                    alphaTche = Me.txtAlphaTche.Text
                End If
            Else
                alphaTche = 0
                k = 0
            End If
            seleccionado_intervalo_normal = Me.ckIntervalosNormal.Checked
            seleccionado_intervalo_tche = Me.ckIntervalosTche.Checked
            Me.Close()
        Else
            ' On invalid input the form stays open with its error icons showing, and the level
            ' values are zeroed.
            aceptado = False
            alphaNormal = 0
            zalfa = 0
            alphaTche = 0
        End If
    End Sub

    ''' <summary>
    ''' Clears both error icons first, then flags each interval that is printable and checked but
    ''' has no level yet. Both checks always run, so both icons can show at once, and the result is
    ''' True only if neither fails.
    ''' </summary>
    Private Function valido() As Boolean
        Dim ok As Boolean
        ok = True
        Me.ErrorProvider1.SetError(Me.txtAlfa, "")
        Me.ErrorProvider1.SetError(Me.txtAlphaTche, "")

        If imprimir_intervalo_normal = True Then
            If Me.ckIntervalosNormal.Checked = True And Me.txtAlfa.Text.Length <= 0 Then
                Me.ErrorProvider1.SetError(Me.txtAlfa, "Selecciona el nivel de confianza")
                ok = False
            End If
        End If

        If imprimir_intervalo_tche = True Then
            If Me.ckIntervalosTche.Checked = True And Me.txtAlphaTche.Text.Length <= 0 Then
                Me.ErrorProvider1.SetError(Me.txtAlphaTche, "Selecciona el nivel de confianza")
                ok = False
            End If
        End If
        Return ok
    End Function
    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        aceptado = False
        Me.Close()
    End Sub
#End Region
#Region "Botones para desplegar menús"
    Private Sub btSeleccionarAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSeleccionarAlpha.Click
        Try
            ' The menu opens at the button's top-left corner.
            menuAlpha1.Show(btSeleccionarAlpha, 0, 0)
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub
    Private Sub btSeleccionarAlpha2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSeleccionarAlpha2.Click
        Try
            menuAlpha2.Show(btSeleccionarAlpha2, 0, 0)
        Catch ex As Exception
            MsgBox("Se ha producido un error al escribir el menú.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub
    ''' <summary>
    ''' Re-running valido after a toggle clears an icon left on a box whose interval was just
    ''' unchecked.
    ''' </summary>
    Private Sub ckIntervalosNormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckIntervalosNormal.CheckedChanged
        If ckIntervalosNormal.Checked = True Then
            gbIntervalosNormal.Enabled = True
        Else
            gbIntervalosNormal.Enabled = False
        End If
        Try
            valido()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ckIntervalosTche_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckIntervalosTche.CheckedChanged
        If ckIntervalosTche.Checked = True Then
            gbIntervalosTche.Enabled = True
        Else
            gbIntervalosTche.Enabled = False
        End If
        Try
            valido()
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "Evento_Menu Alpha"
    ''' <summary>
    ''' Maps the clicked label to a level by substring. For "0,95" it writes Z = 1.959963985 to
    ''' txtZAlfa and 0.95 to txtAlfa. An item that matches no level leaves both boxes unchanged.
    ''' </summary>
    Private Sub menuAlpha1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles menuAlpha1.ItemClicked
        Try
            Dim letra As String = ""
            Dim Z As Double = 0
            letra = e.ClickedItem.Text

            If letra.Contains("0,90") Then
                Z = 1.644853627
                Me.txtZAlfa.Text = Z
                Me.txtAlfa.Text = 0.9
            ElseIf letra.Contains("0,95") Then
                Z = 1.959963985
                Me.txtZAlfa.Text = Z
                Me.txtAlfa.Text = 0.95
            ElseIf letra.Contains("0,99") Then
                Z = 2.575829304
                Me.txtZAlfa.Text = Z
                Me.txtAlfa.Text = 0.99
            End If


            ' Clears the missing-level icon now that a level may be filled in.
            valido()
        Catch ex As Exception
            MsgBox("No se ha podido seleccionar el Alpha.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same label matching as menuAlpha1 but fills only txtAlphaTche, and no Z value is
    ''' written for this interval.
    ''' </summary>
    Private Sub menuAlpha2_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles menuAlpha2.ItemClicked
        Try
            Dim letra As String = ""
            letra = e.ClickedItem.Text

            If letra.Contains("0,90") Then
                Me.txtAlphaTche.Text = 0.9
            ElseIf letra.Contains("0,95") Then
                Me.txtAlphaTche.Text = 0.95
            ElseIf letra.Contains("0,99") Then
                Me.txtAlphaTche.Text = 0.99
            End If


            valido()
        Catch ex As Exception
            MsgBox("No se ha podido seleccionar el Alpha.", MsgBoxStyle.Information, "Información")
        End Try
    End Sub
#End Region

End Class
