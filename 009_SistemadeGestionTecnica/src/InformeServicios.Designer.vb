<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InformeServicios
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
        Me.VisorServicio = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'VisorServicio
        '
        Me.VisorServicio.ActiveViewIndex = -1
        Me.VisorServicio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisorServicio.Cursor = System.Windows.Forms.Cursors.Default
        Me.VisorServicio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VisorServicio.Location = New System.Drawing.Point(0, 0)
        Me.VisorServicio.Name = "VisorServicio"
        Me.VisorServicio.Size = New System.Drawing.Size(834, 674)
        Me.VisorServicio.TabIndex = 0
        Me.VisorServicio.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'InformeServicios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 674)
        Me.Controls.Add(Me.VisorServicio)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InformeServicios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresión Informe de Servicios"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents VisorServicio As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
