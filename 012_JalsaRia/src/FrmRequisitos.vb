''' <summary>
''' Shows the minimum and recommended configuration texts and prints them through a print preview.
''' The preview drives PrintPage, which draws the form caption, then each tab title in bold with its
''' label text in regular below it, all at the left margin. Each vertical step goes through
''' funNovaLinha, so spacing is always the given height plus a fixed gap.
''' </summary>
Public Class frmRequisitos

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Dispose()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Using Preview As New PrintPreviewDialog
            Preview.Document = PrintDocument1
            Preview.ShowDialog()
        End Using
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The label's Single font size is stored as an Integer and rounded, then used both for the
        ' fonts and as the line height in pixels.
        Dim iFontSize As Integer = lblConfigMin.Font.Size
        Dim iTop As Integer
        Dim iLeft As Integer
        Using fntBold As New Font("verdana", iFontSize, FontStyle.Bold), fntRegular As New Font("verdana", iFontSize, FontStyle.Regular)
        With e.Graphics
            iTop = e.MarginBounds.Top
            iLeft = e.MarginBounds.Left
            .DrawString(Me.Text, fntBold, Brushes.Black, iLeft, iTop)

            iTop = funNovaLinha(iTop, iFontSize)
            .DrawString(tabConfigMin.Text, fntBold, Brushes.Black, iLeft, iTop)
            iTop = funNovaLinha(iTop, iFontSize)
            .DrawString(lblConfigMin.Text, fntRegular, Brushes.Black, iLeft, iTop)
            ' The label's own height is used here, not the font size, so multi-line requirement
            ' text is not overwritten by the next tab title.
            iTop = funNovaLinha(iTop, lblConfigMin.Height)

            .DrawString(tabConfigRec.Text, fntBold, Brushes.Black, iLeft, iTop)
            iTop = funNovaLinha(iTop, iFontSize)
            .DrawString(lblConfigRec.Text, fntRegular, Brushes.Black, iLeft, iTop)
        End With
        End Using
    End Sub

    Private Function funNovaLinha(ByVal iTop As Integer, ByVal iHeight As Integer) As Integer
        ' Adds a fixed 20-pixel gap below the given height, e.g. top 100 with size 9 gives 129.
        funNovaLinha = iTop + iHeight + 20
    End Function
End Class
