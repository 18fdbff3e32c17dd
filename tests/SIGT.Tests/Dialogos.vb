' Test helper: answers the modal windows a job opens (MsgBox, InputBox, Mensajes, forms shown with
' ShowDialog), so the program's own code runs unattended under Xvfb, and keeps what they said.

Imports System.Reflection
Imports System.Windows.Forms

Public Class Dialogos

    ''' <summary>Texts of the modal windows answered, in order (a message box's message, or the
    ''' texts of the window's labels).</summary>
    Public ReadOnly Textos As New List(Of String)

    ''' <summary>Runs accion on this thread. Each modal window it opens gets respuestas(i) (the
    ''' last one repeats; OK when none), and its first TextBox gets entradas(i) first if given.</summary>
    Public Shared Function Responder(ByVal accion As Action, ByVal respuestas() As DialogResult, Optional ByVal entradas() As String = Nothing) As Dialogos
        Dim d As New Dialogos
        Dim contestados As New HashSet(Of Form)
        Using reloj As New Timer With {.Interval = 100}
            AddHandler reloj.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If f.Modal AndAlso f.Visible AndAlso Not contestados.Contains(f) Then
                            Dim i = contestados.Count
                            contestados.Add(f)
                            d.Textos.Add(TextoDe(f))
                            If entradas IsNot Nothing AndAlso i < entradas.Length AndAlso entradas(i) IsNot Nothing Then
                                Dim caja = Controles(f).OfType(Of TextBox).FirstOrDefault()
                                If caja IsNot Nothing Then caja.Text = entradas(i)
                            End If
                            f.DialogResult = If(respuestas.Length = 0, DialogResult.OK, respuestas(Math.Min(i, respuestas.Length - 1)))
                        End If
                    Next
                End Sub
            reloj.Start()
            accion()
            Application.DoEvents()
        End Using
        Return d
    End Function

    Public Shared Function Responder(ByVal accion As Action) As Dialogos
        Return Responder(accion, New DialogResult() {})
    End Function

    Private Shared Function TextoDe(ByVal f As Form) As String
        Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If campo IsNot Nothing Then Return CStr(campo.GetValue(f))
        Return String.Join(" ", Controles(f).OfType(Of Label).Select(Function(l) l.Text))
    End Function

    Private Shared Function Controles(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(h) {h}.Concat(Controles(h)))
    End Function
End Class
