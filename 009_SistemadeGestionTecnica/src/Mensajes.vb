''' <summary>
''' Message form whose accept button closes it, and that is all it does.
''' </summary>
Public Class Mensajes

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Me.Close()
    End Sub

End Class
