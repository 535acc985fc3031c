<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingLink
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingLink))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtLinkUrl = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblLinkUrl = New System.Windows.Forms.Label
        Me.txtLinkTitle = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblLinkTitle = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExcute = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtLinkUrl)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblLinkUrl)
        Me.GroupBox1.Controls.Add(Me.txtLinkTitle)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblLinkTitle)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(375, 126)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "リンク情報"
        '
        'txtLinkUrl
        '
        Me.txtLinkUrl.BackColor = System.Drawing.SystemColors.Window
        Me.txtLinkUrl.Location = New System.Drawing.Point(15, 86)
        Me.txtLinkUrl.Name = "txtLinkUrl"
        Me.txtLinkUrl.Size = New System.Drawing.Size(345, 19)
        Me.txtLinkUrl.TabIndex = 6
        Me.txtLinkUrl.Text = "http://"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(72, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "(※必須)"
        '
        'lblLinkUrl
        '
        Me.lblLinkUrl.AutoSize = True
        Me.lblLinkUrl.Location = New System.Drawing.Point(15, 71)
        Me.lblLinkUrl.Name = "lblLinkUrl"
        Me.lblLinkUrl.Size = New System.Drawing.Size(51, 12)
        Me.lblLinkUrl.TabIndex = 4
        Me.lblLinkUrl.Text = "リンクURL"
        '
        'txtLinkTitle
        '
        Me.txtLinkTitle.BackColor = System.Drawing.SystemColors.Window
        Me.txtLinkTitle.Location = New System.Drawing.Point(15, 40)
        Me.txtLinkTitle.Name = "txtLinkTitle"
        Me.txtLinkTitle.Size = New System.Drawing.Size(345, 19)
        Me.txtLinkTitle.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(72, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(※必須)"
        '
        'lblLinkTitle
        '
        Me.lblLinkTitle.AutoSize = True
        Me.lblLinkTitle.Location = New System.Drawing.Point(15, 25)
        Me.lblLinkTitle.Name = "lblLinkTitle"
        Me.lblLinkTitle.Size = New System.Drawing.Size(40, 12)
        Me.lblLinkTitle.TabIndex = 1
        Me.lblLinkTitle.Text = "タイトル"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(294, 162)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(99, 27)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "キャンセル"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExcute
        '
        Me.btnExcute.Location = New System.Drawing.Point(190, 162)
        Me.btnExcute.Name = "btnExcute"
        Me.btnExcute.Size = New System.Drawing.Size(99, 27)
        Me.btnExcute.TabIndex = 7
        Me.btnExcute.Text = "登　録"
        Me.btnExcute.UseVisualStyleBackColor = True
        '
        'frmSettingLink
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 207)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnExcute)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingLink"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "リンク設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLinkTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLinkTitle As System.Windows.Forms.Label
    Friend WithEvents txtLinkUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLinkUrl As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExcute As System.Windows.Forms.Button
End Class
