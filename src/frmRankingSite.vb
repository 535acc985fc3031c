Option Explicit On

Imports System.Data.OleDb

''' <summary>
''' Collects or edits one ranking application and saves it back through the main window. The global
''' pb_strRankingDataProcess picks the mode: "EDIT" makes Load copy the current row of
''' frmMain.dgvRankingData into the fields and makes the register button overwrite that row; any
''' other value makes the button append a new row. Either path then calls pb_WriteRankingDataXmlData
''' and closes the form. The grid's current row must stay the same between Load and save, because
''' both steps address it by CurrentRow.Index.
''' </summary>
Public Class frmRankingSite

    Private Sub frmRankingSite_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            If pb_strRankingDataProcess = "EDIT" Then

                ' Grid columns 1 to 7 map to the seven fields in this order, and
                ' pr_RankingData_Edit writes them back by the same indexes, so both blocks must
                ' change together if the grid's columns move. Column 0 is never read. If no row is
                ' current, the exception is swallowed and the fields stay blank.
                txtRankingId.Text = frmMain.dgvRankingData(1, frmMain.dgvRankingData.CurrentRow.Index).Value.ToString
                txtSiteTitle.Text = frmMain.dgvRankingData(2, frmMain.dgvRankingData.CurrentRow.Index).Value.ToString
                txtSiteUrl.Text = frmMain.dgvRankingData(3, frmMain.dgvRankingData.CurrentRow.Index).Value.ToString
                txtSubject.Text = frmMain.dgvRankingData(4, frmMain.dgvRankingData.CurrentRow.Index).Value.ToString
                cmbCate.Text = frmMain.dgvRankingData(5, frmMain.dgvRankingData.CurrentRow.Index).Value.ToString
                txtMail.Text = frmMain.dgvRankingData(6, frmMain.dgvRankingData.CurrentRow.Index).Value.ToString
                txtPw.Text = frmMain.dgvRankingData(7, frmMain.dgvRankingData.CurrentRow.Index).Value.ToString

            End If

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

        Try

            ' Fields are checked in tab order. Only the first empty one is reported and focused.
            ' Return leaves the whole sub, so the save below never runs.
            If pb_bolChkNull(txtRankingId.Text) Then

                MsgBox("ランキングIDは必須入力です。", MsgBoxStyle.Exclamation)

                txtRankingId.Focus()
                Return

            ElseIf pb_bolChkNull(txtSiteTitle.Text) Then

                MsgBox("サイトタイトルは必須入力です。", MsgBoxStyle.Exclamation)

                txtSiteTitle.Focus()
                Return

            ElseIf pb_bolChkNull(txtSiteUrl.Text) Then

                MsgBox("サイトURLは必須入力です。", MsgBoxStyle.Exclamation)

                txtSiteUrl.Focus()
                Return

            ElseIf pb_bolChkNull(txtSubject.Text) Then

                MsgBox("サイト紹介文は必須入力です。", MsgBoxStyle.Exclamation)

                txtSubject.Focus()
                Return

            ElseIf pb_bolChkNull(cmbCate.Text) Then

                MsgBox("カテゴリは必須入力です。", MsgBoxStyle.Exclamation)

                cmbCate.Focus()
                Return

            ElseIf pb_bolChkNull(txtMail.Text) Then

                MsgBox("メールアドレスは必須入力です。", MsgBoxStyle.Exclamation)

                txtMail.Focus()
                Return

            ElseIf pb_bolChkNull(txtPw.Text) Then

                MsgBox("パスワードは必須入力です。", MsgBoxStyle.Exclamation)

                txtPw.Focus()
                Return

            End If

        Catch ex As Exception

        End Try

        Try

            ' Any mode other than "EDIT" is treated as a new registration.
            If pb_strRankingDataProcess = "EDIT" Then

                'データ更新
                Call pr_RankingData_Edit()

                Me.Close()

            Else

                'データ登録
                Call pr_RankingData_AddNew()

                Me.Close()

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub pr_RankingData_AddNew()

        Try

            Dim drNew As DataRow
            Dim dtTableW As DataTable

            ' The grid is bound to a DataTable, so adding a row to it makes the new entry show in
            ' the grid.
            dtTableW = CType(frmMain.dgvRankingData.DataSource, DataTable)

            drNew = dtTableW.NewRow()

            ' Columns are filled by name here, unlike the index-based Edit path. "結果" starts as
            ' "-" for a fresh application.
            drNew("結果") = "-"
            drNew("ランキングID") = txtRankingId.Text
            drNew("サイトタイトル") = txtSiteTitle.Text
            drNew("サイトURL") = txtSiteUrl.Text
            drNew("サイト紹介文") = txtSubject.Text
            drNew("カテゴリ") = cmbCate.Text
            drNew("メールアドレス") = txtMail.Text
            drNew("パスワード") = txtPw.Text


            dtTableW.Rows.Add(drNew)

            dtTableW.Dispose()

            MsgBox("更新処理が完了しました。", MsgBoxStyle.Information)

        Catch ex As Exception

        End Try

        ' The XML write sits in its own Try, so it runs even when the row step above threw.
        Try

            'ランキングデータXML書込み
            Call pb_WriteRankingDataXmlData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    Private Sub pr_RankingData_Edit()

        Try

            ' CurrentRow.Index is read again for every cell, so this relies on the grid's current
            ' row being the one Load copied.
            frmMain.dgvRankingData(1, frmMain.dgvRankingData.CurrentRow.Index).Value = txtRankingId.Text
            frmMain.dgvRankingData(2, frmMain.dgvRankingData.CurrentRow.Index).Value = txtSiteTitle.Text
            frmMain.dgvRankingData(3, frmMain.dgvRankingData.CurrentRow.Index).Value = txtSiteUrl.Text
            frmMain.dgvRankingData(4, frmMain.dgvRankingData.CurrentRow.Index).Value = txtSubject.Text
            frmMain.dgvRankingData(5, frmMain.dgvRankingData.CurrentRow.Index).Value = cmbCate.Text
            frmMain.dgvRankingData(6, frmMain.dgvRankingData.CurrentRow.Index).Value = txtMail.Text
            frmMain.dgvRankingData(7, frmMain.dgvRankingData.CurrentRow.Index).Value = txtPw.Text

            MsgBox("更新処理が完了しました。", MsgBoxStyle.Information)

        Catch ex As Exception

        End Try

        ' This saves the grid's data after the cells are overwritten. Like AddNew, it runs even if
        ' that step failed.
        Try

            'ランキングデータXML書込み
            Call pb_WriteRankingDataXmlData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

End Class
