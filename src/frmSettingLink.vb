Public Class frmSettingLink

    ''' <summary>
    ''' Prefills the title with the text selected in frmMain.rtbHtmlTag; if that fails, the title
    ''' stays blank.
    ''' </summary>
    Private Sub frmSettingLink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtLinkTitle.Text = frmMain.rtbHtmlTag.SelectedText
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnExcute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcute.Click
        ' Each later block exits on error, so a failed step skips the steps after it and the
        ' dialog stays open.
        Dim l_strTag As String

        Try
            ' 入力チェック
            If pb_bolChkNull(txtLinkTitle.Text) = True Then
                MsgBox("リンクタイトルを入力してください。", MsgBoxStyle.Exclamation)
                txtLinkTitle.Focus()
                Exit Sub
            End If
            If pb_bolChkNull(txtLinkUrl.Text) = True Then
                MsgBox("リンクURLを入力してください。", MsgBoxStyle.Exclamation)
                txtLinkUrl.Focus()
                Exit Sub
            End If
            If txtLinkUrl.Text = "http://" Then
                MsgBox("リンクURLを入力してください。", MsgBoxStyle.Exclamation)
                txtLinkUrl.Focus()
                Exit Sub
            End If

            ' 挿入するタグの文字列を作成
            l_strTag = "<a href=" & Chr(34) & txtLinkUrl.Text & Chr(34) & ">" & txtLinkTitle.Text & "</a>"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Setting SelectedText replaces the selection, or inserts at the caret, with the tag and a
        ' line break.
        Try
            ' タグを挿入
            frmMain.rtbHtmlTag.SelectedText = l_strTag & vbCrLf

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' The visual editor is reloaded from the whole source text, not just the new tag.
        Try
            ' 変換したタグをWebブラウザに反映
            frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Try
            ' フォームの終了
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub
End Class
