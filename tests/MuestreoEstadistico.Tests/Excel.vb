''' <summary>The Excel imports, read through the Excel.Application stand-in.</summary>
Public Class Excel

    <Fact>
    Public Sub GenerarMuestra_lee_xlsx_y_xls_hasta_la_primera_celda_vacia()
        Dim g = Ventanas.GenerarMuestra
        g.Show()
        ' The folder and the file name go in as two arguments; the .xlsx file and the .xls file
        ' below are read through the same call.
        g.leerExcel(CarpetaDatos, "poblacion.xlsx")
        Assert.Equal({"3", "5,5", "7", "9"}, Columna(g.lstPoblacion, 0))
        g.lstPoblacion.Items.Clear()
        g.leerExcel(CarpetaDatos, "poblacion.xls")
        Assert.Equal({"10", "20,5", "30"}, Columna(g.lstPoblacion, 0))
        ' A text cell ends the reading and keeps the rows before it.
        g.lstPoblacion.Items.Clear()
        g.leerExcel(CarpetaDatos, "texto.xlsx")
        Assert.Equal({"1", "2"}, Columna(g.lstPoblacion, 0))
        g.Close()
    End Sub

    <Fact>
    Public Sub Principal_abre_el_libro_de_la_linea_de_ordenes()
        ' Setting the default instance to Nothing makes the next access build a fresh Principal,
        ' so the file flags are set before it is shown.
        Ventanas.Principal = Nothing
        Dim p = Ventanas.Principal
        p.escanear_fichero = True
        p.fichero = CarpetaDatos & "poblacion.xlsx"
        ' The loop pumps messages for about 200 ms after Show, giving the startup opening time to
        ' run while Mensajes's timer answers its message box.
        Dim textos = Mensajes(Sub()
                                  p.Show()
                                  For i As Integer = 1 To 20
                                      Application.DoEvents()
                                      Threading.Thread.Sleep(10)
                                  Next
                              End Sub)
        Assert.Equal({"Apertura terminada."}, textos)
        ' The opened workbook ends up in GenerarMuestra's population list, four rows, with its
        ' count.
        Assert.Equal({"3", "5,5", "7", "9"}, Columna(Ventanas.GenerarMuestra.lstPoblacion, 0))
        Assert.Equal("4", Ventanas.GenerarMuestra.txtCantidad.Text)
        Ventanas.GenerarMuestra.Close()
        ' The reset keeps later tests from getting this Principal with its file flags still set.
        Ventanas.Principal = Nothing
    End Sub

    <Fact>
    Public Sub Condiciones_importadas_se_emparejan_con_los_valores()
        Dim v = DesdeMenu(Of AleatorioSimpleCuantitativoCondicion)(Function(m) m.rdCuantitativoCondicion)
        v.txtTamaPo.Text = "100"
        Llenar(v.lstMuestras, {"2", "4", "6"}, {"", "", ""})
        ' leerExcelCondicion is not public, so it is reached by reflection. The marks it reads are
        ' paired in order with the existing values, which stay as they were, and 1, 0, 1 gives p =
        ' 2/3.
        Llamar(v, "leerExcelCondicion", CarpetaDatos, "condiciones.xlsx")
        Assert.Equal({"1", "0", "1"}, Columna(v.lstMuestras, 1))
        Assert.Equal({"2", "4", "6"}, Columna(v.lstMuestras, 0))
        Assert.Equal("0,6667", v.txtProporcion.Text)
        Assert.True(v.condicion)
    End Sub

    <Fact>
    Public Sub ConfigMuestASCuanCon_importa_desde_la_fila_2()
        Dim v = DesdeMenu(Of AleatorioSimpleCuantitativoCondicion)(Function(m) m.rdCuantitativoCondicion)
        ' A fresh dialog is created, so no state from earlier tests remains.
        Ventanas.ConfigMuestASCuanCon = Nothing
        Dim c = Ventanas.ConfigMuestASCuanCon
        c.ventana = v
        c.Show()
        c.rdIntroducirImportar.Checked = True
        c.direccion = CarpetaDatos
        c.archivo = "cabecera.xlsx"
        c.rdEsMuestra.Checked = True
        ' PerformClick does nothing on a disabled button, and here the file is given through
        ' direccion and archivo instead of being chosen.
        c.btImportarExcel.Enabled = True
        Assert.Equal({"Se ha terminado de importar los datos."}, Mensajes(Sub() c.btImportarExcel.PerformClick()))
        ' The first row of cabecera.xlsx is skipped, so only the values below it arrive.
        Assert.Equal({"4", "6", "8"}, Columna(v.lstMuestras, 0))
        c.Close()
    End Sub
End Class
