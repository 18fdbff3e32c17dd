Namespace My

    Partial Friend Class MyApplication

        ' Antes del menú principal, el usuario se identifica; si cancela, el programa termina.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If FormLogin.ShowDialog() <> DialogResult.OK Then
                e.Cancel = True
            End If
        End Sub

    End Class

End Namespace
