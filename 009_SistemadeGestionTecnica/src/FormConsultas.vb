''' <summary>
''' Windows form with an empty load handler, and a WebBrowser1 document-completed handler whose Try
''' block shows a message box when an exception is caught.
''' </summary>
Public Class FormConsultas

    Private Sub FormConsultas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try


        Catch ex As Exception
            MsgBox("error capturado")
        End Try
    End Sub

End Class
