Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Implements a login form that checks a user name and password against a remote web service before
''' opening the Principal form. On load, it looks at the first command-line argument and, if it
''' names an existing .xls or .xlsx file, keeps that path in escanear_fichero and fichero. The entry
''' button hashes the input with MD5 and downloads the server's reply through mostrar_codigo. It
''' compares the text between &lt;v&gt; and &lt;/v&gt; with the MD5 of the trimmed user name. On a
''' match, the saved file state and the user name are copied onto Principal before that form is
''' shown.
''' </summary>
Public Class Login


    ''' <summary>
    ''' Set only in Login_Load, and true only when the argument file has an accepted extension;
    ''' btEntrar_Click forwards it to Principal.
    ''' </summary>
    Dim escanear_fichero As Boolean
    Dim fichero As String


    ''' <summary>
    ''' Encodes the text as UTF-8 and hashes it, so any input gives a 16-byte hash and a
    ''' 32-character lowercase hex string.
    ''' </summary>
    Function MD5(ByVal strData As String) As String

        Dim md5Data As MD5CryptoServiceProvider

        Dim arrData() As Byte
        Dim arrHash() As Byte

        md5Data = New MD5CryptoServiceProvider

        'convierte el string en un array de bytes
        arrData = Encoding.UTF8.GetBytes(strData)

        'el array se pasa a la funciòn hash
        'que nos devuelve un array de bytes que contiene el hash
        arrHash = md5Data.ComputeHash(arrData)

        'se libera el objeto
        md5Data = Nothing

        'se retorna el valor
        Return ByteArrayToString(arrHash)
    End Function

    ''' <summary>
    ''' Each byte becomes two uppercase hex digits, and the whole string is then lowercased, so byte
    ''' 171 gives "AB" and then "ab".
    ''' </summary>
    Private Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim sb As New System.Text.StringBuilder(arrInput.Length)

        Dim i As Integer
        For i = 0 To arrInput.Length - 1
            sb.Append(arrInput(i).ToString("X2"))
        Next

        Return sb.ToString().ToLower
    End Function

    ''' <summary>
    ''' Returns the body of the page as ASCII text with spaces trimmed, or an empty string when the
    ''' address is empty, is about:blank, or the download fails.
    ''' </summary>
    Private Function mostrar_codigo(ByVal direccion As String) As String
        Dim valor As String
        Dim no_buscar As Integer
        Dim wc As New System.Net.WebClient
        valor = ""

        no_buscar = 0
        If String.IsNullOrEmpty(direccion) Then
            MsgBox("Dirección vacía.")
            no_buscar = 1
        End If

        If direccion.Equals("about:blank") Then
            MsgBox("Dirección blanca.")
            no_buscar = 1
        End If

        If Not direccion.StartsWith("http://") And Not direccion.StartsWith("https://") Then
            direccion = "http://" + direccion
        End If

        If no_buscar <> 1 Then
            Try
                valor = System.Text.Encoding.ASCII.GetString(wc.DownloadData(New System.Uri(direccion)))
            Catch ex As Exception When String.IsNullOrEmpty(valor)
                valor = ""
            End Try
        End If
        Return valor.Trim(" ")
    End Function

    ''' <summary>
    ''' Waits without freezing the form by pumping messages with DoEvents until the stop time
    ''' passes.
    ''' </summary>
    Private Sub esperar(ByVal nSecs As Double)
        ' The seconds are built into a TimeSpan string with any comma turned into a dot, so 0.1
        ' gives "0.00:00:0.1", which is a tenth of a second.
        Dim t As String = "0.00:00:" & nSecs.ToString.Replace(",", ".")
        Dim interval As TimeSpan = TimeSpan.Parse(t)
        Dim StopTime As DateTime = DateTime.Now.Add(interval)
        Do While (DateTime.Compare(DateTime.Now, StopTime) < 0)
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Strings of zero or one character come back unchanged, and longer ones are copied from the
    ''' end, so "abc" gives "cba".
    ''' </summary>
    Private Function Reverse(ByVal value As String) As String
        If value.Length > 1 Then
            Dim reversedstring As New StringBuilder
            Dim counter As Integer
            For counter = value.Length - 1 To 0 Step -1
                reversedstring.Append(value.Chars(counter))
            Next
            Return reversedstring.ToString
        Else
            Return value
        End If
    End Function

    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pnCargando.Visible = False
        pnPrincipal.Visible = True
        escanear_fichero = False
        fichero = ""
        If My.Application.CommandLineArgs.Count > 0 Then
            ' Compares the last four characters of the path, so "datos.xls" is accepted.
            If System.IO.File.Exists(My.Application.CommandLineArgs.Item(0).ToString) AndAlso My.Application.CommandLineArgs.Item(0).ToString.Substring(My.Application.CommandLineArgs.Item(0).ToString.Length - 4, 4) = ".xls" Then
                escanear_fichero = True
                fichero = My.Application.CommandLineArgs.Item(0).ToString
            ElseIf System.IO.File.Exists(My.Application.CommandLineArgs.Item(0).ToString) AndAlso My.Application.CommandLineArgs.Item(0).ToString.Substring(My.Application.CommandLineArgs.Item(0).ToString.Length - 5, 5) = ".xlsx" Then
                escanear_fichero = True
                fichero = My.Application.CommandLineArgs.Item(0).ToString
            ElseIf System.IO.File.Exists(My.Application.CommandLineArgs.Item(0).ToString) AndAlso (My.Application.CommandLineArgs.Item(0).ToString.Substring(My.Application.CommandLineArgs.Item(0).ToString.Length - 4, 4) <> ".xls" OrElse My.Application.CommandLineArgs.Item(0).ToString.Substring(My.Application.CommandLineArgs.Item(0).ToString.Length - 5, 5) <> ".xlsx") Then
                MsgBox("El formato del fichero no es compatible con el programa.", MsgBoxStyle.Information, "Información")
            End If

        End If
        txtUsuario.Focus()
    End Sub

    ''' <summary>
    ''' Fails when either box is empty or holds only spaces.
    ''' </summary>
    Private Function es_valido() As Boolean
        Dim x = True
        If txtUsuario.Text.Trim(" ") = "" Or txtPassword.Text.Trim(" ") = "" Or txtUsuario.Text.Length <= 0 Or txtPassword.Text.Length <= 0 Then
            x = False
        End If

        Return x
    End Function

    Private Sub btEntrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEntrar.Click
        If My.Computer.Network.IsAvailable Then

            ' The panel stays disabled with a wait cursor until the end of this branch, whatever
            ' the outcome.
            pnPrincipal.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            Try
                Dim texto_md5_auth As String = ""
                Dim texto_md5_login As String = ""
                Dim cadena As String = ""
                Dim comparacion As String = ""

                Dim b As Integer = 0
                Dim a As Integer = 0

                If es_valido() Then
                    pnCargando.Visible = True
                    pnPrincipal.Visible = False
                    ' The short pause lets the loading panel paint before the blocking download
                    ' starts.
                    esperar(0.1)
                    Dim var_md5 As String = MD5(txtUsuario.Text + txtPassword.Text)
                    ' The user name and password are escaped so that characters such as & or
                    ' spaces cannot break the query string.
                    cadena = mostrar_codigo("http://validacion.example/~usuario/pmevu/cu.php?u=" & Uri.EscapeDataString(txtUsuario.Text) & "&c=" & Uri.EscapeDataString(txtPassword.Text) & "&v=" & var_md5)
                    ' The reply is rejected unless it holds both tags and contains no "error" in
                    ' any letter case.
                    If Not cadena.Contains("<v>") Or Not cadena.Contains("</v>") Or cadena.ToLower.Contains("error") Then
                        MsgBox("Atención: Se ha producido un error al intentar loguearse. Puede que el servidor no esté disponible en estos momentos. Vuelve a intentarlo más tarde.", MsgBoxStyle.Information, "Información")
                    Else
                        texto_md5_auth = MD5(txtUsuario.Text.Trim(" "))
                        a = cadena.IndexOf("<v>")
                        b = cadena.IndexOf("</v>")
                        ' With a reply of "<v>abc</v>", a is 0 and b is 6, so Substring(3, 3)
                        ' returns "abc".
                        texto_md5_login = cadena.Substring(a + 3, b - a - 3)
                        ' The expected value depends only on the trimmed user name, not on the
                        ' password.
                        If texto_md5_auth = texto_md5_login Then
                            ' These shared fields must be set before Show so that Principal can
                            ' read them.
                            Principal.escanear_fichero = escanear_fichero
                            Principal.fichero = fichero
                            Principal.nombre_usuario = txtUsuario.Text.Trim(" ")
                            Principal.Show()
                        Else
                            MsgBox("El nombre de usuario o la contraseña son incorrectos.", MsgBoxStyle.Information, "Atención")
                            Try
                                Me.ActiveControl = txtUsuario
                                txtUsuario.Focus()
                                If txtUsuario.Text.Length > 0 Then txtUsuario.SelectAll()
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                    ' Brings the form back after both the success path and the failure messages.
                    pnCargando.Visible = False
                    pnPrincipal.Visible = True
                Else
                    MsgBox("Compruebe que el usuario y la contraseña no estén vacíos.", MsgBoxStyle.Information, "Información")
                End If
            Catch ex As Exception
                ' Any exception also restores the panels, so the form is never left on the loading
                ' view.
                pnCargando.Visible = False
                pnPrincipal.Visible = True
                MsgBox("Atención: Se ha producido un error al intentar loguearse. Vuelve a intentarlo más tarde.", MsgBoxStyle.Information, "Información")

            End Try
            Me.Cursor = Cursors.Default
            pnPrincipal.Enabled = True
        Else
            MsgBox("Atención: No está conectado a internet. Es necesario para realizar la validación.", MsgBoxStyle.Information, "Información")
        End If
    End Sub


    Private Sub txtUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUsuario.Click

    End Sub

    Private Sub txtPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.Click

    End Sub

    ''' <summary>
    ''' Selecting existing text on focus lets new typing replace it at once.
    ''' </summary>
    Private Sub txtUsuario_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUsuario.GotFocus
        Try
            If txtUsuario.Text.Length > 0 Then txtUsuario.SelectAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtPassword_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.GotFocus
        Try
            If txtPassword.Text.Length > 0 Then txtPassword.SelectAll()
        Catch ex As Exception
        End Try
    End Sub
End Class
