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
        ConReloj(accion, Sub(reloj)
                             For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                 Dim campo As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                 If campo IsNot Nothing AndAlso f.Visible Then
                                     textos.Add(CStr(campo.GetValue(f)))
                                     f.DialogResult = respuesta
                                 End If
                             Next
                         End Sub)
        Return textos
    End Function

    ''' <summary>
    ''' Runs accion while a timer on this thread calls enCadaTick every 50 ms; it keeps ticking
    ''' inside the modal loops that accion opens.
    ''' </summary>
    Private Sub ConReloj(ByVal accion As Action, ByVal enCadaTick As Action(Of System.Windows.Forms.Timer))
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub() enCadaTick(reloj)
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
            reloj.Dispose()
        End Try
    End Sub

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
        Llamar(elemento.Owner, "OnItemClicked", New ToolStripItemClickedEventArgs(elemento))
    End Sub

    ''' <summary>
    ''' Runs abrir, which shows a T modally, and hands that dialog to usar from a timer once it is
    ''' open; usar ends by closing it.
    ''' </summary>
    Public Sub ConDialogo(Of T As Form)(ByVal abrir As Action, ByVal usar As Action(Of T))
        ConReloj(abrir, Sub(reloj)
                            Dim d As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
                            If d IsNot Nothing Then
                                reloj.Stop()
                                usar(d)
                            End If
                        End Sub)
    End Sub

    ''' <summary>Opens a window from MenuElegirME as the user does, and returns it.</summary>
    Public Function DesdeMenu(Of T As Form)(ByVal opcion As Func(Of MenuElegirME, RadioButton)) As T
        Ventanas.Principal.Show()
        Dim menu = Ventanas.MenuElegirME
        menu.MdiParent = Ventanas.Principal
        menu.Show()
        opcion(menu).Checked = True
        menu.btAceptar.PerformClick()
        Return Ventanas.Principal.MdiChildren.OfType(Of T).Last()
    End Function

    Public Function Columna(ByVal lista As ListView, ByVal c As Integer) As String()
        Return lista.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(c).Text).ToArray()
    End Function

    ''' <summary>A double click on a control, as the user gives it.</summary>
    Public Sub DobleClic(ByVal control As Control)
        Llamar(control, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ''' <summary>The folder of the test workbooks, ending in its separator, as the imports pass it.</summary>
    Public ReadOnly Property CarpetaDatos As String
        Get
            Return IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../datos")) & IO.Path.DirectorySeparatorChar
        End Get
    End Property

    ''' <summary>Calls a method that is not public: an import of the program that starts in a file dialog, a hidden button's handler, or a control's own event raiser.</summary>
    Public Sub Llamar(ByVal objeto As Object, ByVal metodo As String, ParamArray argumentos() As Object)
        objeto.GetType.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(objeto, argumentos)
    End Sub
End Module
