''' <summary>
''' Partial class finished by the designer file. It holds no fields of its own: its state lives in
''' the designer controls, and it reaches the other screens through the VB default instances frmMain
''' and frmSeachAffiliate.
''' </summary>
Public Class frmHelp

  Private Sub frmHelp_Load( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles MyBase.Load

    'サイズセット
    Try
      ' Caps the outer window size a little above the 982x434 client area set in the designer, so
      ' the layout can't be stretched larger. AutoScroll still lets the user shrink the window and
      ' scroll.
      Me.MaximumSize = New Drawing.Size(998, 471)
    Catch ex As Exception
    End Try

    '簡単マニュアル画面の表示
    Try
      ' Shows the step 1 video on open so the browser pane isn't blank. A failure is swallowed so
      ' the form still appears.
      Call pr_showHelpMovie(1)

    Catch ex As Exception
    End Try

  End Sub

#Region ":: 動画ＵＩ操作 "

  '----------------------------------------------
  '■ 動画ＵＩ操作
  '----------------------------------------------

  Private Sub btnShowMovieStep1_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles _
      btnShowMovieStep1.Click

    Try
      ' Each movie button only passes its step number. pr_showHelpMovie knows only 1 to 3.
      Call pr_showHelpMovie(1)

    Catch ex As Exception
    End Try

  End Sub

  Private Sub btnShowMovieStep2_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles _
      btnShowMovieStep2.Click

    Try
      Call pr_showHelpMovie(2)

    Catch ex As Exception
    End Try

  End Sub

  Private Sub btnShowMovieStep3_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles _
      btnShowMovieStep3.Click

    Try
      Call pr_showHelpMovie(3)

    Catch ex As Exception
    End Try

  End Sub

#End Region

#Region ":: 画面遷移 "

  '----------------------------------------------
  '■ 画面遷移
  '----------------------------------------------

  Private Sub btnShowSeachAffiliate_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles _
      btnShowSeachAffiliate.Click

    Try
      ' Uses one shared instance. If it is hidden it is shown, otherwise the existing window is
      ' brought forward instead of a second one being opened.
      With frmSeachAffiliate
        If .Visible = False Then
          Call frmSeachAffiliate.Show()
        Else
          Call frmSeachAffiliate.Activate()
        End If
      End With

    Catch ex As Exception
    End Try

  End Sub

  Private Sub btnShowMakeLoginInfo_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles _
      btnShowMakeLoginInfo.Click

    ' Only the selected tab of frmMain changes. frmMain itself is not activated by this call.
    Try
      '「登録情報」タブに移動
      frmMain.TabControl1.SelectedTab = _
        frmMain.tabMakeLoginInfo

    Catch ex As Exception
    End Try

  End Sub

  Private Sub btnShowEditer_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles _
      btnShowEditer.Click

    ' Same as the step 3 jump, but selects the editor tab.
    Try
      '「エディタ」タブに移動
      frmMain.TabControl1.SelectedTab = _
        frmMain.tabEditer

    Catch ex As Exception
    End Try

  End Sub

  ''' <summary>
  ''' Optionally loads a template into both rtbHtmlTag and the editor, then switches to the editor
  ''' tab. Cancelling the dialog still switches tabs, while a load error exits before the switch.
  ''' </summary>
  Private Sub btnLoadTemplateToEditer_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
    Handles _
      btnLoadTemplateToEditer.Click

    Dim OpenFileDialog1 As New OpenFileDialog

    With OpenFileDialog1
      ' RestoreDirectory puts the process's current directory back after the dialog closes, so
      ' picking a template doesn't move later relative paths.
      .InitialDirectory = pb_strTemplateFolderPath  'テンプレートフォルダを開く
      .Filter = "HTMLファイル(*.html;*.htm;*.txt)|*.html;*.htm;*.txt"
      .FilterIndex = 0
      .RestoreDirectory = True
    End With

    ' Only OK loads anything. On Cancel, control falls through to the tab switch with the editor
    ' content unchanged.
    If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
      ' Reads the file as plain text, so HTML tags arrive as raw markup. If the read fails, a
      ' message is shown and neither the editor nor the tab is touched.
      Try
        'スクリプトタグの処理
        frmMain.rtbHtmlTag.LoadFile( _
          OpenFileDialog1.FileName, _
          RichTextBoxStreamType.PlainText)

      Catch ex As Exception
        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Exit Sub
      End Try

      ' rtbHtmlTag is the staging copy that the editor takes its HTML from. If this step fails,
      ' rtbHtmlTag has already been replaced but the editor and the tab stay as they were.
      Try
        'ドキュメントへ貼り付け
        frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text

      Catch ex As Exception
        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Exit Sub
      End Try

    End If

    ' Reached after Cancel or after both load steps succeed.
    Try
      '「エディタ」タブに移動
      frmMain.TabControl1.SelectedTab = _
        frmMain.tabEditer

    Catch ex As Exception
    End Try

  End Sub

#End Region

#Region ":: 動画表示 "

  '----------------------------------------------
  '■ 動画表示
  '----------------------------------------------

  Private Sub pr_showHelpMovie( _
      ByVal prm_intStepNo As Integer)

    Dim strTag As String
    ' Starts empty, so a step number outside 1 to 3 leaves it empty. The browser then shows a
    ' blank page and the current video is cleared.
    strTag = ""

    Try
      Select Case prm_intStepNo
        Case 1
          ' Builds an object/embed pair that points at the same video URL twice, with Chr(34)
          ' supplying the quotes. The 415x340 player fits inside the 455x408 WebBrowser1.
          strTag = strTag & _
            "<html>" & _
            "<body>" & _
            "<object width=" & Chr(34) & "415" & Chr(34) & " height=" & Chr(34) & "340" & Chr(34) & ">" & _
            "<param name=" & Chr(34) & "movie" & Chr(34) & " value=" & Chr(34) & "http://www.youtube.com/v/HiNYBwHsAe4&hl=ja_JP&fs=1&" & Chr(34) & "></param>" & _
            "<param name=" & Chr(34) & "allowFullScreen" & Chr(34) & " value=" & Chr(34) & "true" & Chr(34) & "></param>" & _
            "<param name=" & Chr(34) & "allowscriptaccess" & Chr(34) & " value=" & Chr(34) & "always" & Chr(34) & "></param>" & _
            "<embed src=" & Chr(34) & "http://www.youtube.com/v/HiNYBwHsAe4&hl=ja_JP&fs=1&" & Chr(34) & " type=" & Chr(34) & "application/x-shockwave-flash" & Chr(34) & " allowscriptaccess=" & Chr(34) & "always" & Chr(34) & " allowfullscreen=" & Chr(34) & "true" & Chr(34) & " width=" & Chr(34) & "415" & Chr(34) & " height=" & Chr(34) & "340" & Chr(34) & "></embed>" & _
            "</object>" & _
            "</body>" & _
            "</html>"

        Case 2
          ' Same page as step 1; only the video identifier in both URLs differs.
          strTag = strTag & _
            "<html>" & _
            "<body>" & _
            "<object width=" & Chr(34) & "415" & Chr(34) & " height=" & Chr(34) & "340" & Chr(34) & ">" & _
            "<param name=" & Chr(34) & "movie" & Chr(34) & " value=" & Chr(34) & "http://www.youtube.com/v/TO79SIUrPI8&hl=ja_JP&fs=1&" & Chr(34) & "></param>" & _
            "<param name=" & Chr(34) & "allowFullScreen" & Chr(34) & " value=" & Chr(34) & "true" & Chr(34) & "></param>" & _
            "<param name=" & Chr(34) & "allowscriptaccess" & Chr(34) & " value=" & Chr(34) & "always" & Chr(34) & "></param>" & _
            "<embed src=" & Chr(34) & "http://www.youtube.com/v/TO79SIUrPI8&hl=ja_JP&fs=1&" & Chr(34) & " type=" & Chr(34) & "application/x-shockwave-flash" & Chr(34) & " allowscriptaccess=" & Chr(34) & "always" & Chr(34) & " allowfullscreen=" & Chr(34) & "true" & Chr(34) & " width=" & Chr(34) & "415" & Chr(34) & " height=" & Chr(34) & "340" & Chr(34) & "></embed>" & _
            "</object>" & _
            "</body>" & _
            "</html>"

        Case 3
          ' Same page again with the step 3 video identifier.
          strTag = strTag & _
            "<html>" & _
            "<body>" & _
            "<object width=" & Chr(34) & "415" & Chr(34) & " height=" & Chr(34) & "340" & Chr(34) & ">" & _
            "<param name=" & Chr(34) & "movie" & Chr(34) & " value=" & Chr(34) & "http://www.youtube.com/v/-CHQNLevUeA&hl=ja_JP&fs=1&" & Chr(34) & "></param>" & _
            "<param name=" & Chr(34) & "allowFullScreen" & Chr(34) & " value=" & Chr(34) & "true" & Chr(34) & "></param>" & _
            "<param name=" & Chr(34) & "allowscriptaccess" & Chr(34) & " value=" & Chr(34) & "always" & Chr(34) & "></param>" & _
            "<embed src=" & Chr(34) & "http://www.youtube.com/v/-CHQNLevUeA&hl=ja_JP&fs=1&" & Chr(34) & " type=" & Chr(34) & "application/x-shockwave-flash" & Chr(34) & " allowscriptaccess=" & Chr(34) & "always" & Chr(34) & " allowfullscreen=" & Chr(34) & "true" & Chr(34) & " width=" & Chr(34) & "415" & Chr(34) & " height=" & Chr(34) & "340" & Chr(34) & "></embed>" & _
            "</object>" & _
            "</body>" & _
            "</html>"

        ' Adds nothing, keeping strTag empty.
        Case Else
      End Select

    Catch ex As Exception
    End Try

    Try
      ' Assigning DocumentText replaces the whole previous page, so only one step's video is
      ' loaded at a time.
      Me.WebBrowser1.DocumentText = strTag

    Catch ex As Exception
    End Try

  End Sub

#End Region

End Class
