<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEtiquetaIngreso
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
        Me.VisorEtiqueta = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'VisorEtiqueta
        '
        Me.VisorEtiqueta.ActiveViewIndex = -1
        Me.VisorEtiqueta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VisorEtiqueta.Cursor = System.Windows.Forms.Cursors.Default
        Me.VisorEtiqueta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VisorEtiqueta.Location = New System.Drawing.Point(0, 0)
        Me.VisorEtiqueta.Name = "VisorEtiqueta"
        Me.VisorEtiqueta.Size = New System.Drawing.Size(520, 600)
        Me.VisorEtiqueta.TabIndex = 0
        Me.VisorEtiqueta.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'FrmEtiquetaIngreso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 600)
        Me.Controls.Add(Me.VisorEtiqueta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEtiquetaIngreso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresión Etiquetas de Ingreso"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VisorEtiqueta As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
