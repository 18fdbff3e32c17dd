' Stand-in for Crystal Reports (a renderer that can't be had here): the report viewer control,
' written from the program's own calls. It shows the report as a white page of text lines: the
' report's texts, its data fields for the selected rows and its sums, suppressed objects left out.

Imports System.Drawing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private mOrigen As Object
        Private ReadOnly mLetra As New Font(FontFamily.GenericMonospace, 10.0!)
        Private Const Margen As Integer = 30

        Public Sub New()
            Me.AutoScroll = True
            Me.DoubleBuffered = True
            Me.BackColor = SystemColors.AppWorkspace
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property ToolPanelView() As ToolPanelViewType

        ''' <summary>
        ''' The report to show. Its rows are read now; its texts when the page is drawn, so texts
        ''' the program sets after this still show.
        ''' </summary>
        Public Property ReportSource() As Object
            Get
                Return mOrigen
            End Get
            Set(ByVal value As Object)
                mOrigen = value
                Dim informe As ReportDocument = TryCast(value, ReportDocument)
                If informe IsNot Nothing Then informe.Datos()
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim informe As ReportDocument = TryCast(mOrigen, ReportDocument)
            If informe Is Nothing Then Return
            Dim lineas As List(Of String) = informe.Lineas()
            Dim ancho As Integer = 0
            For Each linea As String In lineas
                ancho = Math.Max(ancho, CInt(e.Graphics.MeasureString(linea, mLetra).Width))
            Next
            Dim alto As Integer = lineas.Count * mLetra.Height
            Dim pagina As New Size(ancho + 2 * Margen, alto + 2 * Margen)
            If Me.AutoScrollMinSize <> pagina + New Size(2 * Margen, 2 * Margen) Then Me.AutoScrollMinSize = pagina + New Size(2 * Margen, 2 * Margen)
            e.Graphics.TranslateTransform(Me.AutoScrollPosition.X + Margen, Me.AutoScrollPosition.Y + Margen)
            e.Graphics.FillRectangle(Brushes.White, 0, 0, pagina.Width, pagina.Height)
            e.Graphics.DrawRectangle(Pens.Black, 0, 0, pagina.Width, pagina.Height)
            For i As Integer = 0 To lineas.Count - 1
                e.Graphics.DrawString(lineas(i), mLetra, Brushes.Black, Margen, Margen + i * mLetra.Height)
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mLetra.Dispose()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
