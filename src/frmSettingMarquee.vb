''' <summary>
''' Builds a marquee tag from the colour box and two drop-downs and writes it into the main form's
''' source box. The colour button fills txtBgColor, which the setting handler later reads. The
''' setting handler wraps the selected text in the tag, replaces the selection with it, and then
''' reloads the preview from the whole source. Each stage has its own Try block, and a failing stage
''' shows a message and skips every stage after it.
''' </summary>
Public Class frmSettingMarquee
    Private Sub btnBgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBgColor.Click
        ' Stays empty when the dialog is cancelled, and the text box then keeps its colour.
        Dim str16 As String = ""

        Try
            With New ColorDialog()
                .FullOpen = True
                .AnyColor = True
                .SolidColorOnly = True
                .CustomColors = New Integer() {8405247, 16744512, 8453952, 4227327}
                .ShowHelp = True

                ' Each channel is formatted as two uppercase hex digits, so R=255, G=128, B=0
                ' gives "#FF8000".
                If .ShowDialog() = DialogResult.OK Then
                    ''16進数のRGBコードを表す文字列
                    str16 = "#" & .Color.R.ToString("X2") & _
                            .Color.G.ToString("X2") & _
                            .Color.B.ToString("X2")
                End If

                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            ' Returning here leaves the text box as it was.
            Return
        End Try

        If str16 = "" Then Return

        ''背景色を表示する
        Try
            Me.txtBgColor.Text = str16
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''キャンセルボタンが押されたとき
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ''閉じる
        Me.Close()
    End Sub

    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        Dim str As String
        Dim content As String

        ''<marquee bgcolor="#00ff00" loop="3">流れる緑色の文字</marquee>
        ''<marquee bgcolor="#00ff00" direction="right" loop="3">流れる緑色の文字</marquee>

        ''タグ作成
        Try
            ''流れる文字
            content = frmMain.rtbHtmlTag.SelectedText
            ' When pb_bolChkNull accepts the selection, a default word is wrapped instead.
            If pb_bolChkNull(content) Then
                content = "文字"
            End If

            ''開始タグ
            str = "<marquee"

            ''背景色
            If Not pb_bolChkNull(Me.txtBgColor.Text) Then
                ' The box text goes in as it stands, whether picked or typed by hand.
                str = str & " bgcolor=""" & Me.txtBgColor.Text & """"
            Else
                str = str & ""
            End If

            ''ループ方向
            If Not pb_bolChkNull(Me.cmbDirection.Text) Then
                ' Every other non-blank item maps to left, and 右から左 is the only other item in the
                ' list.
                If Me.cmbDirection.Text = "左から右" Then
                    str = str & " direction=""right"""
                Else
                    str = str & " direction=""left"""
                End If
            Else
                str = str & ""
            End If

            ''ループ回数
            If Not pb_bolChkNull(Me.cmbLoopCount.Text) Then
                ' For example, colour "#FF8000", 左から右, "3" and selection "abc" give <marquee
                ' bgcolor="#FF8000" direction="right" loop="3">abc</marquee>.
                If Me.cmbLoopCount.Text = "無制限" Then
                    str = str & " loop=""-1"""
                Else
                    str = str & " loop=""" & Me.cmbLoopCount.Text & """"
                End If
            Else
                str = str & ""
            End If

            ''終了タグ
            str = str & ">" & content & "</marquee>"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Return
        End Try


        ''文字を打ち込む
        Try
            ' Replaces the selection, so the wrapped text is not left behind twice.
            frmMain.rtbHtmlTag.SelectedText = str & vbCrLf
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Return
        End Try


        ''htmlを生成
        Try
            ' Reloads the full source, not only the tag, and runs only after the insert succeeds.
            frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Return
        End Try

        ''閉じる
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
