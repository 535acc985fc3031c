''' <summary>
''' Collects a page title, meta text and five body colours, then turns them into a starter HTML
''' document for the main window. The five palette buttons all call pr_SelectColor with a key
''' string, and that key decides which colour box receives the chosen "#RRGGBB" code. btnMake_Click
''' assembles the head and body, leaving out any field that mdlCommon.pb_bolChkNull reports as
''' empty. It writes the result into frmMain.rtbHtmlTag, loads the editor from that text, and then
''' closes. A failure at any step shows a message and leaves the dialog open.
''' </summary>
Public Class frmSettingNewPage

    Private Sub btnBgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBgColor.Click
        ' The key must match a Case label in pr_SelectColor exactly; a string with no matching
        ' label leaves every colour box unchanged.
        pr_SelectColor("BGCOLOR")
    End Sub


    Private Sub btnTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextColor.Click
        pr_SelectColor("TEXTCOLOR")
    End Sub

    Private Sub btnLinkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkColor.Click
        pr_SelectColor("LINKCOLOR")
    End Sub

    Private Sub btnALinkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnALinkColor.Click
        ' ALINKCOLOR fills the box that later becomes the body's alink attribute.
        pr_SelectColor("ALINKCOLOR")
    End Sub

    Private Sub btnVLinkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVLinkColor.Click
        pr_SelectColor("VLINKCOLOR")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without touching frmMain, so the main window keeps its current source and editor
        ' content.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Runs in three separate Try blocks: build, write source, load editor. If the third fails
    ''' after the second succeeded, the source view already holds the new HTML while the editor does
    ''' not, and the dialog stays open.
    ''' </summary>
    Private Sub btnMake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMake.Click
        Dim strHeadHTML As String
        Dim strTitle As String
        Dim strMetaKeyWord As String
        Dim strMetaDescription As String
        Dim strBodyHTML As String

        Try
            '  -------------------------------------------------------------------------------
            '   機能      : タグ設定を作成する
            '  
            '   返り値    : なし
            '  
            '   機能説明  : 
            '  
            '   備考      : 
            '  
            '  --------------------------------------------------------------------------------

            '文字情報

            'タイトル
            If mdlCommon.pb_bolChkNull(txtSiteTitle.Text) = False Then
                ' The title is inserted exactly as typed, between the title tags.
                strTitle = "<title>" & txtSiteTitle.Text & "</title>" & vbCrLf
            Else
                ' Fallback when the title box is judged empty, so the head always contains a title
                ' element.
                strTitle = "<title>無題ドキュメント</title>" & vbCrLf
            End If

            'メタタグキーワード
            If mdlCommon.pb_bolChkNull(txtMetaKeyWord.Text) = False Then
                strMetaKeyWord = "<meta name=""keywords"" content=""" & txtMetaKeyWord.Text & """>" & vbCrLf
            Else
                ' Empty keyword or description boxes produce no meta line at all, rather than one
                ' with an empty content attribute.
                strMetaKeyWord = ""
            End If

            'メタタグ説明
            If mdlCommon.pb_bolChkNull(txtMetaDescription.Text) = False Then
                strMetaDescription = "<meta name=""description"" content=""" & txtMetaDescription.Text & """>" & vbCrLf
            Else
                strMetaDescription = ""
            End If

            'bodyタグ
            strBodyHTML = "<body"

            '背景色
            If mdlCommon.pb_bolChkNull(txtBgColor.Text) = False Then
                ' Each colour attribute is appended with a leading space. For example, a
                ' background of "#FF0000" and a text colour of "#000000" give <body
                ' bgcolor="#FF0000" text="#000000">, and all boxes empty give plain <body>.
                strBodyHTML &= " bgcolor=""" & txtBgColor.Text & """"
            Else
                strBodyHTML &= ""
            End If

            '文字色
            If mdlCommon.pb_bolChkNull(txtTextColor.Text) = False Then
                strBodyHTML &= " text=""" & txtTextColor.Text & """"
            Else
                strBodyHTML &= ""
            End If

            'リンク色
            If mdlCommon.pb_bolChkNull(txtLinkColor.Text) = False Then
                strBodyHTML &= " link=""" & txtLinkColor.Text & """"
            Else
                strBodyHTML &= ""
            End If

            'リンク選択色
            If mdlCommon.pb_bolChkNull(txtALinkColor.Text) = False Then
                strBodyHTML &= " alink=""" & txtALinkColor.Text & """"
            Else
                strBodyHTML &= ""
            End If

            'リンク済み色
            If mdlCommon.pb_bolChkNull(txtVLinkColor.Text) = False Then
                strBodyHTML &= " vlink=""" & txtVLinkColor.Text & """"
            Else
                strBodyHTML &= ""
            End If

            'bodyタグ
            strBodyHTML &= ">"

            'HTMLタグの基礎格納
            strHeadHTML = "<html>" & vbCrLf

            'HEADタグ組込み
            strHeadHTML &= "<head>" & vbCrLf
            ' The charset declaration comes first in the head, ahead of the title and the meta
            ' lines.
            strHeadHTML &= "<META HTTP-EQUIV=""Content-Type"" CONTENT=""text/html; charset=SHIFT_JIS"">" & vbCrLf
            strHeadHTML &= strTitle
            strHeadHTML &= strMetaKeyWord
            strHeadHTML &= strMetaDescription
            ' These three fixed meta lines are always emitted, whatever the user entered.
            strHeadHTML &= "<meta http-equiv=""Cache-Control"" content=""no-cache"">" & vbCrLf
            strHeadHTML &= "<meta name=""robots"" content=""all"">" & vbCrLf
            strHeadHTML &= "<meta name=""CHTML"" content=""yes"">" & vbCrLf
            strHeadHTML &= "</head>" & vbCrLf

            'BODYタグ組込み
            strHeadHTML &= strBodyHTML & vbCrLf
            ' The two blank lines between the start and end markers form the empty body area that
            ' the user fills in later.
            strHeadHTML &= "<!--本文開始-->" & vbCrLf
            strHeadHTML &= vbCrLf
            strHeadHTML &= vbCrLf
            strHeadHTML &= "<!--本文終了-->" & vbCrLf
            strHeadHTML &= "</body>" & vbCrLf

            'HTML終了タグ
            strHeadHTML &= "</html>" & vbCrLf

        Catch ex As Exception
            '例外が発生した時の処理
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        'メインフォーム連携
        'テキストエリアに格納
        Try
            ' Replaces the whole source view text of the main form.
            frmMain.rtbHtmlTag.Text = strHeadHTML
        Catch ex As Exception
            '例外が発生した時の処理
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        'Webブラウザ作成
        Try
            ' Loads the editor from rtbHtmlTag.Text rather than the local string, so this must run
            ' after the source view has been set.
            frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
        Catch ex As Exception
            '例外が発生した時の処理
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Reached only when building, writing and loading all succeeded.
        Me.Close()

    End Sub


    Private Sub pr_SelectColor(ByVal prm_strSettingColorName As String)
        '  -------------------------------------------------------------------------------
        '   機能      : 引数に基づいて、ColorDialog から指定を受け、結果を返す
        '  
        '   返り値    : なし
        '  
        '   機能説明  : 
        '  
        '   備考      : 
        '  
        '  --------------------------------------------------------------------------------

        Dim objColorDialog As ColorDialog       'カラーダイアログ
        ' Stays empty if the user cancels, and the target box then keeps any colour it held.
        Dim strHTMLColorCode As String = ""     '最終HtmlColorCode

        Try

            '処理開始

            objColorDialog = New ColorDialog
            With objColorDialog
                .FullOpen = True        '完全に開く状態にする
                .AnyColor = True        '利用可能なすべての純色を表示
                .SolidColorOnly = True  '選択できる色を単色だけにする
                .CustomColors = New Integer() {&H8040FF, &HFF8040, &H80FF40, &H4080FF}
                .ShowHelp = True    'ヘルプを表示するボタンを表示する

                ' On OK, builds "#" plus two uppercase hex digits per channel, ignoring alpha. For
                ' example, R=255, G=128, B=0 gives "#FF8000".
                If (.ShowDialog() = DialogResult.OK) Then
                    '値設定
                    strHTMLColorCode = "#" & objColorDialog.Color.R.ToString("X2") & objColorDialog.Color.G.ToString("X2") & objColorDialog.Color.B.ToString("X2")
                End If

                ' Disposed only after the colour has been read. An exception raised before this
                ' line skips it.
                .Dispose()    'ココで、解放

            End With

        Catch e As Exception
            '例外が発生した時の処理
            MsgBox(e.Message(), MsgBoxStyle.Exclamation)
            ' Returns before the Select Case, so no colour box is changed when the dialog step
            ' fails.
            Exit Sub
        End Try

        If strHTMLColorCode = "" Then Exit Sub

        Try
            ' Overwrites whatever the user had typed in the matching box.
            Select Case prm_strSettingColorName
                Case "BGCOLOR"
                    txtBgColor.Text = strHTMLColorCode
                Case "TEXTCOLOR"
                    txtTextColor.Text = strHTMLColorCode
                Case "LINKCOLOR"
                    txtLinkColor.Text = strHTMLColorCode
                Case "ALINKCOLOR"
                    txtALinkColor.Text = strHTMLColorCode
                Case "VLINKCOLOR"
                    txtVLinkColor.Text = strHTMLColorCode
            End Select

        Catch e As Exception
            '例外が発生した時の処理
            MsgBox(e.Message(), MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

    End Sub

End Class
