<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOrdenIngreso
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.VisorOrden = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'VisorOrden
        '
        Me.VisorOrden.ActiveViewIndex = -1
        Me.VisorOrden.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisorOrden.Cursor = System.Windows.Forms.Cursors.Default
        Me.VisorOrden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VisorOrden.Location = New System.Drawing.Point(0, 0)
        Me.VisorOrden.Name = "VisorOrden"
        Me.VisorOrden.Size = New System.Drawing.Size(844, 684)
        Me.VisorOrden.TabIndex = 0
        Me.VisorOrden.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'FrmOrdenIngreso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 684)
        Me.Controls.Add(Me.VisorOrden)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOrdenIngreso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresión Orden de Ingreso"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VisorOrden As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
