''' <summary>
''' A Windows Forms options dialog that adds or removes an Explorer context-menu entry for Excel
''' workbooks. esta_en_menu checks a registry key through WScript.Shell RegRead, and any non-empty
''' default value counts as present. The load handler and the toggle button both check six
''' HKEY_CLASSES_ROOT locations and label the button from the result. Adding runs the XLS writer and
''' then the XLSX writer; each one writes the menu verb and its command under the extension's ProgID
''' and saves a .reg file beside the executable that deletes that key. Removing deletes every
''' subtree it finds, and the button then checks the registry again to report the outcome, because
''' the writers and the remover swallow their own errors.
''' </summary>
Public Class Opciones
    Private Sub Opciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tooltip is attached to the info picture box, whose click handler at the end of the
        ' class shows the full explanation.
        informar.SetToolTip(pbInfoMenuContextual, "¿Qué es?")
        ' Finding the key in any one of the six locations counts as installed. The writers store
        ' the verb under whatever ProgID the extension key names, and that can be any of the
        ' Excel.Sheet names or the bare extension.
        If esta_en_menu("HKEY_CLASSES_ROOT\.xls\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.8\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.5\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.12\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\.xlsx\Shell\MuestreoEstadistico\") = True Then
            ' The button caption is the only visible record of the current state, and the click
            ' handler uses the same check to decide which action to take.
            btEstablecerMenuEscanear.Text = "Borrar del menú contextual"
        Else
            btEstablecerMenuEscanear.Text = "Añadir al menú contextual"
        End If
    End Sub

    Private Sub btCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCerrar.Click
        Me.Close()
    End Sub

    Private Sub btEstablecerMenuEscanear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEstablecerMenuEscanear.Click
        Try
            ' The same six-location test as on load decides the branch, so the button removes the
            ' entry whenever it finds any trace of it.
            If esta_en_menu("HKEY_CLASSES_ROOT\.xls\Shell\MuestreoEstadistico\") = True Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.8\Shell\MuestreoEstadistico\") = True _
            Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.5\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.12\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\.xlsx\Shell\MuestreoEstadistico\") = True Then
                borrar_menu_contextual()
                ' Success is reported only when all six keys are gone. If DeleteSubKeyTree fails,
                ' for example for lack of write access to HKEY_CLASSES_ROOT,
                ' borrar_menu_contextual swallows the error, a key survives, and this test shows
                ' the permission warning instead.
                If esta_en_menu("HKEY_CLASSES_ROOT\.xls\Shell\MuestreoEstadistico\") = False And esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.8\Shell\MuestreoEstadistico\") = False And esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.5\Shell\MuestreoEstadistico\") = False And esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.12\Shell\MuestreoEstadistico\") = False And esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet\Shell\MuestreoEstadistico\") = False And esta_en_menu("HKEY_CLASSES_ROOT\.xlsx\Shell\MuestreoEstadistico\") = False Then
                    MsgBox("Opción del menú contextual borrada.", MsgBoxStyle.Information, "Información")
                Else
                    MsgBox("No se puede acceder al registro. Comprueba que tienes todos los permisos.", MsgBoxStyle.Exclamation, "Atención")
                End If
            Else
                ' Both writers always run. Because the test that follows uses Or, success is
                ' reported if either one wrote its key, even when the other failed.
                escribir_menu_contextualXLS()
                escribir_menu_contextualXLSX()
                If esta_en_menu("HKEY_CLASSES_ROOT\.xls\Shell\MuestreoEstadistico\") = True Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.8\Shell\MuestreoEstadistico\") = True _
            Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.5\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.12\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\.xlsx\Shell\MuestreoEstadistico\") = True Then
                    MsgBox("Opción añadida al menú contextual.", MsgBoxStyle.Information, "Información")
                Else
                    MsgBox("No se puede acceder al registro. Comprueba que tienes todos los permisos.", MsgBoxStyle.Exclamation, "Atención")
                End If

            End If
            ' The caption is recomputed from the registry rather than from the branch taken. After
            ' a partial failure it therefore still reads "Borrar" while any key remains.
            If esta_en_menu("HKEY_CLASSES_ROOT\.xls\Shell\MuestreoEstadistico\") = True Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.8\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.5\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.12\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet\Shell\MuestreoEstadistico\") = True _
        Or esta_en_menu("HKEY_CLASSES_ROOT\.xlsx\Shell\MuestreoEstadistico\") = True Then

                btEstablecerMenuEscanear.Text = "Borrar del menú contextual"
            Else
                btEstablecerMenuEscanear.Text = "Añadir al menú contextual"
            End If
        Catch ex As Exception
            ' The helpers catch their own exceptions, so this mainly catches failures from
            ' esta_en_menu itself, such as CreateObject being unable to create the shell object.
            MsgBox("Error al acceder al registro del PC. Error del sistema: '" & ex.Message & "'", MsgBoxStyle.Exclamation, "Atención")
        End Try

    End Sub

    ''' <summary>
    ''' The trailing backslash makes RegRead return the key's default value rather than a named
    ''' value. RegRead throws when the key does not exist, and the catch turns that into "". A key
    ''' that exists with an empty default value therefore reports False. The writers always set
    ''' "Utilizar en ME", so keys they create report True.
    ''' </summary>
    Public Function esta_en_menu(ByVal clave_completa As String) As Boolean
        Dim esta As Boolean = False
        ' Late-bound COM object: the RegRead and RegWrite calls on it resolve at run time, which
        ' needs Option Strict Off.
        Dim oShell As Object = CreateObject("WScript.Shell")

        'Esto es una rutina de prueba de errores. Si ya escribí el path, que no se queje.
        'Si no está en el menú da error. Asi que superpongo una rutina para que no salte.
        Dim valor_clave As Object
        Try
            valor_clave = oShell.RegRead(clave_completa)
        Catch ex As Exception
            valor_clave = ""
        End Try

        If valor_clave.ToString.Length > 0 Then
            esta = True
            oShell = Nothing
        Else
            esta = False
        End If
        Return esta
    End Function

    ''' <summary>
    ''' Each path is checked before deleting because DeleteSubKeyTree throws when the subkey is
    ''' missing. All six deletions share one Try, so an exception on one skips every deletion after
    ''' it. These paths are relative to ClassesRoot, so they drop the hive prefix.
    ''' </summary>
    Public Sub borrar_menu_contextual()
        'borramos la opción del menú contextual
        Try
            If esta_en_menu("HKEY_CLASSES_ROOT\.xls\Shell\MuestreoEstadistico\") Then _
            My.Computer.Registry.ClassesRoot.DeleteSubKeyTree(".xls\Shell\MuestreoEstadistico")
            If esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.8\Shell\MuestreoEstadistico\") = True Then _
           My.Computer.Registry.ClassesRoot.DeleteSubKeyTree("Excel.Sheet.8\Shell\MuestreoEstadistico")
            If esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.5\Shell\MuestreoEstadistico\") = True Then _
           My.Computer.Registry.ClassesRoot.DeleteSubKeyTree("Excel.Sheet.5\Shell\MuestreoEstadistico")
            If esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet.12\Shell\MuestreoEstadistico\") = True Then _
           My.Computer.Registry.ClassesRoot.DeleteSubKeyTree("Excel.Sheet.12\Shell\MuestreoEstadistico")
            If esta_en_menu("HKEY_CLASSES_ROOT\Excel.Sheet\Shell\MuestreoEstadistico\") = True Then _
           My.Computer.Registry.ClassesRoot.DeleteSubKeyTree("Excel.Sheet\Shell\MuestreoEstadistico")

            If esta_en_menu("HKEY_CLASSES_ROOT\.xlsx\Shell\MuestreoEstadistico\") = True Then _
           My.Computer.Registry.ClassesRoot.DeleteSubKeyTree(".xlsx\Shell\MuestreoEstadistico")
        Catch ex As Exception
        End Try


    End Sub


    ''' <summary>
    ''' The default value of the .xls key normally names its ProgID. If it holds Excel.Sheet.8, the
    ''' verb goes under HKEY_CLASSES_ROOT\Excel.Sheet.8\Shell\MuestreoEstadistico. If the key is
    ''' missing, the fallback to ".xls" puts it under the extension key itself.
    ''' </summary>
    Public Sub escribir_menu_contextualXLS()
        Dim aplica_a As String = ""        'para xls
        Dim oShell As Object
        Dim tipo_fichero As Object
        Dim ruta_completa As String
        Try
            'crear con regedit en HKEY_LOCAL_MACHINE\SOFTWARE\Classes\.xls
            oShell = CreateObject("WScript.Shell")
            Try
                ' The trailing backslash again reads the default value; a missing .xls key throws
                ' and is handled by the catch.
                tipo_fichero = oShell.RegRead("HKEY_CLASSES_ROOT\.xls\") 'Si no está en el menú. Evitar que se queje.
            Catch ex As Exception
                tipo_fichero = ".xls"
            End Try
            ' An .xls key that exists but has no ProgID also falls back to the extension, so the
            ' concatenation below never produces a path starting "HKEY_CLASSES_ROOT\\Shell".
            If tipo_fichero = "" Then tipo_fichero = ".xls"
            ' The default value of the verb key is the caption Explorer shows in the context menu.
            oShell.RegWrite("HKEY_CLASSES_ROOT\" & tipo_fichero & "\Shell\MuestreoEstadistico\", "Utilizar en ME")
            ruta_completa = Application.ExecutablePath.ToString()
            ' This is ` "%1"`. With ruta_completa = C:\ME\app.exe, the stored command becomes
            ' `"C:\ME\app.exe" "%1"`, which passes the clicked workbook as one quoted argument.
            aplica_a = " ""%1"""

            ' The default value of the command subkey is the command line Explorer runs when the
            ' menu item is chosen.
            oShell.RegWrite("HKEY_CLASSES_ROOT\" & tipo_fichero & "\Shell\MuestreoEstadistico\command\", Chr(34) & ruta_completa & Chr(34) & aplica_a)
            ' Both branches write the same three lines, so after any successful run the file names
            ' the ProgID used in this call, even if an earlier run used a different one.
            If System.IO.File.Exists(Application.StartupPath & "\borrarxls.reg") Then
                Try
                    System.IO.File.Delete(Application.StartupPath & "\borrarxls.reg")
                    Dim escribir As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath & "\borrarxls.reg")
                    ' The header line identifies a version 5 .reg file. In the key line that
                    ' follows, the leading minus inside the brackets tells Registry Editor to
                    ' delete that key and all its subkeys, so the entry can be removed outside the
                    ' application.
                    escribir.WriteLine("Windows Registry Editor Version 5.00")
                    escribir.WriteLine()
                    escribir.WriteLine("[-HKEY_CLASSES_ROOT\" & tipo_fichero.ToString & "\shell\MuestreoEstadistico]")
                    escribir.Close()
                Catch ex As Exception

                End Try
            Else
                'sino se ha creado el archivo, lo hacemos
                Try
                    Dim escribir As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath & "\borrarxls.reg")
                    escribir.WriteLine("Windows Registry Editor Version 5.00")
                    escribir.WriteLine()
                    escribir.WriteLine("[-HKEY_CLASSES_ROOT\" & tipo_fichero.ToString & "\shell\MuestreoEstadistico]")
                    escribir.Close()
                Catch ex As Exception

                End Try
            End If
            '-------------Fin guardar en archivo REG"

            oShell = Nothing
        Catch ex As Exception
            'No mostrar mensaje si no tiene permisos para acceder al registro.
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the XLS writer but uses .xlsx and borrarxlsx.reg. If the .xlsx key names
    ''' Excel.Sheet.12, the entry lands under that ProgID.
    ''' </summary>
    Public Sub escribir_menu_contextualXLSX()
        Dim aplica_a As String = ""        'para xlsx
        Dim oShell As Object
        Dim tipo_fichero As Object
        Dim ruta_completa As String
        Try
            'crear con regedit en HKEY_LOCAL_MACHINE\SOFTWARE\Classes\.xlsx
            oShell = CreateObject("WScript.Shell")
            Try
                tipo_fichero = oShell.RegRead("HKEY_CLASSES_ROOT\.xlsx\")
            Catch ex As Exception
                tipo_fichero = ".xlsx"
            End Try

            ' The same empty-ProgID fallback as the XLS writer, here to ".xlsx".
            If tipo_fichero = "" Then tipo_fichero = ".xlsx"
            oShell.RegWrite("HKEY_CLASSES_ROOT\" & tipo_fichero & "\Shell\MuestreoEstadistico\", "Utilizar en ME")
            ruta_completa = Application.ExecutablePath.ToString()   'Esta ruta es la que guardamos
            aplica_a = " ""%1"""
            oShell.RegWrite("HKEY_CLASSES_ROOT\" & tipo_fichero & "\Shell\MuestreoEstadistico\command\", Chr(34) & ruta_completa & Chr(34) & aplica_a)
            ' As with the XLS file, the existing file is deleted and rewritten so that it always
            ' matches the ProgID just written.
            If System.IO.File.Exists(Application.StartupPath & "\borrarxlsx.reg") Then
                Try
                    System.IO.File.Delete(Application.StartupPath & "\borrarxlsx.reg")
                    'Escribir archivo REG para qye se pueda borrar del registro
                    Dim escribir As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath & "\borrarxlsx.reg")
                    escribir.WriteLine("Windows Registry Editor Version 5.00")
                    escribir.WriteLine()
                    escribir.WriteLine("[-HKEY_CLASSES_ROOT\" & tipo_fichero.ToString & "\shell\MuestreoEstadistico]")
                    escribir.Close()
                Catch ex As Exception

                End Try
            Else
                Try
                    Dim escribir As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath & "\borrarxlsx.reg")
                    escribir.WriteLine("Windows Registry Editor Version 5.00")
                    escribir.WriteLine()
                    escribir.WriteLine("[-HKEY_CLASSES_ROOT\" & tipo_fichero.ToString & "\shell\MuestreoEstadistico]")
                    escribir.Close()
                Catch ex As Exception

                End Try

            End If
            '-------------Fin guardar en archivo REG"

            oShell = Nothing
        Catch ex As Exception
            'No mostrar mensaje si no tiene permisos para acceder al registro.
        End Try
    End Sub

    ''' <summary>
    ''' Only points the user to the manual; it changes no registry state.
    ''' </summary>
    Private Sub pbInfoMenuContextual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInfoMenuContextual.Click
        MsgBox("Para saber qué es y qué hace ésta opción accede a Ayuda, pulsa en Manual de usuario y lee el apartado llamado 'Opciones del menú Herramientas'", MsgBoxStyle.Information, "Información")
    End Sub
End Class
