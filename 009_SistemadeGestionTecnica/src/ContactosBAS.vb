''' <summary>
''' Read-only view of a BAS client's contact. FormConsultaVendedor fills the boxes through the
''' default instance and shows it with ShowDialog.
''' </summary>
Public Class ContactosBAS

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
