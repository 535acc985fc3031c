Imports System.Windows.Forms

''' <summary>
''' Edit mode copies the current row of frmMain.dgvSiteList into the fields and writes them back to
''' the same cells by column position; any other value of pb_strSiteDataProcess leaves the fields
''' blank and appends a new row instead.
''' </summary>
Public Class frmSiteData
    Private Sub frmSiteData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Columns are read by position: 0 login ID, 1 password, 2 title, 3 service, 4 URL, 5
            ' post file, 6 image path. If any read throws, the remaining fields stay blank and the
            ' exception is discarded.
            If pb_strSiteDataProcess = "EDIT" Then
                txtLoginId.Text = frmMain.dgvSiteList.Item(0, frmMain.dgvSiteList.CurrentRow.Index).Value.ToString
                txtLoginPw.Text = frmMain.dgvSiteList.Item(1, frmMain.dgvSiteList.CurrentRow.Index).Value.ToString
                txtSiteTitle.Text = frmMain.dgvSiteList.Item(2, frmMain.dgvSiteList.CurrentRow.Index).Value.ToString
                ' Setting the service raises TextChanged, which can clear the image path; the path
                ' is read on a later line, so it survives only when the loaded service is "khp".
                cmbSiteService.Text = frmMain.dgvSiteList.Item(3, frmMain.dgvSiteList.CurrentRow.Index).Value.ToString
                txtSiteUrl.Text = frmMain.dgvSiteList.Item(4, frmMain.dgvSiteList.CurrentRow.Index).Value.ToString
                txtFilePath.Text = frmMain.dgvSiteList.Item(5, frmMain.dgvSiteList.CurrentRow.Index).Value.ToString
                txtImagePath.Text = frmMain.dgvSiteList.Item(6, frmMain.dgvSiteList.CurrentRow.Index).Value.ToString
            End If
        Catch ex As Exception

        End Try

        Try
            ' Applies the "khp"-only image rule once more after loading, covering new entries
            ' whose service is still empty.
            pr_EnablebtnShowImageFile()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any change of service reapplies the rule, so switching away from "khp" erases a header image
    ''' path already chosen.
    ''' </summary>
    Private Sub cmbSiteService_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSiteService.TextChanged
        Try
            pr_EnablebtnShowImageFile()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExcute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcute.Click
        Try
            ' The required fields are checked in screen order, and the first empty one gets a
            ' message and focus before returning without saving. The URL and the two file paths
            ' may be left empty.
            If pb_bolChkNull(cmbSiteService.Text) Then
                MsgBox("無料携帯用ホームページサービスは必須入力です。", MsgBoxStyle.Exclamation)
                cmbSiteService.Focus()
                Exit Sub
            End If
            If pb_bolChkNull(txtLoginId.Text) Then
                MsgBox("ログインIDは必須入力です。", MsgBoxStyle.Exclamation)
                txtLoginId.Focus()
                Exit Sub
            End If
            If pb_bolChkNull(txtLoginPw.Text) Then
                MsgBox("パスワードは必須入力です。", MsgBoxStyle.Exclamation)
                txtLoginPw.Focus()
                Exit Sub
            End If
            If pb_bolChkNull(txtSiteTitle.Text) Then
                MsgBox("サイトタイトルは必須入力です。", MsgBoxStyle.Exclamation)
                txtSiteTitle.Focus()
                Exit Sub
            End If
        Catch ex As Exception

        End Try

        Try
            ' Runs just before saving, so an entry whose service is not "khp" is always stored
            ' with an empty image path.
            pr_EnablebtnShowImageFile()
        Catch ex As Exception

        End Try

        Try
            ' Both save routines catch their own exceptions, so the dialog closes after either
            ' branch even when updating the row fails.
            If pb_strSiteDataProcess = "EDIT" Then
                Call pr_SiteData_Edit()
                Me.Close()
            Else
                Call pr_SiteData_AddNew()
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnShowImageFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowImageFile.Click
        Dim fileDialog As New OpenFileDialog
        ' Starts in the shared image folder, and RestoreDirectory puts the process's current
        ' directory back afterwards. Only the chosen full path goes into the read-only box.
        fileDialog.InitialDirectory = pb_strImageFolderPath
        fileDialog.Filter = "画像ファイル(*.jpg;*.gif)|*.jpg;*.gif"
        fileDialog.FilterIndex = 0
        fileDialog.RestoreDirectory = True

        If fileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtImagePath.Text = fileDialog.FileName
        End If

    End Sub

    Private Sub btnShowFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowFile.Click
        Dim fileDialog As New OpenFileDialog
        ' Works like the image picker but starts in the template folder and offers HTML or text
        ' files.
        fileDialog.InitialDirectory = pb_strTemplateFolderPath
        fileDialog.Filter = "HTMLファイル(*.html;*.htm;*.txt)|*.html;*.htm;*.txt"
        fileDialog.FilterIndex = 0
        fileDialog.RestoreDirectory = True

        If fileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFilePath.Text = fileDialog.FileName
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unlike editing, the new row is filled by column name in the DataTable bound to the grid. The
    ''' save runs in its own Try, so the list is written even if adding the row failed.
    ''' </summary>
    Private Sub pr_SiteData_AddNew()
        Try
            Dim r As DataRow
            Dim dt As DataTable
            dt = CType(frmMain.dgvSiteList.DataSource, DataTable)
            r = dt.NewRow()
            r("サイトタイトル") = txtSiteTitle.Text
            r("ログインID") = txtLoginId.Text
            r("パスワード") = txtLoginPw.Text
            r("ホームページサービス") = cmbSiteService.Text
            r("サイトURL") = txtSiteUrl.Text
            r("投稿ファイルパス") = txtFilePath.Text
            r("画像ファイルパス") = txtImagePath.Text
            dt.Rows.Add(r)
            dt.Dispose()
            MsgBox("更新処理が完了しました。", MsgBoxStyle.Information)
        Catch ex As Exception

        End Try
        Try
            pb_WriteSiteXmlData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub pr_SiteData_Edit()
        Try
            ' Uses the same column positions as loading, so the seven values return to the cells
            ' they came from.
            frmMain.dgvSiteList.Item(0, frmMain.dgvSiteList.CurrentRow.Index).Value = txtLoginId.Text
            frmMain.dgvSiteList.Item(1, frmMain.dgvSiteList.CurrentRow.Index).Value = txtLoginPw.Text
            frmMain.dgvSiteList.Item(2, frmMain.dgvSiteList.CurrentRow.Index).Value = txtSiteTitle.Text
            frmMain.dgvSiteList.Item(3, frmMain.dgvSiteList.CurrentRow.Index).Value = cmbSiteService.Text
            frmMain.dgvSiteList.Item(4, frmMain.dgvSiteList.CurrentRow.Index).Value = txtSiteUrl.Text
            frmMain.dgvSiteList.Item(5, frmMain.dgvSiteList.CurrentRow.Index).Value = txtFilePath.Text
            frmMain.dgvSiteList.Item(6, frmMain.dgvSiteList.CurrentRow.Index).Value = txtImagePath.Text

            MsgBox("更新処理が完了しました。", MsgBoxStyle.Information)
        Catch ex As Exception

        End Try
        Try
            ' Saves the whole list after the grid cells are updated, whether or not that update
            ' succeeded, and shows a failed save.
            pb_WriteSiteXmlData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub pr_EnablebtnShowImageFile()
        Try
            ' "khp" is the only service that enables the header image; any other value, including
            ' the empty first item, clears the path and disables the button, and an exception
            ' leaves that same state.
            If cmbSiteService.Text <> "khp" Then
                txtImagePath.Text = ""
                btnShowImageFile.Enabled = False
            Else
                btnShowImageFile.Enabled = True
            End If
        Catch ex As Exception
            txtImagePath.Text = ""
            btnShowImageFile.Enabled = False
        End Try
    End Sub

End Class
