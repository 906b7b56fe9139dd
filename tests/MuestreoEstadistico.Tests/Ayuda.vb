Imports System.Globalization
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's culture, its default form instances, and a way through
''' the message boxes that a path ends in.
''' </summary>
Friend Module Ayuda

    ''' <summary>The default instances that the program's own code uses (GenerarMuestra, ...).</summary>
    Public ReadOnly Property Ventanas As Muestreo_Estadístico.My.MyProject.MyForms
        Get
            Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
            Return Muestreo_Estadístico.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs accion. Each message box it opens is answered from a timer with respuesta, and the
    ''' texts of those boxes are returned in order.
    ''' </summary>
    Public Function Mensajes(ByVal accion As Action, Optional ByVal respuesta As DialogResult = DialogResult.OK) As List(Of String)
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
        Dim textos As New List(Of String)
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       Dim campo As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If campo IsNot Nothing AndAlso f.Visible Then
                                           textos.Add(CStr(campo.GetValue(f)))
                                           f.DialogResult = respuesta
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
            reloj.Dispose()
        End Try
        Return textos
    End Function

    ''' <summary>Adds one row per value, with a second column when condiciones is given.</summary>
    Public Sub Llenar(ByVal lista As ListView, ByVal valores() As String, Optional ByVal condiciones() As String = Nothing)
        For i As Integer = 0 To valores.Length - 1
            Dim fila As New ListViewItem(valores(i))
            If condiciones IsNot Nothing Then fila.SubItems.Add(condiciones(i))
            lista.Items.Add(fila)
        Next
    End Sub

    ''' <summary>A click on a menu item as the user gives it: Mono's PerformClick skips the menu's ItemClicked.</summary>
    Public Sub Pulsar(ByVal elemento As ToolStripItem)
        Dim metodo As MethodInfo = GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
        metodo.Invoke(elemento.Owner, New Object() {New ToolStripItemClickedEventArgs(elemento)})
    End Sub
End Module
