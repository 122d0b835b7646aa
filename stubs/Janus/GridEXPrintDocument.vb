' Stand-in for the Janus GridEX print document (Janus.Windows.GridEX.GridEXPrintDocument), which
' can't be had here: prints the grid's shown rows and columns as a table, with a header and a
' footer line, over as many pages as needed.
Imports System.Drawing.Printing

Namespace Janus.Windows.GridEX

    Public Class GridEXPrintDocument
        Inherits PrintDocument

        Private mProssima As Integer

        Public Property GridEX As GridEX
        Public Property PageHeaderCenter As String = ""
        Public Property PageFooterCenter As String = ""
        Public Property PrintCellBackground As Boolean = True

        Protected Overrides Sub OnBeginPrint(ByVal e As PrintEventArgs)
            MyBase.OnBeginPrint(e)
            mProssima = 0
        End Sub

        ' Mono's preview draws every page on portrait paper: a landscape page is previewed on paper
        ' turned the other way.
        Protected Overrides Sub OnQueryPageSettings(ByVal e As QueryPageSettingsEventArgs)
            MyBase.OnQueryPageSettings(e)
            If e.PageSettings.Landscape AndAlso PrintController.IsPreview Then
                e.PageSettings.PaperSize = New PaperSize(e.PageSettings.PaperSize.PaperName, e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
                e.PageSettings.Landscape = False
            End If
        End Sub

        Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
            MyBase.OnPrintPage(e)
            Dim g As Graphics = e.Graphics
            ' On a printer Mono places text in points and lines in hundredths of an inch: in points
            ' scaled to hundredths both go to the same place.
            If Not PrintController.IsPreview Then
                g.PageUnit = GraphicsUnit.Point
                g.Transform = New Drawing2D.Matrix(0.72!, 0, 0, 0.72!, 0, 0)
            End If
            Dim area As Rectangle = e.MarginBounds
            Using carattere As New Font(If(GridEX IsNot Nothing, GridEX.Font, SystemFonts.DefaultFont).FontFamily, 8.0!),
                  grassetto As New Font(carattere, FontStyle.Bold),
                  centro As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center},
                  cella As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                Dim h As Single = carattere.GetHeight(g) + 4
                g.DrawString(PageHeaderCenter, grassetto, Brushes.Black, New RectangleF(area.Left, area.Top, area.Width, h), centro)
                g.DrawString(PageFooterCenter, carattere, Brushes.Black, New RectangleF(area.Left, area.Bottom - h, area.Width, h), centro)
                If GridEX Is Nothing OrElse GridEX.RootTable.Columns.Count = 0 Then Exit Sub

                ' Column widths are those of the layout, scaled to the page width.
                Dim colonne As List(Of GridEXColumn) = GridEX.RootTable.Columns.Lista
                Dim totale As Single = colonne.Sum(Function(c) Math.Max(c.Width, 1))
                Dim x(colonne.Count) As Single
                x(0) = area.Left
                For i As Integer = 0 To colonne.Count - 1
                    x(i + 1) = x(i) + Math.Max(colonne(i).Width, 1) * area.Width / totale
                Next

                Dim y As Single = area.Top + h * 2
                Dim fondo As Single = area.Bottom - h * 2
                ' Column captions on every page.
                For i As Integer = 0 To colonne.Count - 1
                    Dim r As New RectangleF(x(i), y, x(i + 1) - x(i), h)
                    If PrintCellBackground Then g.FillRectangle(Brushes.Gainsboro, r)
                    g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
                    g.DrawString(colonne(i).Caption, grassetto, Brushes.Black, Dentro(r), cella)
                Next
                y += h

                Dim righe As List(Of GridEXRow) = GridEX.Mostrate
                While mProssima < righe.Count AndAlso y + h <= fondo
                    Dim riga As GridEXRow = righe(mProssima)
                    For i As Integer = 0 To colonne.Count - 1
                        Dim r As New RectangleF(x(i), y, x(i + 1) - x(i), h)
                        g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
                        Dim testo As String = riga.Testo(colonne(i))
                        If colonne(i).IsCheck Then testo = If(GridEXRow.SiNo(riga.Valore(colonne(i))), "X", "")
                        g.DrawString(testo, carattere, Brushes.Black, Dentro(r), cella)
                    Next
                    y += h
                    mProssima += 1
                End While
                e.HasMorePages = mProssima < righe.Count
            End Using
        End Sub

        Private Shared Function Dentro(ByVal r As RectangleF) As RectangleF
            Return New RectangleF(r.X + 2, r.Y, Math.Max(r.Width - 3, 1), r.Height)
        End Function

    End Class

End Namespace
