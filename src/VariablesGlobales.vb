''' <summary>
''' Shared values: the version shown in the title and a form-open counter.
''' </summary>
Public Class VariablesGlobales

    Public Shared generar_muestra_abierto As Integer
    Public Shared version_actual_a_mostrar As String = "1.0.4.1"

End Class
