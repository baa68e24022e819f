Option Compare Text

Imports System.Drawing.Printing

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

#Region "TEMPLATES"

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim drawFont As Font = CZA
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

        'Pass the margin area width & height
        Dim layoutSize As New SizeF(e.MarginBounds.Width, _
                                    e.MarginBounds.Height)

        ' Measure the needed size for the text
        Dim fmt As StringFormat = StringFormat.GenericTypographic
        Dim meas As SizeF
        Dim n As Integer
        Dim chars As Integer
        ' n receives how many characters fit in the margin area. Measuring with the same font,
        ' size and format as DrawString keeps n matched to what is drawn below.
        meas = e.Graphics.MeasureString(Mid(CNA, CInt(CMA)), drawFont, layoutSize, fmt, n, chars)

        ' Create rectangle for text within the margins
        Dim r As New RectangleF(e.MarginBounds.Left, _
                                e.MarginBounds.Top, _
                                e.MarginBounds.Width, _
                                e.MarginBounds.Height)
        e.Graphics.DrawString(Mid(CNA, CInt(CMA), n), drawFont, Brushes.Black, r, fmt)
        ' This moves the start to the first character not yet printed. For example, from 1 with
        ' 1200 characters fitting per page, later pages start at 1201 and 2401.
        CMA += n
        ' Another page is requested only while the position is still at or below the text length.
        e.HasMorePages = CMA <= Len(CNA)

    End Sub

    ''' <summary>
    ''' This works the same way as PrintDocument1 and shares CMA, CNA and CZA with it.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim drawFont As Font = CZA
        e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit

        'Pass the margin area width & height
        Dim layoutSize As New SizeF(e.MarginBounds.Width, _
                                    e.MarginBounds.Height)

        ' Measure the needed size for the text
        Dim fmt As StringFormat = StringFormat.GenericTypographic
        Dim meas As SizeF
        Dim n As Integer
        Dim chars As Integer
        meas = e.Graphics.MeasureString(Mid(CNA, CInt(CMA)), drawFont, layoutSize, fmt, n, chars)

        ' Create rectangle for text within the margins
        Dim r As New RectangleF(e.MarginBounds.Left, _
                                e.MarginBounds.Top, _
                                e.MarginBounds.Width, _
                                e.MarginBounds.Height)
        e.Graphics.DrawString(Mid(CNA, CInt(CMA), n), drawFont, Brushes.Black, r, fmt)
        CMA += n
        e.HasMorePages = CMA <= Len(CNA)

    End Sub

#End Region

End Class
