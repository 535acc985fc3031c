<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSiteData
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSiteData))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnShowFile = New System.Windows.Forms.Button
        Me.txtFilePath = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSiteUrl = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbSiteService = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtLoginPw = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLoginPw = New System.Windows.Forms.Label
        Me.txtLoginId = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblLoginId = New System.Windows.Forms.Label
        Me.txtSiteTitle = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSiteTitle = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExcute = New System.Windows.Forms.Button
        Me.btnShowImageFile = New System.Windows.Forms.Button
        Me.txtImagePath = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnShowImageFile)
        Me.GroupBox1.Controls.Add(Me.txtImagePath)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.btnShowFile)
        Me.GroupBox1.Controls.Add(Me.txtFilePath)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtSiteUrl)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbSiteService)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtLoginPw)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblLoginPw)
        Me.GroupBox1.Controls.Add(Me.txtLoginId)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblLoginId)
        Me.GroupBox1.Controls.Add(Me.txtSiteTitle)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblSiteTitle)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(382, 365)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ログイン情報"
        '
        'btnShowFile
        '
        Me.btnShowFile.Image = My.Resources.Resources.document_open1
        Me.btnShowFile.Location = New System.Drawing.Point(324, 275)
        Me.btnShowFile.Name = "btnShowFile"
        Me.btnShowFile.Size = New System.Drawing.Size(40, 25)
        Me.btnShowFile.TabIndex = 17
        Me.btnShowFile.UseVisualStyleBackColor = True
        '
        'txtFilePath
        '
        Me.txtFilePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtFilePath.Location = New System.Drawing.Point(19, 278)
        Me.txtFilePath.Name = "txtFilePath"
        Me.txtFilePath.ReadOnly = True
        Me.txtFilePath.Size = New System.Drawing.Size(296, 19)
        Me.txtFilePath.TabIndex = 16
        Me.txtFilePath.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 12)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "トップページ投稿ファイルパス"
        '
        'txtSiteUrl
        '
        Me.txtSiteUrl.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteUrl.Location = New System.Drawing.Point(19, 230)
        Me.txtSiteUrl.Name = "txtSiteUrl"
        Me.txtSiteUrl.Size = New System.Drawing.Size(345, 19)
        Me.txtSiteUrl.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 215)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 12)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "サイトURL"
        '
        'cmbSiteService
        '
        Me.cmbSiteService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSiteService.FormattingEnabled = True
        Me.cmbSiteService.Items.AddRange(New Object() {"", "ペップス", "ふりーぺ", "アットポケット", "mp7", "khp"})
        Me.cmbSiteService.Location = New System.Drawing.Point(20, 43)
        Me.cmbSiteService.Name = "cmbSiteService"
        Me.cmbSiteService.Size = New System.Drawing.Size(344, 20)
        Me.cmbSiteService.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(191, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "(※必須)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "無料携帯用ホームページサービス"
        '
        'txtLoginPw
        '
        Me.txtLoginPw.BackColor = System.Drawing.SystemColors.Window
        Me.txtLoginPw.Location = New System.Drawing.Point(19, 135)
        Me.txtLoginPw.Name = "txtLoginPw"
        Me.txtLoginPw.Size = New System.Drawing.Size(345, 19)
        Me.txtLoginPw.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(94, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "(※必須)"
        '
        'lblLoginPw
        '
        Me.lblLoginPw.AutoSize = True
        Me.lblLoginPw.Location = New System.Drawing.Point(19, 120)
        Me.lblLoginPw.Name = "lblLoginPw"
        Me.lblLoginPw.Size = New System.Drawing.Size(52, 12)
        Me.lblLoginPw.TabIndex = 7
        Me.lblLoginPw.Text = "パスワード"
        '
        'txtLoginId
        '
        Me.txtLoginId.BackColor = System.Drawing.SystemColors.Window
        Me.txtLoginId.Location = New System.Drawing.Point(19, 90)
        Me.txtLoginId.Name = "txtLoginId"
        Me.txtLoginId.Size = New System.Drawing.Size(345, 19)
        Me.txtLoginId.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(94, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "(※必須)"
        '
        'lblLoginId
        '
        Me.lblLoginId.AutoSize = True
        Me.lblLoginId.Location = New System.Drawing.Point(19, 75)
        Me.lblLoginId.Name = "lblLoginId"
        Me.lblLoginId.Size = New System.Drawing.Size(52, 12)
        Me.lblLoginId.TabIndex = 4
        Me.lblLoginId.Text = "ログインID"
        '
        'txtSiteTitle
        '
        Me.txtSiteTitle.BackColor = System.Drawing.SystemColors.Window
        Me.txtSiteTitle.Location = New System.Drawing.Point(19, 183)
        Me.txtSiteTitle.Name = "txtSiteTitle"
        Me.txtSiteTitle.Size = New System.Drawing.Size(345, 19)
        Me.txtSiteTitle.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(94, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "(※必須)"
        '
        'lblSiteTitle
        '
        Me.lblSiteTitle.AutoSize = True
        Me.lblSiteTitle.Location = New System.Drawing.Point(19, 168)
        Me.lblSiteTitle.Name = "lblSiteTitle"
        Me.lblSiteTitle.Size = New System.Drawing.Size(67, 12)
        Me.lblSiteTitle.TabIndex = 10
        Me.lblSiteTitle.Text = "サイトタイトル"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(314, 395)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 19
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExcute
        '
        Me.btnExcute.Location = New System.Drawing.Point(233, 395)
        Me.btnExcute.Name = "btnExcute"
        Me.btnExcute.Size = New System.Drawing.Size(75, 23)
        Me.btnExcute.TabIndex = 18
        Me.btnExcute.Text = "登録"
        Me.btnExcute.UseVisualStyleBackColor = True
        '
        'btnShowImageFile
        '
        Me.btnShowImageFile.Image = My.Resources.Resources.document_open1
        Me.btnShowImageFile.Location = New System.Drawing.Point(324, 324)
        Me.btnShowImageFile.Name = "btnShowImageFile"
        Me.btnShowImageFile.Size = New System.Drawing.Size(40, 25)
        Me.btnShowImageFile.TabIndex = 24
        Me.btnShowImageFile.UseVisualStyleBackColor = True
        '
        'txtImagePath
        '
        Me.txtImagePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtImagePath.Location = New System.Drawing.Point(19, 327)
        Me.txtImagePath.Name = "txtImagePath"
        Me.txtImagePath.ReadOnly = True
        Me.txtImagePath.Size = New System.Drawing.Size(296, 19)
        Me.txtImagePath.TabIndex = 23
        Me.txtImagePath.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 312)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(118, 12)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "ヘッダー画像ファイルパス"
        '
        'frmSiteData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 433)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnExcute)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSiteData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "無料携帯用ホームページログイン情報登録"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSiteTitle As System.Windows.Forms.Label
    Friend WithEvents txtSiteTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLoginId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLoginId As System.Windows.Forms.Label
    Friend WithEvents txtLoginPw As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblLoginPw As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExcute As System.Windows.Forms.Button
    Friend WithEvents cmbSiteService As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSiteUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnShowFile As System.Windows.Forms.Button
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnShowImageFile As System.Windows.Forms.Button
    Friend WithEvents txtImagePath As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
