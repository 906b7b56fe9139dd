' Stand-in for Excel.Application, which can't be had here. It holds just the members that the
' program calls late-bound (Workbooks.Open, Workbooks(name).activate, Range(cell).Value,
' Workbooks.close, Quit) and reads real .xls and .xlsx files through ExcelDataReader.
Imports System.IO
Imports System.Runtime.InteropServices
Imports ExcelDataReader

<ComVisible(True), ProgId("Excel.Application")>
Public Class ExcelApplication
    Public ReadOnly Property Workbooks As New LibrosExcel(Me)
    Friend Property LibroActivo As LibroExcel

    ''' <summary>A cell of the active workbook's first sheet, such as "a1" or "B12".</summary>
    Public Function Range(ByVal celda As String) As CeldaExcel
        Dim letras As String = New String(celda.TakeWhile(AddressOf Char.IsLetter).ToArray()).ToUpperInvariant()
        Dim columna As Integer = 0
        For Each letra As Char In letras
            columna = columna * 26 + (AscW(letra) - AscW("A"c) + 1)
        Next
        Return New CeldaExcel(LibroActivo.Valor(CInt(celda.Substring(letras.Length)) - 1, columna - 1))
    End Function

    ''' <summary>Ends the application: every workbook it holds is closed.</summary>
    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

Public Class LibrosExcel
    Private ReadOnly aplicacion As ExcelApplication
    Private ReadOnly abiertos As New List(Of LibroExcel)

    Friend Sub New(ByVal aplicacion As ExcelApplication)
        Me.aplicacion = aplicacion
    End Sub

    ''' <summary>Opens a workbook by its path, as Excel does, and makes it the active one.</summary>
    Public Function Open(ByVal FileName As String) As LibroExcel
        Dim libro As New LibroExcel(aplicacion, FileName)
        abiertos.Add(libro)
        aplicacion.LibroActivo = libro
        Return libro
    End Function

    ''' <summary>An open workbook, by its file name.</summary>
    Default Public ReadOnly Property Item(ByVal nombre As String) As LibroExcel
        Get
            Return abiertos.First(Function(l) String.Equals(l.Name, nombre, StringComparison.OrdinalIgnoreCase))
        End Get
    End Property

    Public Sub Close()
        abiertos.Clear()
        aplicacion.LibroActivo = Nothing
    End Sub
End Class

Public Class LibroExcel
    Private ReadOnly aplicacion As ExcelApplication
    Private ReadOnly filas As New List(Of Object())
    Public ReadOnly Property Name As String

    Friend Sub New(ByVal aplicacion As ExcelApplication, ByVal ruta As String)
        Me.aplicacion = aplicacion
        Name = Path.GetFileName(ruta)
        ' The first sheet, row by row: Double for numbers, String for text, Nothing when empty.
        Using fichero As FileStream = File.OpenRead(ruta), lector As IExcelDataReader = ExcelReaderFactory.CreateReader(fichero)
            While lector.Read()
                Dim fila(lector.FieldCount - 1) As Object
                lector.GetValues(fila)
                filas.Add(fila)
            End While
        End Using
    End Sub

    Public Sub Activate()
        aplicacion.LibroActivo = Me
    End Sub

    Friend Function Valor(ByVal fila As Integer, ByVal columna As Integer) As Object
        If fila >= filas.Count OrElse columna >= filas(fila).Length OrElse filas(fila)(columna) Is DBNull.Value Then Return Nothing
        Return filas(fila)(columna)
    End Function
End Class

Public Class CeldaExcel
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal valor As Object)
        Value = valor
    End Sub
End Class
