''' <summary>
''' Fills the text boxes from a set of shared string settings (the pb_str values) when the form
''' opens. On the 登録 button it copies the boxes back into those same values and calls
''' pb_WriteAffiliateIdListXmlData to save them. Each text box pairs one-to-one with one shared
''' value, so adding a field means changing the designer, the load handler and both copy blocks of
''' the click handler. The shared values must be assigned before the write call, because that call
''' takes no arguments and has no other way to receive the edited text.
''' </summary>
Public Class frmAffiliateIdList

    Private Sub frmAffiliateIdList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any exception in this block is swallowed without a message, so a failure partway
            ' through leaves every later box at its empty designer default.
            txtMoshimoLoginID.Text = pb_strMoshimoLoginID
            txtMoshimoLoginPW.Text = pb_strMoshimoLoginPW

            txtMoba8LoginID.Text = pb_strMoba8LoginID
            txtMoba8LoginPW.Text = pb_strMoba8LoginPW

            txtPocketAffiliateLoginID.Text = pb_strPocketAffiliateLoginID
            txtPocketAffiliateLoginPW.Text = pb_strPocketAffiliateLoginPW

            txtSmartCLoginID.Text = pb_strSmartCLoginID
            txtSmartCLoginPW.Text = pb_strSmartCLoginPW

            txtMobiOneLoginID.Text = pb_strMobiOneLoginID
            txtMobiOneLoginPW.Text = pb_strMobiOneLoginPW

            txtMobiriLoginID.Text = pb_strMobiriLoginID
            txtMobiriLoginPW.Text = pb_strMobiriLoginPW

            txtInfotopLoginID.Text = pb_strInfotopLoginID
            txtInfotopLoginPW.Text = pb_strInfotopLoginPW

            txtTakaraBuneLoginID.Text = pb_strTakaraBuneLoginID
            txtTakaraBuneLoginPW.Text = pb_strTakaraBuneLoginPW

            txtRakutenDeveloperID.Text = pb_strRakutenDeveloperID
            txtRakutenAffiliateID.Text = pb_strRakutenAffiliateID

            txtAmazonAffiliateID.Text = pb_strAmazonAffiliateID
            txtAmazonAccessKey.Text = pb_strAmazonAccessKey
            txtAmazonSecretAccessKey.Text = pb_strAmazonSecretAccessKey

            txtDennouAccessCode.Text = pb_strDennouAccessCode

            ' The エルモ group is hidden in the designer, yet its two values are still loaded here
            ' and written back on save. They therefore pass through unchanged unless other code
            ' edits them.
            txtLmoLoginID.Text = pb_strLmoLoginID
            txtLmoLoginPW.Text = pb_strLmoLoginPW
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnExcute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcute.Click

        '初期化
        Try
            ' Every value is blanked before the copy below. If that copy then fails partway, the
            ' values after the failing field stay empty instead of keeping their previous
            ' contents.
            pb_strMoshimoLoginID = ""
            pb_strMoshimoLoginPW = ""
            pb_strMoba8LoginID = ""
            pb_strMoba8LoginPW = ""
            pb_strPocketAffiliateLoginID = ""
            pb_strPocketAffiliateLoginPW = ""
            pb_strSmartCLoginID = ""
            pb_strSmartCLoginPW = ""
            pb_strMobiOneLoginID = ""
            pb_strMobiOneLoginPW = ""
            pb_strMobiriLoginID = ""
            pb_strMobiriLoginPW = ""
            pb_strInfotopLoginID = ""
            pb_strInfotopLoginPW = ""
            pb_strTakaraBuneLoginID = ""
            pb_strTakaraBuneLoginPW = ""
            pb_strRakutenDeveloperID = ""
            pb_strRakutenAffiliateID = ""
            pb_strAmazonAffiliateID = ""
            pb_strAmazonAccessKey = ""
            pb_strAmazonSecretAccessKey = ""
            pb_strDennouAccessCode = ""
            pb_strLmoLoginID = ""
            pb_strLmoLoginPW = ""
        Catch ex As Exception

        End Try

        Try
            pb_strMoshimoLoginID = txtMoshimoLoginID.Text
            pb_strMoshimoLoginPW = txtMoshimoLoginPW.Text

            pb_strMoba8LoginID = txtMoba8LoginID.Text
            pb_strMoba8LoginPW = txtMoba8LoginPW.Text

            pb_strPocketAffiliateLoginID = txtPocketAffiliateLoginID.Text
            pb_strPocketAffiliateLoginPW = txtPocketAffiliateLoginPW.Text

            pb_strSmartCLoginID = txtSmartCLoginID.Text
            pb_strSmartCLoginPW = txtSmartCLoginPW.Text

            pb_strMobiOneLoginID = txtMobiOneLoginID.Text
            pb_strMobiOneLoginPW = txtMobiOneLoginPW.Text

            pb_strMobiriLoginID = txtMobiriLoginID.Text
            pb_strMobiriLoginPW = txtMobiriLoginPW.Text

            pb_strInfotopLoginID = txtInfotopLoginID.Text
            pb_strInfotopLoginPW = txtInfotopLoginPW.Text

            pb_strTakaraBuneLoginID = txtTakaraBuneLoginID.Text
            pb_strTakaraBuneLoginPW = txtTakaraBuneLoginPW.Text

            pb_strRakutenDeveloperID = txtRakutenDeveloperID.Text
            pb_strRakutenAffiliateID = txtRakutenAffiliateID.Text

            pb_strAmazonAffiliateID = txtAmazonAffiliateID.Text
            pb_strAmazonAccessKey = txtAmazonAccessKey.Text
            pb_strAmazonSecretAccessKey = txtAmazonSecretAccessKey.Text

            pb_strDennouAccessCode = txtDennouAccessCode.Text

            pb_strLmoLoginID = txtLmoLoginID.Text
            pb_strLmoLoginPW = txtLmoLoginPW.Text
        Catch ex As Exception
            ' Exiting here skips the XML write, so the shared values may already be changed in
            ' memory while the file still holds the old ones.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try
            ' A failed write shows its error instead of the completion message below.
            pb_WriteAffiliateIdListXmlData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        MsgBox("更新処理が完了しました。", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Closing does not save anything; edits in the boxes are kept only if 登録 was clicked first.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
