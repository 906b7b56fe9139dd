''' <summary>Sampling from a population, qualitative estimates and the print choices.</summary>
Public Class Muestreo

    <Fact>
    Public Sub Cualitativo_estima_proporcion_intervalos_y_tamaño()
        Ventanas.ToString()
        Dim v As New AleatorioSimpleCualitativo
        v.Show()
        Llenar(v.lstMuestras, {"1", "0", "1", "1"})
        v.txtTamaPo.Text = "1000"
        v.realizar_calculos()
        Assert.Equal("4", v.txtTamaMu.Text)
        Assert.Equal("0,75", v.txtProporcion.Text)
        Assert.Equal("750", v.txtEstimadorTotalClase.Text)
        Assert.Equal("0,0622", v.txtVarianzaProporcion.Text)
        Assert.Equal("62250", v.txtVarianzaTotalClase.Text)
        Assert.Equal("0,2495", v.txtErrorProporcion.Text)
        Assert.Equal("249,4995", v.txtErrorTotalClase.Text)

        ' Intervals at 0,95 from both menus.
        v.btIntervalos.PerformClick()
        Pulsar(v.menuAlpha.Items(2))
        Pulsar(v.menuAlphaTche.Items(2))
        Assert.Equal("0,05", v.txtProbabilidad.Text)
        Assert.Equal("(0,261  ,  1,239)", v.txtNormalProporcion.Text)
        Assert.Equal("(-0,3658  ,  1,8658)", v.txtTcheProporcion.Text)

        ' Sample size for an error typed as an expression; a bad one is marked.
        v.btDeterminacionTamaMuestra.PerformClick()
        v.txtErrorTamaProporcion.Text = "0,1 - 0,05"
        v.realizar_calculos()
        Assert.Equal("70,6977", v.txtTamaProporcion.Text)
        v.txtErrorTamaProporcion.Text = "0,1 - x"
        v.realizar_calculos()
        Assert.Equal("Expresión matemática incorrecta", v.ErrorProvider1.GetError(v.txtErrorTamaProporcion))
        Assert.Equal("", v.txtTamaProporcion.Text)

        ' A bad N refreshes only n.
        v.txtTamaPo.Text = "mil"
        Llenar(v.lstMuestras, {"0"})
        v.realizar_calculos()
        Assert.Equal("Error: Introducir dato", v.ErrorProvider1.GetError(v.txtTamaPo))
        Assert.Equal("5", v.txtTamaMu.Text)
        Assert.Equal("0,75", v.txtProporcion.Text)

        ' The sample generated in GenerarMuestra replaces the list, and the figures follow it.
        v.txtTamaPo.Text = "1000"
        Dim g = Ventanas.GenerarMuestra
        g.Show()
        Llenar(g.lstMuestra1, {"1", "0", "0"})
        Mensajes(Sub() Llamar(v, "btImportarMuestraGenerada_Click", Nothing, EventArgs.Empty), DialogResult.Yes)
        g.Close()
        Assert.Equal({"3", "0,3333"}, {v.txtTamaMu.Text, v.txtProporcion.Text})
        v.Close()
    End Sub

    <Fact>
    Public Sub GenerarMuestra_sin_y_con_reposicion()
        Dim g = Ventanas.GenerarMuestra
        g.Show()
        Llenar(g.lstPoblacion, {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Dim poblacion = g.lstPoblacion.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()

        ' Without replacement: no value twice.
        g.txtTamaMuestra1.Text = "9"
        Dim textos = Mensajes(Sub() g.btGenerar.PerformClick())
        Assert.Equal({"Generación de muestras terminada."}, textos)
        Dim m1 = g.lstMuestra1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToList()
        Assert.Equal(9, m1.Distinct().Count())
        Assert.All(m1, Sub(x) Assert.Contains(x, poblacion))

        ' With replacement, four samples, after confirming that the old ones go.
        g.cbTipoMuestreo.SelectedIndex = 0
        g.cbNumeroMuestras.SelectedIndex = 3
        g.txtTamaMuestra2.Text = "3" : g.txtTamaMuestra3.Text = "2" : g.txtTamaMuestra4.Text = "1"
        textos = Mensajes(Sub() g.btGenerar.PerformClick(), DialogResult.Yes)
        Assert.Equal(2, textos.Count)
        Assert.Equal({9, 3, 2, 1}, {g.lstMuestra1.Items.Count, g.lstMuestra2.Items.Count, g.lstMuestra3.Items.Count, g.lstMuestra4.Items.Count})
        Assert.All(g.lstMuestra4.Items.Cast(Of ListViewItem), Sub(x) Assert.Contains(x.Text, poblacion))

        ' A size not below the population is refused and nothing is drawn.
        g.lstMuestra1.Items.Clear()
        g.txtTamaMuestra1.Text = "10"
        textos = Mensajes(Sub() g.btGenerar.PerformClick())
        Assert.Empty(textos)
        Assert.Equal("La muestra tiene que ser menor a la población", g.ErrorProvider1.GetError(g.txtTamaMuestra1))
        Assert.Equal(0, g.lstMuestra1.Items.Count)

        ' Every index of a population of three is drawn about as often as the others.
        Dim veces(2) As Integer
        For i As Integer = 1 To 3000
            veces(CInt(GetType(GenerarMuestra).GetMethod("aleatorio", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {0L, 2L}))) += 1
        Next
        Assert.All(veces, Sub(n) Assert.InRange(n, 850, 1150))
        g.Close()
    End Sub

    <Fact>
    Public Sub SelecImpresionEstra_devuelve_lo_elegido()
        Dim s = Ventanas.SelecImpresionEstra
        s.imprimir_intervalo_normal = True
        s.imprimir_intervalo_tche = True
        s.Show()
        s.ckIntervalosNormal.Checked = True
        Pulsar(s.menuAlpha1.Items(4))
        s.btAceptar.PerformClick()
        Assert.True(s.aceptado)
        Assert.True(s.seleccionado_intervalo_normal)
        Assert.False(s.seleccionado_intervalo_tche)
        Assert.Equal(0.99, s.alphaNormal)
        Assert.Equal(2.575829304, s.zalfa)

        ' A ticked interval without its level keeps the dialog open with a mark.
        s = Ventanas.SelecImpresionEstra
        s.imprimir_intervalo_normal = True
        s.imprimir_intervalo_tche = True
        s.Show()
        s.ckIntervalosTche.Checked = True
        s.btAceptar.PerformClick()
        Assert.False(s.aceptado)
        Assert.Equal("Selecciona el nivel de confianza", s.ErrorProvider1.GetError(s.txtAlphaTche))
        s.Close()
    End Sub
End Class
