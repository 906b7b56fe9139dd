''' <summary>
''' Shows RTF instructions loaded from the application folder, and the accept button closes the
''' window.
''' </summary>
Public Class Instrucciones

    Private Sub btAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAceptar.Click
        Me.Close()
    End Sub

    Private Sub Instrucciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            RichTextBox1.LoadFile(My.Application.Info.DirectoryPath & "\Instrucciones\mu.rtf")
            RichTextBox1.BackColor = Color.White
        Catch ex As Exception
            ' If the file is missing or unreadable, only its error message is shown and the text
            ' box stays empty.
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
