''' <summary>The dialogs that add and edit single values.</summary>
Public Class Dialogos

    <Fact>
    Public Sub AddPoblacion_añade_y_rechaza()
        Dim g = Ventanas.GenerarMuestra
        g.Show()
        ' The dialog is opened from GenerarMuestra's button, so the accepted value lands in g's
        ' population list and its count box.
        ConDialogo(Of addPoblacion)(Sub() g.btAddPoblacion.PerformClick(),
            Sub(a)
                ' The decimal comma is read under the es-ES culture that Ventanas sets.
                a.txtPoblacion.Text = "3,5"
                a.btAñadir.PerformClick()
            End Sub)
        Assert.Equal({"3,5"}, Columna(g.lstPoblacion, 0))
        Assert.Equal("1", g.txtCantidad.Text)

        ' Empty, blank and two-comma entries are each refused with a mark on the box; the count
        ' check after the loop shows that none of them reached the list.
        For Each malo In {"", "  ", "3,5,1"}
            Dim a = Ventanas.addPoblacion
            a.Show()
            a.txtPoblacion.Text = malo
            a.btAñadir.PerformClick()
            Assert.Equal("Error: Dato incorrecto", a.ErrorProvider1.GetError(a.txtPoblacion))
            a.Close()
        Next
        Assert.Equal(1, g.lstPoblacion.Items.Count)
        g.Close()
    End Sub

    <Fact>
    Public Sub ModificarDatoCuantitativoCondicion_cambia_valor_y_condicion()
        Dim v = DesdeMenu(Of AleatorioSimpleCuantitativoCondicion)(Function(menu) menu.rdCuantitativoCondicion)
        v.txtTamaPo.Text = "100"
        Llenar(v.lstMuestras, {"2", "4"}, {"1", "0"})
        ' The double click opens the selected row. Row 1 holds 4 with mark 0, which the dialog
        ' shows as rd0.
        v.lstMuestras.Items(1).Selected = True
        ConDialogo(Of ModificarDatoCuantitativoCondicion)(Sub() DobleClic(v.lstMuestras),
            Sub(d)
                Assert.True(d.rd0.Checked)
                Assert.True(d.gbCondicion.Enabled)
                d.txtMuestra.Text = "6"
                d.rd1.Checked = True
                d.btGuardar.PerformClick()
            End Sub)
        Assert.Equal({"6", "1"}, {v.lstMuestras.Items(1).Text, v.lstMuestras.Items(1).SubItems(1).Text})
        ' After the edit the values are 2 and 6, both marked 1, giving a mean of 4 and p = 1.
        Assert.Equal({"4", "1"}, {v.txtMediaMuestral.Text, v.txtProporcion.Text})

        ' Under the panel's rule the user may not choose the mark, and it follows the rule.
        v.lstMuestras.Items.Clear()
        Llenar(v.lstMuestras, {"3", "7,5", "12", "20", "30"}, {"1", "1", "1", "0", "0"})
        ' With the rule ≤ 12 set on the window, the mark group is disabled and the mark follows
        ' the value. 25 gets 0, which leaves 1, 0, 1, 0, 0 and p = 2/5 = 0,4.
        v.condicionSiNo = True : v.condicionSentido = "Menor e igual" : v.condicionNumero = 12
        v.lstMuestras.Items(1).Selected = True
        ConDialogo(Of ModificarDatoCuantitativoCondicion)(Sub() DobleClic(v.lstMuestras),
            Sub(d)
                Assert.False(d.gbCondicion.Enabled)
                d.txtMuestra.Text = "25"
                d.btGuardar.PerformClick()
            End Sub)
        Assert.Equal({"25", "0"}, {v.lstMuestras.Items(1).Text, v.lstMuestras.Items(1).SubItems(1).Text})
        Assert.Equal("0,4", v.txtProporcion.Text)

        Dim m = Ventanas.ModificarDatoCuantitativoCondicion
        m.ventana = v
        ' Opened directly at row 0, a non-numeric value is marked and the row keeps its 3.
        m.posicion = 0
        m.Show()
        m.txtMuestra.Text = "dos"
        m.btGuardar.PerformClick()
        Assert.Equal("Error: Dato incorrecto", m.ErrorProvider1.GetError(m.txtMuestra))
        Assert.Equal("3", v.lstMuestras.Items(0).Text)
        m.Close()
    End Sub
End Class
