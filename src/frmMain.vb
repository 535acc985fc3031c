''' <summary>
''' The main window. It binds the four grids to DataTables read from the Data folder's XML files,
''' holds the HTML source (rtbHtmlTag) and the editor that the dialogs write into, and opens the
''' other screens through their default instances.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Dataフォルダが無い場合は作成
        Try
            IO.Directory.CreateDirectory(pb_strDataFolderPath)
        Catch ex As Exception
        End Try

        ' 各一覧の読み込み（列の並びはダイアログが番号で読む順）
        dgvSiteList.DataSource = pr_dtbReadXmlData(pb_strSiteXmlDataPath, "SiteList", _
            "ログインID", "パスワード", "サイトタイトル", "ホームページサービス", "サイトURL", "投稿ファイルパス", "画像ファイルパス")
        dgvRankingData.DataSource = pr_dtbReadXmlData(pb_strRankingDataXmlDataPath, "RankingData", _
            "結果", "ランキングID", "サイトタイトル", "サイトURL", "サイト紹介文", "カテゴリ", "メールアドレス", "パスワード")
        dgvRankingTag.DataSource = pr_dtbReadXmlData(pb_strRankingTagXmlDataPath, "RankingTag", "ランキングタグ")
        dgvMakeLoginInfo.DataSource = pr_dtbReadXmlData(pb_strMakeLoginInfoXmlDataPath, "MakeLoginInfo", "ログインID", "パスワード")
        Call pr_AddBlankRow(dgvRankingTag, Nothing)
        Call pr_AddBlankRow(dgvMakeLoginInfo, Nothing)

        ' 待機時間の読み込み
        Call pb_ReadWaitTimeOutXmlData()

    End Sub

    ''' <summary>
    ''' Makes a table with the given name and columns, then fills it from the XML file that a
    ''' pb_Write…XmlData writer saved. A missing or unreadable file leaves the table empty.
    ''' </summary>
    Private Function pr_dtbReadXmlData(ByVal prm_strPath As String, ByVal prm_strTableName As String, ByVal ParamArray prm_strColumns() As String) As DataTable

        Dim dtbXml As New DataTable(prm_strTableName)
        Dim dsXml As New DataSet

        For Each strColumn As String In prm_strColumns
            dtbXml.Columns.Add(strColumn)
        Next
        dsXml.Tables.Add(dtbXml)

        Try
            dsXml.ReadXml(prm_strPath, XmlReadMode.IgnoreSchema)
        Catch ex As Exception
        End Try

        dsXml.Tables.Remove(dtbXml)
        Return dtbXml

    End Function

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' 編集中のセルを確定してからランキングタグ・KHPログイン情報を保存
        Try
            dgvRankingTag.EndEdit()
            dgvMakeLoginInfo.EndEdit()
            Me.BindingContext(dgvRankingTag.DataSource).EndCurrentEdit()
            Me.BindingContext(dgvMakeLoginInfo.DataSource).EndCurrentEdit()
        Catch ex As Exception
        End Try

        ' 入力用の空行は保存しない
        Call pr_RemoveBlankRows(dgvRankingTag)
        Call pr_RemoveBlankRows(dgvMakeLoginInfo)

        Call pb_WriteRankingTagXmlData()
        Call pb_WriteMakeLoginInfoXmlData()

    End Sub

    ''' <summary>
    ''' The ranking tag and KHP login grids take new rows in a blank row at their end, and get the
    ''' next one as soon as an edit begins there. Mono's own new row of a bound grid adds a blank row
    ''' before the typed one, loses rows and can end the program, so those grids don't show it.
    ''' </summary>
    Private Sub pr_AddBlankRow(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles dgvRankingTag.CellBeginEdit, dgvMakeLoginInfo.CellBeginEdit
        Dim dgvGrid = CType(sender, DataGridView)
        If e Is Nothing OrElse e.RowIndex = dgvGrid.RowCount - 1 Then
            CType(dgvGrid.DataSource, DataTable).Rows.Add()
        End If
    End Sub

    ''' <summary>Removes the rows that hold no value, the blank entry row among them.</summary>
    Private Sub pr_RemoveBlankRows(ByVal prm_dgvGrid As DataGridView)
        Dim dtbGrid = CType(prm_dgvGrid.DataSource, DataTable)
        For Each drwRow As DataRow In dtbGrid.Select()
            If drwRow.ItemArray.All(Function(objValue) objValue.ToString() = "") Then dtbGrid.Rows.Remove(drwRow)
        Next
    End Sub

    ''' <summary>Shows a default instance modally, then disposes it so that the next open loads it anew.</summary>
    Private Sub pr_ShowDialog(ByVal prm_frmDialog As Form)
        Try
            prm_frmDialog.ShowDialog(Me)
            prm_frmDialog.Dispose()
        Catch ex As Exception
        End Try
    End Sub

#Region "エディタ"

    Private Sub tsbNewPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewPage.Click
        Call pr_ShowDialog(frmSettingNewPage)
    End Sub

    Private Sub tsbFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFont.Click
        Call pr_ShowDialog(frmSettingFont)
    End Sub

    Private Sub tsbHr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHr.Click
        Call pr_ShowDialog(frmSettingHr)
    End Sub

    Private Sub tsbLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbLink.Click
        Call pr_ShowDialog(frmSettingLink)
    End Sub

    Private Sub tsbMarquee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbMarquee.Click
        Call pr_ShowDialog(frmSettingMarquee)
    End Sub

    Private Sub tsbSiteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSiteLink.Click
        Call pr_ShowDialog(frmSiteLink)
    End Sub

    Private Sub tsbRankingTag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRankingTag.Click
        ' 貼付一覧は同じ表を表示するため、入力用の空行を外して開く
        Call pr_RemoveBlankRows(dgvRankingTag)
        Call pr_ShowDialog(frmPasteRankingTag)
        Call pr_AddBlankRow(dgvRankingTag, Nothing)
    End Sub

    ''' <summary>Saves the HTML source as plain text, the form that the manual's template load reads back.</summary>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click

        Dim SaveFileDialog1 As New SaveFileDialog

        With SaveFileDialog1
            .InitialDirectory = pb_strTemplateFolderPath  'テンプレートフォルダを開く
            .Filter = "HTMLファイル(*.html;*.htm;*.txt)|*.html;*.htm;*.txt"
            .FilterIndex = 0
            .RestoreDirectory = True
        End With

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' LoadFile's PlainText reads the system's default encoding
                IO.File.WriteAllText(SaveFileDialog1.FileName, rtbHtmlTag.Text, System.Text.Encoding.Default)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

    End Sub

#End Region

#Region "サイト一覧"

    Private Sub tsbSiteAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSiteAdd.Click
        pb_strSiteDataProcess = "ADD"
        Call pr_ShowDialog(frmSiteData)
    End Sub

    Private Sub tsbSiteEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSiteEdit.Click
        pb_strSiteDataProcess = "EDIT"
        Call pr_ShowDialog(frmSiteData)
    End Sub

    Private Sub tsbFreepe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFreepe.Click
        Call pr_ShowDialog(frmFreepe)
    End Sub

#End Region

#Region "ランキング申請情報"

    Private Sub tsbRankingAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRankingAdd.Click
        pb_strRankingDataProcess = "ADD"
        Call pr_ShowDialog(frmRankingSite)
    End Sub

    Private Sub tsbRankingEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRankingEdit.Click
        pb_strRankingDataProcess = "EDIT"
        Call pr_ShowDialog(frmRankingSite)
    End Sub

#End Region

#Region "メニュー"

    Private Sub tsmiSeachAffiliate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSeachAffiliate.Click
        Try
            If frmSeachAffiliate.Visible = False Then
                Call frmSeachAffiliate.Show()
            Else
                Call frmSeachAffiliate.Activate()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsmiPingServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPingServer.Click
        Call pr_ShowDialog(frmUpdatePingServer)
    End Sub

    Private Sub tsmiWaitTimeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiWaitTimeOut.Click
        Call pr_ShowDialog(frmWaitTimeOut)
    End Sub

    Private Sub tsmiManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiManual.Click
        Call pr_ShowDialog(frmHelp)
    End Sub

#End Region

End Class
