Imports System.Text
Imports System.IO

''' <summary>
''' Shows the saved list of update-ping servers as editable text, and writes it back to the XML file
''' when the register button is pressed.
''' </summary>
Public Class frmUpdatePingServer
    Private Sub frmUpdatePingServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text box gets whatever the shared module returns, and that is the only reading of
        ' the file.
        Me.rtbPingServerList.Text = mdlXml.pb_strReadPingServerListXmlData()
    End Sub

    Private Sub btnExcute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcute.Click
        Call pr_WritePingServerListXmlData()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' The whole text box, line breaks included, is stored as one value: one row in the single
    ''' PingServer column. It is not split into one row per server.
    ''' </summary>
    Private Sub pr_WritePingServerListXmlData()
        '==============================================================================
        '機能：PingServerList.xmlを作成する
        '説明：PingServerList.xmlを作成する
        '引数：なし
        'return:なし
        '==============================================================================
        Try
            Dim PingServerListDatatable As New DataTable("PingServerList")
            PingServerListDatatable.Columns.Add("PingServer")
            Dim PingServerListDatarow As DataRow

            PingServerListDatarow = PingServerListDatatable.NewRow
            PingServerListDatarow("PingServer") = rtbPingServerList.Text
            PingServerListDatatable.Rows.Add(PingServerListDatarow)
            'ファイルに保存
            Dim objStreamWriter As StreamWriter = New StreamWriter(mdlCommon.pb_strPingServerListXmlDataPath, False, System.Text.Encoding.UTF8)

            PingServerListDatatable.WriteXml(objStreamWriter)
            objStreamWriter.Close()
            objStreamWriter.Dispose()
            PingServerListDatatable.Dispose()

            ' The message is shown only when every step before it succeeded. Any exception skips
            ' it and is shown instead.
            MsgBox("更新処理が完了しました。", MsgBoxStyle.Information)
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub tsmiCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiCopy.Click
        Try
            ' An empty selection makes SetText throw. The Catch then leaves the clipboard as it
            ' was.
            Clipboard.SetText(rtbPingServerList.SelectedText)
        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub tsmiPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPaste.Click
        Try
            ' Only text on the clipboard is pasted, and it replaces the current selection or goes
            ' in at the caret.
            If Clipboard.ContainsText Then
                rtbPingServerList.SelectedText = Clipboard.GetText()
            End If
        Catch ex As System.Exception

        End Try
    End Sub
End Class
