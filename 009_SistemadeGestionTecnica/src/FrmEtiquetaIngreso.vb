Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Label viewer: one label per device of the order, with the order number and the client the
''' caller passes. The caller fills the public fields before showing the form.
''' </summary>
Public Class FrmEtiquetaIngreso
    Public Numero As String
    Public RazonSocial As String

    Private Sub FrmEtiquetaIngreso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Reporte As New ReportDocument
        Reporte.Load("EtiquetaIngreso.rpt")
        Reporte.RecordSelectionFormula = "{OrdenServicio.Numero} = '" & Replace(Numero, "'", "''") & "'"
        Me.VisorEtiqueta.ReportSource = Reporte

        Dim txtNumero As TextObject = Reporte.ReportDefinition.ReportObjects("txtNumero")
        txtNumero.Text = Numero
        Dim txtRazonSocial As TextObject = Reporte.ReportDefinition.ReportObjects("txtRazonSocial")
        txtRazonSocial.Text = RazonSocial

    End Sub

    ''' <summary>
    ''' Shown again while still open (the next order, or a reprint), it loads the report again.
    ''' </summary>
    Public Shadows Sub Show()
        If Me.Visible Then FrmEtiquetaIngreso_Load(Me, EventArgs.Empty)
        MyBase.Show()
    End Sub
End Class
