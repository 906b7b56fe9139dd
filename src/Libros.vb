''' <summary>
''' What the Excel imports share.
''' </summary>
Module Libros

    ''' <summary>
    ''' Opens the workbook at ruta in the Excel instance aplicacion. If it cannot be opened, Excel
    ''' is told to quit and the error goes on to the caller.
    ''' </summary>
    Public Sub abrir_libro(ByVal aplicacion As Object, ByVal ruta As String)
        Try
            aplicacion.Workbooks.Open(FileName:=ruta)
        Catch ex As Exception
            aplicacion.Quit()
            Throw
        End Try
    End Sub
End Module
