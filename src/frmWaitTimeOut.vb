Option Strict On

''' <summary>
''' Dialog that edits the shared wait time pb_intWaitTimeOut: the combo is filled from
''' pr_strWaitTime on load, and the execute button stores the chosen value and saves it.
''' </summary>
Public Class frmWaitTimeOut

#Region "プライベート定数／変数／列挙体"

    ''' <summary>登録処理</summary>
    Private pr_strProcessName As String

    ''' <summary>待機時間保持用変数</summary>
    Private pr_strWaitTime() As String = {"15", "30", "60", "65", "70", "75", "80", "85", "90", "120"}

#End Region

    ''' <summary>フォームのロードイベント</summary>
    ''' <param name="sender">メイン画面</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>フォームが呼び出された際の処理</remarks>
    Private Sub frmWaitTimeOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        Try
            ' 全てのリストを削除
            cmbWaitTime.Items.Clear()
        Catch ex As Exception

        End Try

        Try

            cmbWaitTime.Items.AddRange(pr_strWaitTime)
            ' Setting Text instead of SelectedIndex makes the current value show even when it is
            ' not in the list, for example 45. Before anything assigns pb_intWaitTimeOut it is 0,
            ' so "0" is shown.
            cmbWaitTime.Text = CStr(pb_intWaitTimeOut)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>閉じるボタンのクリックイベント</summary>
    ''' <param name="sender">閉じるボタン</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>ボタンをクリックされた際に発生する</remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>実行ボタンのクリックイベント</summary>
    ''' <param name="sender">実行ボタン</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>ボタンをクリックされた際に発生する</remarks>
    Private Sub btnExcute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcute.Click

#Region "入力値チェック"

        Try

            ' Only Nothing or "" stops the save here; text that is not a number gets past this
            ' check and fails later at CInt.
            If pb_bolChkNull(cmbWaitTime.Text) Then
                MsgBox(pr_strProcessName & "を選択してください。", MsgBoxStyle.Exclamation)
                cmbWaitTime.Focus()
                Exit Sub
            End If

        Catch ex As Exception

        End Try

#End Region

        ' CInt runs before the assignment, so text such as "abc" throws and leaves
        ' pb_intWaitTimeOut unchanged. If pb_WriteWaitTimeOutXmlData throws, the new value has
        ' already been stored in memory. In both cases the message is shown and the dialog stays
        ' open.
        Try

            ' 値を設定
            pb_intWaitTimeOut = CInt(cmbWaitTime.Text)

            ' xmlに書き込み
            pb_WriteWaitTimeOutXmlData()

            MsgBox("更新処理が完了しました。", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            cmbWaitTime.Focus()
            Exit Sub
        End Try

        ' This close is reached only after the value was stored and saved without an exception.
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
