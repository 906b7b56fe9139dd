Imports Microsoft.Win32

''' <summary>Herramientas > Opciones through the WScript.Shell stand-in, and the user manual.</summary>
Public Class Herramientas

    <Fact>
    Public Sub Opciones_añade_y_borra_la_entrada_del_menu_contextual()
        Dim clave = "HKEY_CLASSES_ROOT\.xls\Shell\MuestreoEstadistico\"
        ' Extensions with no key before the test are recorded, so the Finally block can remove the
        ' keys that the test itself created.
        Dim previas = {".xls", ".xlsx"}.Where(Function(c) Registry.ClassesRoot.OpenSubKey(c) Is Nothing).ToList()
        Try
            Dim o = Ventanas.Opciones
            o.Show()
            Assert.False(o.esta_en_menu(clave))
            Assert.Equal("Añadir al menú contextual", o.btEstablecerMenuEscanear.Text)

            ' Each press toggles the entry and shows a message box that Mensajes answers, and the
            ' button text flips to the opposite action.
            Assert.Equal({"Opción añadida al menú contextual."}, Mensajes(Sub() o.btEstablecerMenuEscanear.PerformClick()))
            Assert.True(o.esta_en_menu(clave))
            Assert.True(o.esta_en_menu("HKEY_CLASSES_ROOT\.xlsx\Shell\MuestreoEstadistico\"))
            Assert.Equal("Utilizar en ME", Registry.ClassesRoot.OpenSubKey(".xls\Shell\MuestreoEstadistico").GetValue(""))
            ' The command ends with the quoted %1, where the shell puts the path of the clicked
            ' file.
            Assert.EndsWith(""" ""%1""", CStr(Registry.ClassesRoot.OpenSubKey(".xls\Shell\MuestreoEstadistico\command").GetValue("")))
            Assert.Equal("Borrar del menú contextual", o.btEstablecerMenuEscanear.Text)

            Assert.Equal({"Opción del menú contextual borrada."}, Mensajes(Sub() o.btEstablecerMenuEscanear.PerformClick()))
            Assert.False(o.esta_en_menu(clave))
            Assert.Null(Registry.ClassesRoot.OpenSubKey(".xlsx\Shell\MuestreoEstadistico"))
            Assert.Equal("Añadir al menú contextual", o.btEstablecerMenuEscanear.Text)
            o.Close()
        Finally
            ' Only keys that did not exist before the test are deleted, so existing .xls and .xlsx
            ' registrations are kept.
            For Each c In previas
                If Registry.ClassesRoot.OpenSubKey(c) IsNot Nothing Then Registry.ClassesRoot.DeleteSubKeyTree(c)
            Next
            ' File.Delete raises no error when a file is absent, so this runs whether or not the
            ' .reg files were written.
            For Each f In {"borrarxls.reg", "borrarxlsx.reg"}
                IO.File.Delete(IO.Path.Combine(Application.StartupPath, f))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Instrucciones_carga_el_manual()
        Dim i = Ventanas.Instrucciones
        ' Showing the manual must open no message box.
        Assert.Empty(Mensajes(Sub() i.Show()))
        Assert.Contains("Opciones del menú Herramientas", i.RichTextBox1.Text)
        Assert.Contains("Generar muestra de una población", i.RichTextBox1.Text)
        i.Close()
    End Sub
End Class
