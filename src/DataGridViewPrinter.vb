''' <summary>
''' Draws a DataGridView onto printed pages, one page a call, its header row first on every page.
''' DrawDataGridView returns True while rows are left for another page. A centred grid stands in
''' the middle of the page's width; otherwise it starts at the left margin.
''' </summary>
Public Class DataGridViewPrinter
    Private ReadOnly dgvToPrint As DataGridView
    Private ReadOnly bCenterOnPage As Boolean
    Private iNextRow As Integer

    Public Sub New(ByVal dgv As DataGridView, ByVal bCenter As Boolean)
        dgvToPrint = dgv
        bCenterOnPage = bCenter
    End Sub

    Public Function DrawDataGridView(ByVal g As Graphics) As Boolean
        Dim fnt As Font = dgvToPrint.Font
        Dim iRowHeight As Integer = CInt(fnt.GetHeight(g)) + 6
        Dim iPageBottom As Single = g.VisibleClipBounds.Bottom - 40
        Dim y As Single = 40
        DrawRow(g, fnt, y, Nothing)
        y += iRowHeight
        Do While iNextRow < dgvToPrint.Rows.Count AndAlso y + iRowHeight <= iPageBottom
            If Not dgvToPrint.Rows(iNextRow).IsNewRow Then
                DrawRow(g, fnt, y, dgvToPrint.Rows(iNextRow))
                y += iRowHeight
            End If
            iNextRow += 1
        Loop
        If iNextRow < dgvToPrint.Rows.Count Then Return True
        iNextRow = 0
        Return False
    End Function

    ' Nothing for the row draws the column headers.
    Private Sub DrawRow(ByVal g As Graphics, ByVal fnt As Font, ByVal y As Single, ByVal dgvRow As DataGridViewRow)
        Dim x As Single = 40
        If bCenterOnPage Then x = (g.VisibleClipBounds.Width - dgvToPrint.Columns.GetColumnsWidth(DataGridViewElementStates.Visible)) / 2
        For Each col As DataGridViewColumn In dgvToPrint.Columns
            If col.Visible Then
                Dim sText As String = If(dgvRow Is Nothing, col.HeaderText, Convert.ToString(dgvRow.Cells(col.Index).FormattedValue))
                Dim rect As New RectangleF(x, y, col.Width, fnt.GetHeight(g) + 6)
                g.DrawRectangle(Pens.Black, rect.X, rect.Y, rect.Width, rect.Height)
                g.DrawString(sText, fnt, Brushes.Black, rect)
                x += col.Width
            End If
        Next
    End Sub
End Class
