Public Class DsFormReparaciones

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()

    End Sub

End Class
