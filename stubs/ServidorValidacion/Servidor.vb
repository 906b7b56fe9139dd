' Stand-in for the sign-in validation server, which can't be had here. It listens on 127.0.0.1
' and answers the path that Login asks for (/~usuario/pmevu/cu.php?u=...&c=...&v=...): for a user
' and password listed in usuarios.txt it replies <v>, the MD5 of the user name, </v>; for
' anything else another <v>. The program reaches it through the http_proxy setting, so requests
' come with the server's full address (GET http://validacion.example/...), which the framework's
' HttpListener refuses for another host: hence a plain TcpListener.
' Use: mono ServidorValidacion.exe [puerto] [usuarios.txt]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web

Module Servidor

    Sub Main(ByVal args() As String)
        Dim puerto As Integer = If(args.Length > 0, CInt(args(0)), 8642)
        Dim fichero As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "usuarios.txt"))
        ' One "usuario;contraseña" pair a line.
        Dim usuarios As New HashSet(Of String)(File.ReadAllLines(fichero).Where(Function(l) l.Contains(";")).Select(Function(l) l.Trim()))
        Dim oyente As New TcpListener(IPAddress.Loopback, puerto)
        oyente.Start()
        Console.WriteLine("Servidor de validación en 127.0.0.1:" & puerto)
        Do
            Using cliente As TcpClient = oyente.AcceptTcpClient(), flujo As NetworkStream = cliente.GetStream()
                Dim lector As New StreamReader(flujo, Encoding.ASCII)
                ' "GET http://validacion.example/~usuario/pmevu/cu.php?u=...&c=...&v=... HTTP/1.1"
                Dim partes() As String = If(lector.ReadLine(), "").Split(" "c)
                While Not String.IsNullOrEmpty(lector.ReadLine())
                End While
                Dim estado As String = "200 OK", respuesta As String
                Dim direccion As Uri = Nothing
                If partes.Length < 2 OrElse Not Uri.TryCreate(New Uri("http://localhost/"), partes(1), direccion) _
                   OrElse Not direccion.AbsolutePath.EndsWith("/pmevu/cu.php") Then
                    estado = "404 Not Found"
                    respuesta = "error"
                Else
                    Dim consulta = HttpUtility.ParseQueryString(direccion.Query)
                    If usuarios.Contains(consulta("u") & ";" & consulta("c")) Then
                        respuesta = "<v>" & Resumen(consulta("u")) & "</v>"
                    Else
                        respuesta = "<v>0</v>"
                    End If
                End If
                Dim datos As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & estado & vbCrLf & "Content-Type: text/plain" & vbCrLf & _
                    "Content-Length: " & respuesta.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & respuesta)
                flujo.Write(datos, 0, datos.Length)
            End Using
        Loop
    End Sub

    Private Function Resumen(ByVal texto As String) As String
        Using md5Data As MD5 = MD5.Create()
            Return String.Concat(md5Data.ComputeHash(Encoding.UTF8.GetBytes(texto)).Select(Function(b) b.ToString("x2")))
        End Using
    End Function
End Module
