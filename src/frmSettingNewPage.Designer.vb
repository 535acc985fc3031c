<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingNewPage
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

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナに必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingNewPage))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMetaDescription = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMetaKeyWord = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSiteTitle = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnTextColor = New System.Windows.Forms.Button()
        Me.btnVLinkColor = New System.Windows.Forms.Button()
        Me.btnALinkColor = New System.Windows.Forms.Button()
        Me.btnLinkColor = New System.Windows.Forms.Button()
        Me.txtVLinkColor = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtALinkColor = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLinkColor = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTextColor = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnBgColor = New System.Windows.Forms.Button()
        Me.txtBgColor = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnMake = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtMetaDescription)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtMetaKeyWord)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtSiteTitle)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(519, 169)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "サイト情報"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(105, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "<100文字以内>"
        '
        'txtMetaDescription
        '
        Me.txtMetaDescription.Location = New System.Drawing.Point(21, 130)
        Me.txtMetaDescription.Name = "txtMetaDescription"
        Me.txtMetaDescription.Size = New System.Drawing.Size(478, 19)
        Me.txtMetaDescription.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "メタタグサイト紹介"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(105, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(209, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "<複数設定する場合は「,(コンマ)」で区切る>"
        '
        'txtMetaKeyWord
        '
        Me.txtMetaKeyWord.Location = New System.Drawing.Point(21, 85)
        Me.txtMetaKeyWord.Name = "txtMetaKeyWord"
        Me.txtMetaKeyWord.Size = New System.Drawing.Size(478, 19)
        Me.txtMetaKeyWord.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "メタタグキーワード"
        '
        'txtSiteTitle
        '
        Me.txtSiteTitle.Location = New System.Drawing.Point(21, 40)
        Me.txtSiteTitle.Name = "txtSiteTitle"
        Me.txtSiteTitle.Size = New System.Drawing.Size(478, 19)
        Me.txtSiteTitle.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "サイトタイトル"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnTextColor)
        Me.GroupBox2.Controls.Add(Me.btnVLinkColor)
        Me.GroupBox2.Controls.Add(Me.btnALinkColor)
        Me.GroupBox2.Controls.Add(Me.btnLinkColor)
        Me.GroupBox2.Controls.Add(Me.txtVLinkColor)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtALinkColor)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtLinkColor)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtTextColor)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.btnBgColor)
        Me.GroupBox2.Controls.Add(Me.txtBgColor)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 196)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(519, 154)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "サイトカラー設定"
        '
        'btnTextColor
        '
        Me.btnTextColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTextColor.Image = My.Resources.Resources.color2_16x16
        Me.btnTextColor.Location = New System.Drawing.Point(401, 21)
        Me.btnTextColor.Name = "btnTextColor"
        Me.btnTextColor.Size = New System.Drawing.Size(98, 27)
        Me.btnTextColor.TabIndex = 15
        Me.btnTextColor.Text = "カラーパレッド"
        Me.btnTextColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTextColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTextColor.UseVisualStyleBackColor = True
        '
        'btnVLinkColor
        '
        Me.btnVLinkColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnVLinkColor.Image = My.Resources.Resources.color2_16x16
        Me.btnVLinkColor.Location = New System.Drawing.Point(150, 107)
        Me.btnVLinkColor.Name = "btnVLinkColor"
        Me.btnVLinkColor.Size = New System.Drawing.Size(98, 27)
        Me.btnVLinkColor.TabIndex = 24
        Me.btnVLinkColor.Text = "カラーパレッド"
        Me.btnVLinkColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVLinkColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVLinkColor.UseVisualStyleBackColor = True
        '
        'btnALinkColor
        '
        Me.btnALinkColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnALinkColor.Image = My.Resources.Resources.color2_16x16
        Me.btnALinkColor.Location = New System.Drawing.Point(401, 67)
        Me.btnALinkColor.Name = "btnALinkColor"
        Me.btnALinkColor.Size = New System.Drawing.Size(98, 27)
        Me.btnALinkColor.TabIndex = 21
        Me.btnALinkColor.Text = "カラーパレッド"
        Me.btnALinkColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnALinkColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnALinkColor.UseVisualStyleBackColor = True
        '
        'btnLinkColor
        '
        Me.btnLinkColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLinkColor.Image = My.Resources.Resources.color2_16x16
        Me.btnLinkColor.Location = New System.Drawing.Point(150, 63)
        Me.btnLinkColor.Name = "btnLinkColor"
        Me.btnLinkColor.Size = New System.Drawing.Size(98, 27)
        Me.btnLinkColor.TabIndex = 18
        Me.btnLinkColor.Text = "カラーパレッド"
        Me.btnLinkColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLinkColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLinkColor.UseVisualStyleBackColor = True
        '
        'txtVLinkColor
        '
        Me.txtVLinkColor.Location = New System.Drawing.Point(89, 111)
        Me.txtVLinkColor.Name = "txtVLinkColor"
        Me.txtVLinkColor.Size = New System.Drawing.Size(55, 19)
        Me.txtVLinkColor.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 12)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "リンク済み色"
        '
        'txtALinkColor
        '
        Me.txtALinkColor.Location = New System.Drawing.Point(340, 71)
        Me.txtALinkColor.Name = "txtALinkColor"
        Me.txtALinkColor.Size = New System.Drawing.Size(55, 19)
        Me.txtALinkColor.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(270, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 12)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "リンク選択色"
        '
        'txtLinkColor
        '
        Me.txtLinkColor.Location = New System.Drawing.Point(89, 67)
        Me.txtLinkColor.Name = "txtLinkColor"
        Me.txtLinkColor.Size = New System.Drawing.Size(55, 19)
        Me.txtLinkColor.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "リンク色"
        '
        'txtTextColor
        '
        Me.txtTextColor.Location = New System.Drawing.Point(340, 25)
        Me.txtTextColor.Name = "txtTextColor"
        Me.txtTextColor.Size = New System.Drawing.Size(55, 19)
        Me.txtTextColor.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(270, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "文字色"
        '
        'btnBgColor
        '
        Me.btnBgColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnBgColor.Image = My.Resources.Resources.color2_16x16
        Me.btnBgColor.Location = New System.Drawing.Point(150, 20)
        Me.btnBgColor.Name = "btnBgColor"
        Me.btnBgColor.Size = New System.Drawing.Size(99, 27)
        Me.btnBgColor.TabIndex = 12
        Me.btnBgColor.Text = "カラーパレッド"
        Me.btnBgColor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBgColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnBgColor.UseVisualStyleBackColor = True
        '
        'txtBgColor
        '
        Me.txtBgColor.Location = New System.Drawing.Point(89, 25)
        Me.txtBgColor.Name = "txtBgColor"
        Me.txtBgColor.Size = New System.Drawing.Size(55, 19)
        Me.txtBgColor.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "背景色"
        '
        'btnMake
        '
        Me.btnMake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnMake.Location = New System.Drawing.Point(328, 372)
        Me.btnMake.Name = "btnMake"
        Me.btnMake.Size = New System.Drawing.Size(98, 27)
        Me.btnMake.TabIndex = 25
        Me.btnMake.Text = "作　成"
        Me.btnMake.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMake.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCancel.Location = New System.Drawing.Point(432, 372)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(98, 27)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmSettingNewPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 410)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnMake)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingNewPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "サイト情報設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMetaKeyWord As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSiteTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMetaDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBgColor As System.Windows.Forms.Button
    Friend WithEvents txtBgColor As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtVLinkColor As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtALinkColor As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtLinkColor As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnVLinkColor As System.Windows.Forms.Button
    Friend WithEvents btnALinkColor As System.Windows.Forms.Button
    Friend WithEvents btnLinkColor As System.Windows.Forms.Button
    Friend WithEvents btnMake As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtTextColor As System.Windows.Forms.TextBox
    Friend WithEvents btnTextColor As System.Windows.Forms.Button
End Class
