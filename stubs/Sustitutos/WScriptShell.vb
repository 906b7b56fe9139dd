' Stand-in for the Windows script host's WScript.Shell, which can't be had here. It holds just
' the two members that Opciones calls late-bound, RegRead and RegWrite, on Microsoft.Win32.Registry.
' A key ending in "\" names that key's default value; RegRead throws for a missing key or value.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

<ComVisible(True), ProgId("WScript.Shell")>
Public Class WScriptShell

    Public Function RegRead(ByVal clave As String) As Object
        Dim subclave As String = Nothing, nombre As String = Nothing
        Using k As RegistryKey = Raiz(clave, subclave, nombre).OpenSubKey(subclave)
            Dim valor As Object = If(k Is Nothing, Nothing, k.GetValue(nombre))
            If valor Is Nothing Then Throw New ArgumentException("No se puede leer la clave del registro """ & clave & """.")
            Return valor
        End Using
    End Function

    Public Sub RegWrite(ByVal clave As String, ByVal valor As Object)
        Dim subclave As String = Nothing, nombre As String = Nothing
        Using k As RegistryKey = Raiz(clave, subclave, nombre).CreateSubKey(subclave)
            k.SetValue(nombre, valor)
        End Using
    End Sub

    ''' <summary>Splits "HKEY_CLASSES_ROOT\a\b\c" into its root, the subkey "a\b" and the value "c".</summary>
    Private Shared Function Raiz(ByVal clave As String, ByRef subclave As String, ByRef nombre As String) As RegistryKey
        Dim primera As Integer = clave.IndexOf("\"c), ultima As Integer = clave.LastIndexOf("\"c)
        subclave = clave.Substring(primera + 1, Math.Max(ultima - primera - 1, 0))
        nombre = clave.Substring(ultima + 1)
        Select Case clave.Substring(0, primera).ToUpperInvariant()
            Case "HKEY_CLASSES_ROOT", "HKCR" : Return Registry.ClassesRoot
            Case "HKEY_CURRENT_USER", "HKCU" : Return Registry.CurrentUser
            Case "HKEY_LOCAL_MACHINE", "HKLM" : Return Registry.LocalMachine
            Case Else : Throw New ArgumentException("Raíz del registro desconocida: " & clave)
        End Select
    End Function
End Class
