Imports System.Windows.Forms.DataGridView

''' <summary>
''' Lists the sites that the main form's grid already shows, and on a button click inserts the
''' chosen site into the main form's HTML text and editor as a link.
''' </summary>
Public Class frmSiteLink

    ''' <summary>
    ''' The three steps each have their own Try, so a failure in adding the button column or in
    ''' binding doesn't stop the column widths from being set.
    ''' </summary>
    Private Sub frmSiteLink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '日付　：2011/03/01
        Try
            Dim btnButton As New DataGridViewButtonColumn
            btnButton.Name = "貼付"
            btnButton.Width = 50
            btnButton.UseColumnTextForButtonValue = True
            btnButton.Text = "貼付"
            dgvSiteList.Columns.Add(btnButton)

        Catch ex As System.Exception
        End Try
        'リストデータテーブル
        Try
            ' The grid binds to the same DataTable object as the main form's grid, not to a copy.
            dgvSiteList.DataSource = frmMain.dgvSiteList.DataSource
        Catch ex As System.Exception
        End Try
        'データグリット基本設定処理
        Try
            ' Index 0 is the button column, because it was added before the data was bound. The
            ' bound columns follow it from index 1.
            dgvSiteList.Columns.Item(0).Width = 50
            dgvSiteList.Columns.Item(1).Width = 100
            dgvSiteList.Columns.Item(2).Width = 100
            dgvSiteList.Columns.Item(3).Width = 150
            dgvSiteList.Columns.Item(4).Width = 130
            dgvSiteList.Columns.Item(5).Width = 150
            dgvSiteList.Columns.Item(6).Width = 150
            dgvSiteList.Columns.Item(7).Width = 150
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub dgvSiteList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSiteList.CellContentClick
        '日付　：2011/03/01
        Try
            Dim dgv As DataGridView = CType(sender, DataGridView)
            ' ボタンがクリックされた行の場合
            If dgv.Columns.Item(e.ColumnIndex).Name = "貼付" Then
                Dim strTitle As String
                Dim strUrl As String
                Dim strSiteKata As String
                ' Grid column 3 gives the link text and column 5 gives the URL. For a title t and
                ' URL u, the inserted text is <a href="u">t</a><br> followed by CRLF, each value
                ' HTML-encoded.
                strTitle = System.Web.HttpUtility.HtmlEncode(dgv.Item(3, e.RowIndex).Value.ToString)
                strUrl = System.Web.HttpUtility.HtmlAttributeEncode(dgv.Item(5, e.RowIndex).Value.ToString)
                strSiteKata = ("<a href=""" + strUrl + """>" + strTitle + "</a><br>" + vbCrLf)
                'rtbHtmlTagにテキストを追加
                frmMain.rtbHtmlTag.SelectedText = strSiteKata
                frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
            End If
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Try
            Me.Close()
        Catch ex As System.Exception
        End Try

    End Sub

End Class
