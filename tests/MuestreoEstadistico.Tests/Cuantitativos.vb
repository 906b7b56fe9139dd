''' <summary>The two quantitative windows, opened from the menu and fed through their dialogs.</summary>
Public Class Cuantitativos

    <Fact>
    Public Sub SinCondicion_estima_media_y_total()
        ' DesdeMenu picks the quantitative option in MenuElegirME and returns the last matching
        ' MDI child of Principal, so v is the window that this choice just opened.
        Dim v = DesdeMenu(Of AleatorioSimpleCuantitativoNoCondicion)(Function(m) m.rdCuantitativo)
        For Each valor In {"2", "4", "6"}
            ' Each pass takes the default add dialog and points its ventana at v before showing
            ' it, so btAñadir appends the typed value to v's list.
            Dim d = Ventanas.addAleatorioSimpleCuantitativoNoCondicion
            d.ventana = v
            d.Show()
            d.txtMuestra.Text = valor
            d.btAñadir.PerformClick()
        Next
        ' N has to be in place before the configuration dialog is accepted, since the figures
        ' asserted right after it are already those for N = 100.
        v.txtTamaPo.Text = "100"
        ' The configuration dialog is modal, so this PerformClick only returns once btAceptar
        ' inside the callback closes it; ConDialogo's timer runs the callback as soon as the
        ' dialog is visible.
        ConDialogo(Of ConfigMuestASCuanNoCon)(Sub() v.btConfiguracionMuestras.PerformClick(),
            Sub(c)
                c.rdIntroducirManual.Checked = True
                c.txtNumeroCuantitativo.Text = "8"
                c.btAddCuantitativo.PerformClick()
                c.btAceptar.PerformClick()
            End Sub)
        ' The manually entered 8 is appended after the three values added one by one.
        Assert.Equal({"2", "4", "6", "8"}, Columna(v.lstMuestras, 0))
        ' Worked figures for 2, 4, 6, 8 with N = 100: mean 5; squared deviations 9+1+1+9 = 20, and
        ' 20/3 = 6,6667; variance of the mean (1 − 4/100)·6,6667/4 = 1,6; total 100·5 = 500 with
        ' variance 100²·1,6 = 16000; errors √1,6 = 1,2649 and 100·1,2649 = 126,4911.
        Assert.Equal({"4", "5", "6,6667", "5", "500", "1,6", "16000", "1,2649", "126,4911"},
                     {v.txtTamaMu.Text, v.txtMediaMuestral.Text, v.txtCuasiVarianza.Text, v.txtEstimadorMedia.Text, v.txtEstimadorTotal.Text,
                      v.txtVarianzaMedia.Text, v.txtVarianzaTotal.Text, v.txtErrorMedia.Text, v.txtErrorTotal.Text})

        ' A bad N is marked and only n follows the list.
        v.txtTamaPo.Text = "cien"
        ' The list now holds 2, 4, 6, 8, 10, whose mean would be 6; the mean staying at 5 shows
        ' that the bad N stops every figure except n.
        Llenar(v.lstMuestras, {"10"})
        v.btRecalcular.PerformClick()
        Assert.Equal("Error: Introducir dato", v.ErrorProvider1.GetError(v.txtTamaPo))
        Assert.Equal({"5", "5"}, {v.txtTamaMu.Text, v.txtMediaMuestral.Text})

        ' Fewer than two values put the outputs to 0.
        v.lstMuestras.Items.Clear()
        Llenar(v.lstMuestras, {"3"})
        ' A single value, 3, gives n = 1 but a mean of 0 rather than 3, so the outputs are zeroed
        ' instead of computed.
        v.realizar_calculos()
        Assert.Equal({"1", "0", "0"}, {v.txtTamaMu.Text, v.txtMediaMuestral.Text, v.txtErrorTotal.Text})
    End Sub

    Private Function VentanaConCondicion() As AleatorioSimpleCuantitativoCondicion
        ' Shared setup for the conditioned window: it is opened from the menu with N = 100, so
        ' every estimate can be computed.
        Dim v = DesdeMenu(Of AleatorioSimpleCuantitativoCondicion)(Function(menu) menu.rdCuantitativoCondicion)
        v.txtTamaPo.Text = "100"
        Return v
    End Function

    <Fact>
    Public Sub ConCondicion_estima_los_cuatro_estimadores()
        Dim v = VentanaConCondicion()
        For Each valor In {"2", "4", "6", "8"}
            ' Values come in through one add dialog and their marks through a separate condition
            ' dialog, each pointed at v through ventana.
            Dim d = Ventanas.addAleatorioSimple
            d.ventana = v
            d.Show()
            d.txtMuestra1.Text = valor
            d.btAñadir.PerformClick()
        Next
        ' A mark of 0 is given by accepting the condition dialog without ticking rd1; the column
        ' check below confirms that this yields 0.
        For Each marca In {1, 0, 1, 1}
            Dim d = Ventanas.addCondicionAleatorioSimple
            d.ventana = v
            d.Show()
            If marca = 1 Then d.rd1.Checked = True
            d.btAñadir.PerformClick()
        Next
        Assert.Equal({"1", "0", "1", "1"}, Columna(v.lstMuestras, 1))
        Assert.Equal({"5", "6,6667", "0,75"}, {v.txtMediaMuestral.Text, v.txtCuasiVarianza.Text, v.txtProporcion.Text})
        ' Marks 1, 0, 1, 1 give p = 0,75 and a class total of 75. Its variance is (1 −
        ' 4/100)·0,75·0,25/3 = 0,06, so 100²·0,06 = 600, with errors √0,06 = 0,2449 and 24,4949.
        Assert.Equal({"5", "500", "0,75", "75"}, {v.txtEstimadorMedia.Text, v.txtEstimadorTotal.Text, v.txtEstimadorProporcion.Text, v.txtEstimadorTotalClase.Text})
        Assert.Equal({"1,6", "16000", "0,06", "600"}, {v.txtVarianzaMedia.Text, v.txtVarianzaTotal.Text, v.txtVarianzaProporcion.Text, v.txtVarianzaTotalClase.Text})
        Assert.Equal({"1,2649", "126,4911", "0,2449", "24,4949"}, {v.txtErrorMedia.Text, v.txtErrorTotal.Text, v.txtErrorProporcion.Text, v.txtErrorTotalClase.Text})

        ' Intervals at 0,90 from both menus.
        v.btIntervalos.PerformClick()
        ' Item 0 of each menu is the 0,90 level. Normal: 5 ± 1,6449·1,2649 gives (2,9194, 7,0806).
        ' Tchebychev, with k = 1/√0,10 ≈ 3,1623: 5 ± 4 gives (1, 9).
        Pulsar(v.menuAlpha.Items(0))
        Pulsar(v.menuAlphaTche.Items(0))
        Assert.Equal("(2,9194  ,  7,0806)", v.txtNormalMedia.Text)
        Assert.Equal("(1  ,  9)", v.txtTcheMedia.Text)

        ' A value without its condition stops the figures.
        Llenar(v.lstMuestras, {"10"}, {""})
        ' With N raised to 200, a recalculation would give a total of 1000; the total staying at
        ' 500 shows that the unpaired value blocks the figures.
        v.txtTamaPo.Text = "200"
        v.btRecalcular.PerformClick()
        Assert.Equal("Compruebe que todos los datos tienen condición y viceversa", v.ErrorProvider1.GetError(v.btConfiguracionMuestras))
        Assert.Equal("500", v.txtEstimadorTotal.Text)
        Assert.False(v.btImprimir.Enabled)
    End Sub

    <Fact>
    Public Sub ConCondicion_regla_tipo_de_error_y_tamaño()
        Dim v = VentanaConCondicion()
        ' Values go in with empty marks, so the rule applied through CambiarCondicionMAS sets
        ' every one of them.
        Llenar(v.lstMuestras, {"2", "4", "6", "8"}, {"", "", "", ""})
        Dim c = Ventanas.CambiarCondicionMAS
        c.ventana = v
        c.Show()
        ' The rule marks values strictly above 5: 6 and 8 get 1 while 2 and 4 get 0, so p = 0,5.
        c.txtNumero.Text = "5"
        c.btAceptar.PerformClick()
        Assert.Equal({"0", "0", "1", "1"}, Columna(v.lstMuestras, 1))
        Assert.Equal("Condición seleccionada : Mayores que 5", v.lbRegla.Text)
        Assert.Equal("0,5", v.txtProporcion.Text)

        ' Each error type shows its own panel, and the size reads that panel's box.
        v.btDeterminacionTamaMuestra.PerformClick()
        ' Index 1 of cbTipoError is the error on the total, and only that panel is shown.
        v.cbTipoError.SelectedIndex = 1
        Assert.Equal({False, True, False, False}, {v.pnErrorMedia.Visible, v.pnErrorTotal.Visible, v.pnErrorProporcion.Visible, v.pnErrorTotalClase.Visible})
        ' The error box takes an expression, here 20. With S² = 6,6667 and N = 100,
        ' 100²·6,6667/(20² + 100·6,6667) = 62,5.
        v.txtErrorTamaTotal.Text = "10 * 2"
        v.realizar_calculos()
        Assert.Equal("62,5", v.txtTamaTotal.Text)
        v.cbTipoError.SelectedIndex = 3
        Assert.True(v.pnErrorTotalClase.Visible)
        v.txtErrorTamaTotalClase.Text = "10"
        v.realizar_calculos()
        Assert.Equal("20,8", v.txtTamaTotalClase.Text)
        ' A word that is neither a number nor an expression is marked on the box itself.
        v.txtErrorTamaTotalClase.Text = "diez"
        v.realizar_calculos()
        Assert.Equal("Error: Dato incorrecto", v.ErrorProvider1.GetError(v.txtErrorTamaTotalClase))
    End Sub

    <Fact>
    Public Sub ConCondicion_la_condicion_del_panel_llega_a_la_ventana()
        Dim v = VentanaConCondicion()
        ' The generated sample comes in with empty marks while no condition is set.
        Dim g = Ventanas.GenerarMuestra
        g.Show()
        ' These values, 3, 5 and 7, are the ones later marked against the rule.
        Llenar(g.lstMuestra1, {"3", "5", "7"})
        ConDialogo(Of ConfigMuestASCuanCon)(Sub() v.btConfiguracionMuestras.PerformClick(),
            Sub(c)
                c.rdIntroducirGenerada.Checked = True
                ' Mensajes runs inside the dialog callback, so its own timer answers the
                ' completion message while the outer dialog stays open.
                Assert.Equal({"Se ha terminado de importar la muestra."}, Mensajes(Sub() c.btImportarGenerada.PerformClick()))
                c.btAceptar.PerformClick()
            End Sub)
        g.Close()
        Assert.Equal({"", "", ""}, Columna(v.lstMuestras, 1))

        ConDialogo(Of ConfigMuestASCuanCon)(Sub() v.btConfiguracionMuestras.PerformClick(),
            Sub(c)
                c.contenedorPaginas.SelectedTab = c.TabPage3
                c.rdInsertarCondicion.Checked = True
                ' Index 2 of cbCondicion is "Mayor e igual", as the window's condicionSentido
                ' shows afterwards.
                c.cbCondicion.SelectedIndex = 2
                c.txtNumeroCondicion.Text = "5"
                c.btEstablecerCondicion.PerformClick()
                c.btAceptar.PerformClick()
            End Sub)
        Assert.True(v.condicionSiNo)
        Assert.Equal("Mayor e igual", v.condicionSentido)
        Assert.Equal(5.0, v.condicionNumero)
        Assert.Equal("Mayor e igual que 5", v.lbCondicionActual.Text)
        ' Under ≥ 5, the value 3 gets 0 while 5 and 7 get 1, so p = 2/3 = 0,6667.
        Assert.Equal({"0", "1", "1"}, Columna(v.lstMuestras, 1))
        Assert.Equal("0,6667", v.txtProporcion.Text)

        ' Opening the panel again shows the window's condition.
        ConDialogo(Of ConfigMuestASCuanCon)(Sub() v.btConfiguracionMuestras.PerformClick(),
            Sub(c)
                ' This is asserted inside the callback, before btAceptar closes the dialog.
                Assert.Equal("Mayor e igual que 5", c.lbCondicionActual.Text)
                c.btAceptar.PerformClick()
            End Sub)
    End Sub
End Class
