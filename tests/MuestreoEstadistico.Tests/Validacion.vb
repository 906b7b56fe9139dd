Imports System.Drawing.Printing
Imports System.Net

''' <summary>Sign-in through the validation server's stand-in, and the printed results page.</summary>
Public Class Validacion

    Private Const Puerto As Integer = 18642

    Private Function EntrarCon(ByVal usuario As String, ByVal contraseña As String) As List(Of String)
        ' Both window references are cleared before Login is read, so each sign-in works on a
        ' window not left over from an earlier call.
        Ventanas.Principal = Nothing
        Ventanas.Login = Nothing
        Dim l = Ventanas.Login
        ' Shown under the test runner, whose own arguments Login reads as a file to open.
        Mensajes(Sub() l.Show())
        l.txtUsuario.Text = usuario
        l.txtPassword.Text = contraseña
        ' The result is the list of texts Mensajes returns while the click runs; an empty list
        ' means a sign-in that raised no message.
        Return Mensajes(Sub() l.btEntrar.PerformClick())
    End Function

    <Fact>
    Public Sub Login_entra_solo_con_un_usuario_de_la_lista()
        ' The program's URL is kept; the proxy setting points it at the stand-in, as http_proxy does.
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", Puerto)
        Dim servidor = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ServidorValidacion.exe") & """ " & Puerto) With {.UseShellExecute = False})
        Try
            Dim espera = Stopwatch.StartNew()
            ' Polls for up to 10 seconds: a refused connection raises SocketException and retries
            ' after 100 ms, while the first accepted connection ends the wait.
            Do Until espera.ElapsedMilliseconds > 10000
                Try
                    Using prueba As New Sockets.TcpClient("127.0.0.1", Puerto)
                    End Using
                    Exit Do
                Catch ex As Sockets.SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Loop
            Assert.Equal({"El nombre de usuario o la contraseña son incorrectos."}, EntrarCon("ana", "otra"))
            ' A password of one space must be rejected as empty, not sent as a wrong password.
            Assert.Equal({"Compruebe que el usuario y la contraseña no estén vacíos."}, EntrarCon("ana", " "))
            Assert.Empty(EntrarCon("ana", "muestreo"))
            Assert.Equal("ana", Ventanas.Principal.nombre_usuario)
            Assert.True(Ventanas.Principal.Visible)
            Assert.False(Ventanas.Login.Visible)
        Finally
            ' Killing in Finally keeps the server from outliving the test when an assertion fails.
            servidor.Kill()
            servidor.WaitForExit()
        End Try
        ' With the server stopped, the same valid credentials must now give the connection-error
        ' message.
        Dim textos = EntrarCon("ana", "muestreo")
        Assert.Equal(1, textos.Count)
        Assert.StartsWith("Atención: Se ha producido un error al intentar loguearse. Puede que el servidor no esté disponible", textos(0))
        ' Cleared again so later tests do not find these windows.
        Ventanas.Principal = Nothing
        Ventanas.Login = Nothing
    End Sub

    <Fact>
    Public Sub Las_ventanas_de_muestreo_pintan_su_hoja_de_resultados()
        Dim v As New AleatorioSimpleCualitativo
        v.Show()
        Llenar(v.lstMuestras, {"1", "0", "1"})
        v.txtTamaPo.Text = "50"
        v.btIntervalos.PerformClick()
        v.realizar_calculos()
        Dim c = DesdeMenu(Of AleatorioSimpleCuantitativoCondicion)(Function(m) m.rdCuantitativoCondicion)
        Llenar(c.lstMuestras, {"2", "4"}, {"1", "0"})
        c.txtTamaPo.Text = "50"
        c.btDeterminacionTamaMuestra.PerformClick()
        c.realizar_calculos()
        For Each documento In {v.DocumentoA4, c.DocumentoA4}
            ' PreviewPrintController renders pages in memory, so printing needs no printer and its
            ' page count can be checked.
            Dim vista As New PreviewPrintController()
            documento.PrintController = vista
            Assert.Empty(Mensajes(Sub() documento.Print()))
            Assert.Equal(1, vista.GetPreviewPageInfo().Length)
        Next
        v.Close()
    End Sub
End Class
