<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelp))
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.btnShowMovieStep2 = New System.Windows.Forms.Button
    Me.btnShowSeachAffiliate = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.GroupBox2 = New System.Windows.Forms.GroupBox
    Me.btnShowMovieStep1 = New System.Windows.Forms.Button
    Me.btnLoadTemplateToEditer = New System.Windows.Forms.Button
    Me.btnShowEditer = New System.Windows.Forms.Button
    Me.Label2 = New System.Windows.Forms.Label
    Me.GroupBox4 = New System.Windows.Forms.GroupBox
    Me.btnShowMovieStep3 = New System.Windows.Forms.Button
    Me.btnShowMakeLoginInfo = New System.Windows.Forms.Button
    Me.Label5 = New System.Windows.Forms.Label
    Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
    Me.GroupBox1.SuspendLayout()
    Me.GroupBox2.SuspendLayout()
    Me.GroupBox4.SuspendLayout()
    Me.SuspendLayout()
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.btnShowMovieStep2)
    Me.GroupBox1.Controls.Add(Me.btnShowSeachAffiliate)
    Me.GroupBox1.Controls.Add(Me.Label1)
    Me.GroupBox1.Location = New System.Drawing.Point(12, 169)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(489, 121)
    Me.GroupBox1.TabIndex = 4
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "ステップ２"
    '
    'btnShowMovieStep2
    '
    Me.btnShowMovieStep2.Location = New System.Drawing.Point(197, 50)
    Me.btnShowMovieStep2.Name = "btnShowMovieStep2"
    Me.btnShowMovieStep2.Size = New System.Drawing.Size(274, 23)
    Me.btnShowMovieStep2.TabIndex = 5
    Me.btnShowMovieStep2.Text = "ステップ2を動画で確認"
    Me.btnShowMovieStep2.UseVisualStyleBackColor = True
    '
    'btnShowSeachAffiliate
    '
    Me.btnShowSeachAffiliate.Location = New System.Drawing.Point(197, 80)
    Me.btnShowSeachAffiliate.Name = "btnShowSeachAffiliate"
    Me.btnShowSeachAffiliate.Size = New System.Drawing.Size(274, 23)
    Me.btnShowSeachAffiliate.TabIndex = 6
    Me.btnShowSeachAffiliate.Text = "「アフィリエイト商品検索」を表示"
    Me.btnShowSeachAffiliate.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(19, 25)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(234, 12)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "ASPへログインして広告タグを取得して張り付ける"
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.btnShowMovieStep1)
    Me.GroupBox2.Controls.Add(Me.btnLoadTemplateToEditer)
    Me.GroupBox2.Controls.Add(Me.btnShowEditer)
    Me.GroupBox2.Controls.Add(Me.Label2)
    Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(489, 148)
    Me.GroupBox2.TabIndex = 0
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = "ステップ１"
    '
    'btnShowMovieStep1
    '
    Me.btnShowMovieStep1.Location = New System.Drawing.Point(197, 49)
    Me.btnShowMovieStep1.Name = "btnShowMovieStep1"
    Me.btnShowMovieStep1.Size = New System.Drawing.Size(274, 23)
    Me.btnShowMovieStep1.TabIndex = 1
    Me.btnShowMovieStep1.Text = "ステップ１を動画で確認"
    Me.btnShowMovieStep1.UseVisualStyleBackColor = True
    '
    'btnLoadTemplateToEditer
    '
    Me.btnLoadTemplateToEditer.Location = New System.Drawing.Point(197, 107)
    Me.btnLoadTemplateToEditer.Name = "btnLoadTemplateToEditer"
    Me.btnLoadTemplateToEditer.Size = New System.Drawing.Size(274, 23)
    Me.btnLoadTemplateToEditer.TabIndex = 3
    Me.btnLoadTemplateToEditer.Text = "テンプレートを読み込んでから「エディタ」を表示"
    Me.btnLoadTemplateToEditer.UseVisualStyleBackColor = True
    '
    'btnShowEditer
    '
    Me.btnShowEditer.Location = New System.Drawing.Point(197, 78)
    Me.btnShowEditer.Name = "btnShowEditer"
    Me.btnShowEditer.Size = New System.Drawing.Size(274, 23)
    Me.btnShowEditer.TabIndex = 2
    Me.btnShowEditer.Text = "「エディタ」を表示"
    Me.btnShowEditer.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(19, 25)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(276, 12)
    Me.Label2.TabIndex = 0
    Me.Label2.Text = "投稿するトップページ内容を「エディタ」で編集して保存する"
    '
    'GroupBox4
    '
    Me.GroupBox4.Controls.Add(Me.btnShowMovieStep3)
    Me.GroupBox4.Controls.Add(Me.btnShowMakeLoginInfo)
    Me.GroupBox4.Controls.Add(Me.Label5)
    Me.GroupBox4.Location = New System.Drawing.Point(14, 299)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(487, 121)
    Me.GroupBox4.TabIndex = 7
    Me.GroupBox4.TabStop = False
    Me.GroupBox4.Text = "ステップ３"
    '
    'btnShowMovieStep3
    '
    Me.btnShowMovieStep3.Location = New System.Drawing.Point(195, 51)
    Me.btnShowMovieStep3.Name = "btnShowMovieStep3"
    Me.btnShowMovieStep3.Size = New System.Drawing.Size(274, 23)
    Me.btnShowMovieStep3.TabIndex = 8
    Me.btnShowMovieStep3.Text = "ステップ3を動画で確認"
    Me.btnShowMovieStep3.UseVisualStyleBackColor = True
    '
    'btnShowMakeLoginInfo
    '
    Me.btnShowMakeLoginInfo.Location = New System.Drawing.Point(195, 80)
    Me.btnShowMakeLoginInfo.Name = "btnShowMakeLoginInfo"
    Me.btnShowMakeLoginInfo.Size = New System.Drawing.Size(274, 23)
    Me.btnShowMakeLoginInfo.TabIndex = 9
    Me.btnShowMakeLoginInfo.Text = "「KHPログイン情報自動作成」を表示"
    Me.btnShowMakeLoginInfo.UseVisualStyleBackColor = True
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(19, 25)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(227, 12)
    Me.Label5.TabIndex = 0
    Me.Label5.Text = "KHPのログイン情報を登録してサイトを作成する"
    '
    'WebBrowser1
    '
    Me.WebBrowser1.Location = New System.Drawing.Point(514, 12)
    Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
    Me.WebBrowser1.Name = "WebBrowser1"
    Me.WebBrowser1.Size = New System.Drawing.Size(455, 408)
    Me.WebBrowser1.TabIndex = 10
    '
    'frmHelp
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.ClientSize = New System.Drawing.Size(982, 434)
    Me.Controls.Add(Me.WebBrowser1)
    Me.Controls.Add(Me.GroupBox4)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.GroupBox1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "frmHelp"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "簡単KHP投稿マニュアル"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox2.PerformLayout()
    Me.GroupBox4.ResumeLayout(False)
    Me.GroupBox4.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents btnShowSeachAffiliate As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents btnShowEditer As System.Windows.Forms.Button
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents btnLoadTemplateToEditer As System.Windows.Forms.Button
  Friend WithEvents btnShowMakeLoginInfo As System.Windows.Forms.Button
  Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
  Friend WithEvents btnShowMovieStep1 As System.Windows.Forms.Button
  Friend WithEvents btnShowMovieStep2 As System.Windows.Forms.Button
  Friend WithEvents btnShowMovieStep3 As System.Windows.Forms.Button
End Class
