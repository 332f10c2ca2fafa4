' Stand-in for the charting library System.Windows.Forms.DataVisualization: prints a chart as it
' is drawn on screen.
Imports System.Drawing.Printing

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class PrintingManager

        Private ReadOnly chart As Chart

        Friend Sub New(chart As Chart)
            Me.chart = chart
        End Sub

        ''' <summary>Shows, modal, the preview of one page that holds the chart fitted into its
        ''' margins.</summary>
        Public Sub PrintPreview()
            Using document As New PrintDocument, preview As New PrintPreviewDialog With {.Document = document}
                AddHandler document.PrintPage, AddressOf PrintPage
                preview.ShowDialog()
            End Using
        End Sub

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            Dim scale = Math.Min(e.MarginBounds.Width / chart.Width, e.MarginBounds.Height / chart.Height)
            e.Graphics.TranslateTransform(e.MarginBounds.Left, e.MarginBounds.Top)
            e.Graphics.ScaleTransform(CSng(scale), CSng(scale))
            e.Graphics.SetClip(chart.ClientRectangle)
            chart.Draw(e.Graphics)
        End Sub

    End Class

End Namespace
