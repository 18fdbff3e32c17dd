Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Service order viewer: the order's devices with their faults, plus the contact and phone the
''' caller chose. The caller fills the public fields before showing the form.
''' </summary>
Public Class FrmOrdenIngreso
    Public orden As String
    Public Contacto As String
    Public Telefono As String

    Private Sub FrmOrdenIngreso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Reporte As New ReportDocument
        Reporte.Load("OrdenIngreso.rpt")
        Reporte.RecordSelectionFormula = "{OrdenServicio.Numero} = '" & Replace(orden, "'", "''") & "'"
        Me.VisorOrden.ReportSource = Reporte

        Dim txtOrden As TextObject = Reporte.ReportDefinition.ReportObjects("txtOrden")
        txtOrden.Text = orden
        Dim txtContacto As TextObject = Reporte.ReportDefinition.ReportObjects("txtContacto")
        txtContacto.Text = Contacto
        Dim txtTelefono As TextObject = Reporte.ReportDefinition.ReportObjects("txtTelefono")
        txtTelefono.Text = Telefono

    End Sub

    ''' <summary>
    ''' Shown again while still open (the next order, or a reprint), it loads the report again.
    ''' </summary>
    Public Shadows Sub Show()
        If Me.Visible Then FrmOrdenIngreso_Load(Me, EventArgs.Empty)
        MyBase.Show()
    End Sub
End Class
