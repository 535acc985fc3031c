Public Class frmSettingHr
    ''' <summary>
    ''' 終了ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' 色選択ダイアログ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnHrColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHrColor.Click
        ' strColor stays empty when the dialog is cancelled, and txtHrColor then keeps any colour
        ' typed earlier.
        Dim strColor As String = ""

        Try
            Dim ColDialog1 As ColorDialog = New ColorDialog()
            ColDialog1.FullOpen = True
            ColDialog1.AnyColor = True
            ColDialog1.SolidColorOnly = True
            ColDialog1.CustomColors = New Integer() {8405247, 16744512, 8453952, 4227327}
            ColDialog1.ShowHelp = True

            ' Each channel becomes two uppercase hex digits, so R=255, G=128, B=0 gives "#FF8000",
            ' the form that btnSetting_Click places in the color attribute.
            If ColDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then strColor = "#" & ColDialog1.Color.R.ToString("X2") & ColDialog1.Color.G.ToString("X2") & ColDialog1.Color.B.ToString("X2")
            ColDialog1.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        If strColor = "" Then Exit Sub

        '色の設定
        Try
            txtHrColor.Text = strColor
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub
    ''' <summary>
    ''' 水平線の設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        Dim strHtml As String

        '色とサイズの設定HTMLタグ
        Try
            ' Each attribute is added only when pb_bolChkNull returns False, so colour "#FF8000"
            ' and size "3" give <hr color="#FF8000" size="3">, and a blank colour and size give a
            ' bare <hr>.
            strHtml = "<hr"
            If Not pb_bolChkNull(txtHrColor.Text) Then
                strHtml &= " color=""" & txtHrColor.Text & """"
            Else
                strHtml &= ""
            End If
            If Not pb_bolChkNull(cmbSize.Text) Then
                strHtml &= " size=""" & cmbSize.Text & """"
            Else
                strHtml &= ""
            End If
            strHtml &= ">"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Try
            ' Replaces the source view's selection, or inserts at its caret, with the tag followed
            ' by a carriage return and line feed.
            frmMain.rtbHtmlTag.SelectedText = strHtml & vbCrLf
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        Try
            ' Pushes the whole updated source into the visual editor, so it must run after the
            ' insertion above; any failure exits early and leaves this dialog open.
            frmMain.AxDHTMLEditer.DocumentHTML = frmMain.rtbHtmlTag.Text
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        '終了
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
