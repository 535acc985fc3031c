''' <summary>
''' Shows the main form's ranking tags in a read-only grid, with a paste button column added ahead
''' of the bound data. A click on a button inserts that row's tag text at the main form's HTML
''' source cursor, then reloads the visual editor from the source. Each load step has its own Try,
''' so if one step fails the later steps still run.
''' </summary>
Public Class frmPasteRankingTag

    Private Sub frmPasteRankingTag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim clmBtnPaste As DataGridViewButtonColumn = New DataGridViewButtonColumn()
            clmBtnPaste.Name = "貼付"
            clmBtnPaste.Width = 50
            clmBtnPaste.UseColumnTextForButtonValue = True
            clmBtnPaste.Text = "貼付"
            dgvRankingTag.Columns.Add(clmBtnPaste)
        Catch ex As Exception

        End Try

        Try

            ' The grid is bound to the main form's grid data source, so both grids show the same
            ' rows.
            dgvRankingTag.DataSource = frmMain.dgvRankingTag.DataSource

        Catch ex As Exception

        End Try


        Try

            ' The button column was added before binding, so it is column 0 and the first bound
            ' column is 1.
            dgvRankingTag.Columns(0).Width = 50
            dgvRankingTag.Columns(1).Width = 600

        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Try

            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvRankingTag_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRankingTag.CellContentClick
        Try

            Dim dgv As DataGridView = CType(sender, DataGridView)

            ' Only the button column is matched by name, so clicks on data cells do nothing.
            If dgv.Columns(e.ColumnIndex).Name = "貼付" Then

                Dim strTag As String = dgv.Item(1, e.RowIndex).Value.ToString + "<br>" + vbCrLf

                ' This replaces any selected text in the HTML source box, or inserts at the caret
                ' when nothing is selected.
                frmMain.rtbHtmlTag.SelectedText = strTag

                ' The source is pasted into first, so the editor is rebuilt from text that already
                ' holds the new tag.
                frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text

            End If


        Catch ex As Exception

        End Try
    End Sub
End Class
