''' <summary>
''' Drives the embedded WebBrowser wbFreepe to write the HTML text held in frmMain.rtbHtmlTag into
''' the top page of a free homepage account, using the ID, password and title in the selected row of
''' a grid that shares frmMain's data source. tsbStart_Click picks one of five pr_AutoSetting_
''' methods from the service value in the row's fourth column. Each of those methods navigates, then
''' in a fixed series of steps finds elements by tag and by name, label or markup, sets values or
''' invokes click, and calls pr_FreepeWaitProcess after every navigation or click.
''' pr_FreepeWaitProcess and the DocumentCompleted handler share the pr_bolDocumentCompletedFreepe
''' flag: the wait clears it, then pumps messages until the handler sets it, and then waits on
''' ReadyState and IsBusy. Every step has its own Try, and an exception shows a message box and ends
''' the sequence; a step that finds no matching element does nothing, and the next step runs on
''' whatever page is still loaded.
''' </summary>
Public Class frmFreepe
    '****************************************************************
    '　機能:　起動処理
    '　引数:　(引数,I,型,引数の説明)
    '　戻値:　フォームのロード時に動作
    '****************************************************************
    Private Sub frmFreepe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Assigning frmMain's DataSource object makes both grids show the same rows; if the
            ' assignment throws, the error is swallowed and the form opens with an unbound grid.
            dgvSiteList.DataSource = frmMain.dgvSiteList.DataSource
        Catch ex As Exception

        End Try


        Try
            ' The widths assume the bound source yields at least six columns. With fewer, the
            ' indexer throws at the first missing column: widths already set stay, and the rest
            ' are skipped without any message.
            dgvSiteList.Columns(0).Width = 100
            dgvSiteList.Columns(1).Width = 100
            dgvSiteList.Columns(2).Width = 150
            dgvSiteList.Columns(3).Width = 130
            dgvSiteList.Columns(4).Width = 150
            dgvSiteList.Columns(5).Width = 150
        Catch ex As Exception
        End Try


    End Sub

    '****************************************************************
    '　機能: 画面を閉じる
    '　引数:　(引数,I,型,引数の説明)
    '　戻値:　
    '****************************************************************
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Try
            Me.Close()

        Catch ex As Exception
        End Try
    End Sub

    '****************************************************************
    '　機能:　DocumentCompleteイベントでwbFreepe.ReadyStateが正常に取れないケースへの対応
    '　引数:　(引数,I,型,引数の説明)
    '　戻値:　
    '****************************************************************
    Private pr_bolDocumentCompletedFreepe As Boolean

    ''' <summary>
    ''' When True, each of the three wait stages in pr_FreepeWaitProcess returns at its next check
    ''' and sets the completed flag on the way out, so the caller carries on at once as if the page
    ''' had finished.
    ''' </summary>
    Private pr_bolStop As Boolean

    ''' <summary>
    ''' Raised on the UI thread while the wait loop calls DoEvents, which is how the flag can change
    ''' while pr_FreepeWaitProcess is still looping. WebBrowser can raise this event once per frame,
    ''' so the first completion after the flag is cleared ends the first stage.
    ''' </summary>
    Private Sub wbFreepe_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbFreepe.DocumentCompleted
        '2009/4/23　追加
        Try
            pr_bolDocumentCompletedFreepe = True
        Catch ex As Exception

        End Try
    End Sub

    '****************************************************************
    '　機能:　静的フォームの場合の待機処理
    '　引数:　(引数,I,型,引数の説明)
    '　戻値:　
    '****************************************************************
    Private Sub pr_FreepeWaitProcess()
        Dim pr_dtmTime As DateTime
        ' The five-minute limit applies to each of the three stages separately, because each stage
        ' restarts pr_dtmTime, so a single call can block for about fifteen minutes in the worst
        ' case.
        Dim pr_tspElapsed As New TimeSpan(0, 5, 0)

        ' Clearing the flag here means an earlier page's completion, which left it True, cannot
        ' end this wait. Every caller therefore calls this method directly after Navigate or
        ' InvokeMember("click").
        pr_bolDocumentCompletedFreepe = False

        Try

            pr_dtmTime = Date.Now

            ' First stage: DoEvents lets the DocumentCompleted handler run, and Sleep(1) stops the
            ' loop from spinning the CPU between pumps. A timeout leaves only this loop, not the
            ' method, so the ReadyState and IsBusy stages still run.
            While pr_bolDocumentCompletedFreepe = False
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)
                If pr_bolStop = True Then
                    pr_bolDocumentCompletedFreepe = True
                    Exit Sub
                End If

                ' Subtracting two Date values gives a TimeSpan, so this is true once more than
                ' five minutes of wall-clock time have passed since the stage began.
                If Date.Now - pr_dtmTime > pr_tspElapsed Then
                    Exit While
                End If
            End While

            pr_dtmTime = Date.Now
            ' Second stage, for pages whose DocumentCompleted arrives before ReadyState reports
            ' Complete: the method polls ReadyState with the same pump, sleep, stop check and
            ' timeout.
            While wbFreepe.ReadyState <> WebBrowserReadyState.Complete
                If pr_bolStop = True Then
                    pr_bolDocumentCompletedFreepe = True
                    Exit Sub
                End If
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)

                If Date.Now - pr_dtmTime > pr_tspElapsed Then
                    Exit While
                End If

            End While
            pr_dtmTime = Date.Now
            ' Third stage waits while the control still reports it is busy. Here the stop and
            ' timeout checks come before DoEvents, so when IsBusy is already False on entry the
            ' stage ends without pumping any messages.
            While wbFreepe.IsBusy = True
                If pr_bolStop = True Then
                    pr_bolDocumentCompletedFreepe = True
                    Exit Sub
                End If

                If Date.Now - pr_dtmTime > pr_tspElapsed Then
                    Exit While
                End If

                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(1)
            End While

        Catch ex As Exception
        End Try

    End Sub

    Private Sub dgvSiteList_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSiteList.CellClick
        Try
            Dim pr_dgvSiteList As DataGridView
            pr_dgvSiteList = CType(sender, DataGridView)

            ' Only a column named サイトURL launches anything. A click on the row header gives
            ' ColumnIndex -1, so Columns(-1) throws and the outer Catch ignores it. A click on the
            ' column header gives RowIndex -1, and the inner Catch ignores the resulting
            ' cell-access error.
            If pr_dgvSiteList.Columns(e.ColumnIndex).Name = "サイトURL" Then
                Try
                    ' Process.Start passes the cell text to the shell, so a URL opens in the
                    ' default browser. An empty cell either throws on ToString or gives text that
                    ' Process.Start rejects, and in both cases the inner Catch swallows the error
                    ' and nothing opens.
                    System.Diagnostics.Process.Start(pr_dgvSiteList(e.ColumnIndex, e.RowIndex).Value.ToString())
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsbStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbStart.Click
        '▼投稿するサービスの判定を行う(グリッド4列目に設定してあるサービスの値を取得する)
        '▼固有の設定部へ振り分ける
        '(1)
        Dim pr_strService As String = ""
        Try

            ' The user confirms before anything is read or loaded, because the chosen service's
            ' top page is overwritten. Answering No leaves the handler with no other effect.
            If MsgBox("設定中のHTMLタグで上書きされますがよろしいですか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Nothing) = vbNo Then
                '「いいえ」ボタンがクリックされたときの処理
                Exit Sub
            Else
                '「はい」ボタンがクリックされたときの処理
                '何もしない
            End If

        Catch ex As Exception

        End Try
        Try
            ' Column index 3 holds the service value. If no row is current, CurrentRow is Nothing,
            ' the error is swallowed, and pr_strService stays unchanged, so the Select goes to
            ' Case Else and shows the unsupported-service message.
            pr_strService = dgvSiteList(3, dgvSiteList.CurrentRow.Index).Value.ToString
        Catch ex As Exception

        End Try

        '(2)
        Try
            ' Dispatch is an exact string match against the five known service values. Each branch
            ' runs a whole login and edit sequence on wbFreepe before control returns here.
            Select Case pr_strService
                Case "ペップス"
                    pr_AutoSetting_Peppus()
                Case "ふりーぺ"
                    pr_AutoSetting_Freepe()
                Case "アットポケット"
                    pr_AutoSetting_AttoPoket()
                Case "mp7"
                    pr_AutoSetting_mp7()
                Case "khp"
                    pr_AutoSetting_khp()
                Case Else
                    MsgBox("本ツールでは対応していない無料ホームページサービスです。", MsgBoxStyle.Exclamation)
            End Select

        Catch ex As Exception
            ' Each AutoSetting method catches exceptions in every one of its steps, so this
            ' handler only shows errors raised outside those Try blocks.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Logs in by putting the ID and password in the query string of the first URL, so unlike the
    ''' other services there is no login form to fill. It then clicks the edit button, opens the
    ''' top-page editor, writes the HTML into the memo textarea, sets page_name to the title and
    ''' clicks the register button.
    ''' </summary>
    Private Sub pr_AutoSetting_Freepe()
        Dim pr_strID As String
        Dim pr_strPassword As String
        Dim pr_strTitle As String
        Dim pr_strFreepeOpen As String
        Dim pr_strInputHtmlTag As String

        '初期画面表示
        Try

            ' Columns 0, 1 and 2 of the current row supply the ID, the password and the title. A
            ' null cell or a missing current row throws here, shows the message and stops before
            ' any page is loaded.
            pr_strID = dgvSiteList(0, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strPassword = dgvSiteList(1, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strTitle = dgvSiteList(2, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strInputHtmlTag = frmMain.rtbHtmlTag.Text
            ' The ID and password are concatenated as they stand, without URL encoding, so
            ' characters such as & or # in them change how the query string is split.
            pr_strFreepeOpen = "http://www.freepe.com/login.cgi?id=" + pr_strID + "&pass=" + pr_strPassword

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try

            ' Navigate only starts the load. The wait call is what stops the next step from
            ' reading the previous document, or no document at all.
            wbFreepe.Navigate(pr_strFreepeOpen)
            pr_FreepeWaitProcess()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try
            '編集ボタンクリック
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            ' Buttons are found by their trimmed value text. Exit For stops after the first match,
            ' because after the click and the wait, the collection belongs to a page that has been
            ' replaced.
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                ' DoEvents keeps the form responsive during long scans, and Sleep(1) adds at least
                ' one millisecond per element, so a page with 300 inputs takes at least 0.3
                ' seconds to scan.
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                If element.GetAttribute("value").Trim = "編集" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'TOPページ編集
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Links are matched by their trimmed visible text. If none matches, nothing is
                ' clicked and the body step searches the page that is still loaded.
                If element.InnerText.Trim = "TOPページ編集" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        '本文入力
        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("textarea")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Only the first textarea named memo receives the HTML. Setting value through the
                ' DOM changes the field without typing into it.
                If element.GetAttribute("name") = "memo" Then
                    element.SetAttribute("value", pr_strInputHtmlTag)
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'タイトル入力 & 登録クリック
        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' This pass has no Exit For, so every input named page_name gets the title. The
                ' second pass then reuses the same collection, which works because nothing between
                ' the two passes navigates.
                If element.GetAttribute("name") = "page_name" Then
                    element.SetAttribute("value", pr_strTitle)
                End If
            Next element

            '登録クリック
            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Clicking the register button submits the values set above. The final wait keeps
                ' the method from returning before the save page has loaded; an error in this last
                ' step only shows a message.
                If element.GetAttribute("value").Trim = "登録" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Loads the login page, fills the inputs named id and ps, clicks the login button, then
    ''' follows two links by their half-width katakana text to reach the top-page settings. It
    ''' writes the HTML into the textarea v[t_top], sets the input v[title] and clicks the first
    ''' submit input.
    ''' </summary>
    Private Sub pr_AutoSetting_Peppus()
        Dim pr_strID As String
        Dim pr_strPassword As String
        Dim pr_strTitle As String
        Dim pr_strFreepeOpen As String
        Dim pr_strInputHtmlTag As String

        '初期画面表示
        Try

            pr_strID = dgvSiteList(0, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strPassword = dgvSiteList(1, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strTitle = dgvSiteList(2, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strInputHtmlTag = frmMain.rtbHtmlTag.Text
            pr_strFreepeOpen = "http://c.peps.jp/pc/login.php"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try

            wbFreepe.Navigate(pr_strFreepeOpen)
            pr_FreepeWaitProcess()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'ID入力 & パスワード入力 & ログインクリック
        Try
            'ログイン
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Both name tests run on every input, without Exit For, so each input carrying
                ' either name receives the matching value.
                If element.GetAttribute("name") = "id" Then
                    element.SetAttribute("value", pr_strID)
                End If
                If element.GetAttribute("name") = "ps" Then
                    element.SetAttribute("value", pr_strPassword)
                End If
            Next element

            'ログインクリック
            elements = wbFreepe.Document.GetElementsByTagName("input")
            ' This pass scans a freshly fetched collection and, unlike the others, has no DoEvents
            ' or Sleep, so it runs through the elements without pausing.
            For Each element In elements
                If element.GetAttribute("value").Trim = "ログイン" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        'TOPページの編集クリック
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    ' The inner Try skips any link whose test or click throws, for example one
                    ' with no inner text. An error raised by the click is also swallowed, and the
                    ' scan then goes on to later links.
                    If element.InnerText.Trim = "ﾄｯﾌﾟﾍﾟｰｼﾞの編集" Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try

            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'TOPヘッダー編集 ﾄｯﾌﾟﾍﾟｰｼﾞ基本設定クリック
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    ' This second link is searched on the page opened by the first link click, so
                    ' both labels must match exactly, half-width characters included, or the body
                    ' step runs on the wrong page.
                    If element.InnerText.Trim = "ﾄｯﾌﾟﾍﾟｰｼﾞ基本設定" Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        '本文入力
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("textarea")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' The name v[t_top] is matched as literal text; the brackets are part of the
                ' attribute value, not a pattern.
                If element.GetAttribute("name") = "v[t_top]" Then
                    element.SetAttribute("value", pr_strInputHtmlTag)
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'タイトル入力 & 登録クリック
        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                If element.GetAttribute("name") = "v[title]" Then
                    element.SetAttribute("value", pr_strTitle)
                End If
            Next element

            '登録クリック
            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' The first input of type submit is clicked, whichever form it belongs to, so the
                ' order of inputs on the page decides which button is pressed.
                If element.GetAttribute("type").Trim = "submit" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)


        End Try

    End Sub

    ''' <summary>
    ''' Follows the same login-then-edit pattern: it fills the inputs named id and pass, clicks the
    ''' admin login button by its label, and opens the top-page editor link. It then puts the HTML
    ''' into textarea input_header, sets input_title and clicks the button whose value matches the
    ''' settings label.
    ''' </summary>
    Private Sub pr_AutoSetting_AttoPoket()
        Dim pr_strID As String
        Dim pr_strPassword As String
        Dim pr_strTitle As String
        Dim pr_strFreepeOpen As String
        Dim pr_strInputHtmlTag As String

        '初期画面表示
        Try

            pr_strID = dgvSiteList(0, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strPassword = dgvSiteList(1, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strTitle = dgvSiteList(2, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strInputHtmlTag = frmMain.rtbHtmlTag.Text
            pr_strFreepeOpen = "http://atpk.jp/login.php"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try

            wbFreepe.Navigate(pr_strFreepeOpen)
            pr_FreepeWaitProcess()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'ID入力 & パスワード入力 & ログインクリック
        Try
            'ログイン
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' The password field here is named pass, not ps as in pr_AutoSetting_Peppus. Each
                ' service's field names are written out in its own method.
                If element.GetAttribute("name") = "id" Then
                    element.SetAttribute("value", pr_strID)
                End If
                If element.GetAttribute("name") = "pass" Then
                    element.SetAttribute("value", pr_strPassword)
                End If
            Next element

            'ログインクリック
            elements = wbFreepe.Document.GetElementsByTagName("input")
            For Each element In elements
                ' The login button is matched by its full half-width label, so a label that
                ' differs in width or spacing is not clicked, and the later steps run on the login
                ' page.
                If element.GetAttribute("value").Trim = "管理画面ﾛｸﾞｲﾝ" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        'TOPページの編集クリック

        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    If element.InnerText.Trim = "ﾄｯﾌﾟﾍﾟｰｼﾞ編集" Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try

            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        '本文入力

        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("textarea")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' The HTML goes into the textarea named input_header, and only the first one found
                ' is set.
                If element.GetAttribute("name") = "input_header" Then
                    element.SetAttribute("value", pr_strInputHtmlTag)
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'タイトル入力 & 登録クリック
        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                If element.GetAttribute("name") = "input_title" Then
                    element.SetAttribute("value", pr_strTitle)
                End If
            Next element

            '登録クリック
            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Clicking the button that matches the settings label submits the title and the
                ' HTML together. The wait lets the submission finish before the method returns.
                If element.GetAttribute("value").Trim = "設定" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)


        End Try
    End Sub

    ''' <summary>
    ''' Has the longest sequence and saves twice. After logging in through the inputs id and pass,
    ''' it opens two menu links by text. It then follows the link whose markup contains
    ''' title_custom.php, sets input title and clicks the decide button. Next it follows the link
    ''' containing free_custom.php, fills textarea top_msg and clicks the decide button again.
    ''' </summary>
    Private Sub pr_AutoSetting_mp7()
        Dim pr_strID As String
        Dim pr_strPassword As String
        Dim pr_strTitle As String
        Dim pr_strFreepeOpen As String
        Dim pr_strInputHtmlTag As String

        '初期画面表示
        Try

            pr_strID = dgvSiteList(0, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strPassword = dgvSiteList(1, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strTitle = dgvSiteList(2, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strInputHtmlTag = frmMain.rtbHtmlTag.Text
            pr_strFreepeOpen = "http://pc.mp7.jp/"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try

            wbFreepe.Navigate(pr_strFreepeOpen)
            pr_FreepeWaitProcess()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'ID入力 & パスワード入力 & ログインクリック
        Try
            'ログイン
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                If element.GetAttribute("name") = "id" Then
                    element.SetAttribute("value", pr_strID)
                End If
                If element.GetAttribute("name") = "pass" Then
                    element.SetAttribute("value", pr_strPassword)
                End If
            Next element

            'ログインクリック
            elements = wbFreepe.Document.GetElementsByTagName("input")
            For Each element In elements
                If element.GetAttribute("value").Trim = "ログイン" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        'HP作成&編集クリック

        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    ' The link text includes an ampersand, and it is compared with the trimmed
                    ' InnerText, where the browser shows the decoded character.
                    If element.InnerText.Trim = "HP作成&編集" Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try

            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'TOPﾍﾟｰｼﾞ編集クリック
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    If element.InnerText.Trim = "TOPﾍﾟｰｼﾞ編集" Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        'タイトル設定部へ
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    ' This link is found by a fragment of its markup rather than its text. IndexOf
                    ' >= 0 matches the fragment anywhere in the tag, including the href attribute.
                    If element.OuterHtml.IndexOf("title_custom.php") >= 0 Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try
            Next element


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'タイトル入力 & 決定クリック
        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Every input named title receives the page title before the decide button on the
                ' same form is looked for.
                If element.GetAttribute("name") = "title" Then
                    element.SetAttribute("value", pr_strTitle)
                End If
            Next element

            '決定クリック
            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' This first decide click saves only the title. The body is written on a separate
                ' page that is reached after this submission has loaded.
                If element.GetAttribute("value").Trim = "決定" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'トップ本文の部分を編集
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    ' This link is searched on the page loaded by the title submission, so it must
                    ' be reachable from there.
                    If element.OuterHtml.IndexOf("free_custom.php") >= 0 Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        '本文入力
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("textarea")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' Only the first textarea named top_msg gets the HTML, and nothing is submitted
                ' until the next step.
                If element.GetAttribute("name") = "top_msg" Then
                    element.SetAttribute("value", pr_strInputHtmlTag)
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        '決定クリック
        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            ' The inputs are fetched again from the body-editing page, so this decide button is
            ' the one on that form, not the one already clicked on the title form.
            elements = wbFreepe.Document.GetElementsByTagName("input")

            '決定クリック
            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                If element.GetAttribute("value").Trim = "決定" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Loads the user menu page first and expects a login form there, with the inputs uid and upw
    ''' and a half-width login label on the button. It then opens the top-page settings link, writes
    ''' the HTML into textarea blog_info, sets blog_title and clicks the button whose value matches
    ''' the write label.
    ''' </summary>
    Private Sub pr_AutoSetting_khp()
        Dim pr_strID As String
        Dim pr_strPassword As String
        Dim pr_strTitle As String
        Dim pr_strFreepeOpen As String
        Dim pr_strInputHtmlTag As String

        '初期画面表示
        Try

            pr_strID = dgvSiteList(0, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strPassword = dgvSiteList(1, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strTitle = dgvSiteList(2, dgvSiteList.CurrentRow.Index).Value.ToString
            pr_strInputHtmlTag = frmMain.rtbHtmlTag.Text
            pr_strFreepeOpen = "http://www.0yen-khp.com/user_menu.php"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try

            wbFreepe.Navigate(pr_strFreepeOpen)
            pr_FreepeWaitProcess()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'ID入力 & パスワード入力 & ログインクリック
        Try
            'ログイン
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' ID and password go into the inputs named uid and upw. If the menu page shows no
                ' login form, for example because a session is still open, the values are simply
                ' not set.
                If element.GetAttribute("name") = "uid" Then
                    element.SetAttribute("value", pr_strID)
                End If
                If element.GetAttribute("name") = "upw" Then
                    element.SetAttribute("value", pr_strPassword)
                End If
            Next element

            'ログイン クリック
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                If element.GetAttribute("value").Trim = "ﾛｸﾞｲﾝ" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        'TOPページ設定クリック

        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("a")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                Try
                    ' The settings link is matched by its trimmed half-width text. If it is
                    ' missing, the body and title steps search the post-login page and find
                    ' nothing.
                    If element.InnerText.Trim = "ﾄｯﾌﾟﾍﾟｰｼﾞ設定" Then
                        element.InvokeMember("click")
                        pr_FreepeWaitProcess()
                        Exit For
                    End If

                Catch ex As Exception

                End Try

            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        '本文入力

        Try

            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("textarea")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' The HTML is written to the first textarea named blog_info and is sent with the
                ' title when the write button is clicked below.
                If element.GetAttribute("name") = "blog_info" Then
                    element.SetAttribute("value", pr_strInputHtmlTag)
                    Exit For
                End If
            Next element

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        'タイトル入力 & 登録クリック
        Try
            Dim element As HtmlElement
            Dim elements As HtmlElementCollection
            elements = wbFreepe.Document.GetElementsByTagName("input")

            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                If element.GetAttribute("name") = "blog_title" Then
                    element.SetAttribute("value", pr_strTitle)
                End If
            Next element

            '登録クリック
            For Each element In elements
                Application.DoEvents()
                Threading.Thread.Sleep(1)
                ' The final click submits the form, and the wait lets the result page load before
                ' control returns to tsbStart_Click.
                If element.GetAttribute("value").Trim = "書き込む" Then
                    element.InvokeMember("click")
                    pr_FreepeWaitProcess()
                    Exit For
                End If
            Next element


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)


        End Try
    End Sub

End Class
