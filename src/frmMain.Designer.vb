<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.tsmiTool = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiSeachAffiliate = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPingServer = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiWaitTimeOut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiManual = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabEditer = New System.Windows.Forms.TabPage
        Me.tabSiteList = New System.Windows.Forms.TabPage
        Me.tabRankingData = New System.Windows.Forms.TabPage
        Me.tabRankingTag = New System.Windows.Forms.TabPage
        Me.tabMakeLoginInfo = New System.Windows.Forms.TabPage
        Me.tsEditer = New System.Windows.Forms.ToolStrip
        Me.tsbNewPage = New System.Windows.Forms.ToolStripButton
        Me.tsbFont = New System.Windows.Forms.ToolStripButton
        Me.tsbHr = New System.Windows.Forms.ToolStripButton
        Me.tsbLink = New System.Windows.Forms.ToolStripButton
        Me.tsbMarquee = New System.Windows.Forms.ToolStripButton
        Me.tsbSiteLink = New System.Windows.Forms.ToolStripButton
        Me.tsbRankingTag = New System.Windows.Forms.ToolStripButton
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsSiteList = New System.Windows.Forms.ToolStrip
        Me.tsbSiteAdd = New System.Windows.Forms.ToolStripButton
        Me.tsbSiteEdit = New System.Windows.Forms.ToolStripButton
        Me.tsbFreepe = New System.Windows.Forms.ToolStripButton
        Me.tsRankingData = New System.Windows.Forms.ToolStrip
        Me.tsbRankingAdd = New System.Windows.Forms.ToolStripButton
        Me.tsbRankingEdit = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.rtbHtmlTag = New System.Windows.Forms.RichTextBox
        Me.AxDHTMLEditer = New AxDHTMLEDLib.AxDHTMLEdit
        Me.dgvSiteList = New System.Windows.Forms.DataGridView
        Me.dgvRankingData = New System.Windows.Forms.DataGridView
        Me.dgvRankingTag = New System.Windows.Forms.DataGridView
        Me.dgvMakeLoginInfo = New System.Windows.Forms.DataGridView
        Me.tabEditer.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiTool, Me.tsmiHelp})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'tsmiTool
        '
        Me.tsmiTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiSeachAffiliate, Me.tsmiPingServer, Me.tsmiWaitTimeOut})
        Me.tsmiTool.Name = "tsmiTool"
        Me.tsmiTool.Text = "ツール"
        '
        'tsmiSeachAffiliate
        '
        Me.tsmiSeachAffiliate.Name = "tsmiSeachAffiliate"
        Me.tsmiSeachAffiliate.Text = "アフィリエイト商品検索"
        '
        'tsmiPingServer
        '
        Me.tsmiPingServer.Name = "tsmiPingServer"
        Me.tsmiPingServer.Text = "Ping送信先"
        '
        'tsmiWaitTimeOut
        '
        Me.tsmiWaitTimeOut.Name = "tsmiWaitTimeOut"
        Me.tsmiWaitTimeOut.Text = "待機時間"
        '
        'tsmiHelp
        '
        Me.tsmiHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiManual})
        Me.tsmiHelp.Name = "tsmiHelp"
        Me.tsmiHelp.Text = "ヘルプ"
        '
        'tsmiManual
        '
        Me.tsmiManual.Name = "tsmiManual"
        Me.tsmiManual.Text = "簡単マニュアル"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabEditer, Me.tabSiteList, Me.tabRankingData, Me.tabRankingTag, Me.tabMakeLoginInfo})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        'tabEditer
        '
        Me.tabEditer.Controls.AddRange(New System.Windows.Forms.Control() {Me.SplitContainer1, Me.tsEditer})
        Me.tabEditer.Name = "tabEditer"
        Me.tabEditer.Text = "エディタ"
        '
        'tabSiteList
        '
        Me.tabSiteList.Controls.AddRange(New System.Windows.Forms.Control() {Me.dgvSiteList, Me.tsSiteList})
        Me.tabSiteList.Name = "tabSiteList"
        Me.tabSiteList.Text = "サイト一覧"
        '
        'tabRankingData
        '
        Me.tabRankingData.Controls.AddRange(New System.Windows.Forms.Control() {Me.dgvRankingData, Me.tsRankingData})
        Me.tabRankingData.Name = "tabRankingData"
        Me.tabRankingData.Text = "ランキング申請情報"
        '
        'tabRankingTag
        '
        Me.tabRankingTag.Controls.AddRange(New System.Windows.Forms.Control() {Me.dgvRankingTag})
        Me.tabRankingTag.Name = "tabRankingTag"
        Me.tabRankingTag.Text = "ランキングタグ"
        '
        'tabMakeLoginInfo
        '
        Me.tabMakeLoginInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.dgvMakeLoginInfo})
        Me.tabMakeLoginInfo.Name = "tabMakeLoginInfo"
        Me.tabMakeLoginInfo.Text = "KHPログイン情報自動作成"
        '
        'tsEditer
        '
        Me.tsEditer.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsEditer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNewPage, Me.tsbFont, Me.tsbHr, Me.tsbLink, Me.tsbMarquee, Me.tsbSiteLink, Me.tsbRankingTag, Me.tsbSave})
        Me.tsEditer.Name = "tsEditer"
        '
        'tsbNewPage
        '
        Me.tsbNewPage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbNewPage.Name = "tsbNewPage"
        Me.tsbNewPage.Text = "新規作成"
        '
        'tsbFont
        '
        Me.tsbFont.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbFont.Name = "tsbFont"
        Me.tsbFont.Text = "文字"
        '
        'tsbHr
        '
        Me.tsbHr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbHr.Name = "tsbHr"
        Me.tsbHr.Text = "水平線"
        '
        'tsbLink
        '
        Me.tsbLink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbLink.Name = "tsbLink"
        Me.tsbLink.Text = "リンク"
        '
        'tsbMarquee
        '
        Me.tsbMarquee.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbMarquee.Name = "tsbMarquee"
        Me.tsbMarquee.Text = "マーキー"
        '
        'tsbSiteLink
        '
        Me.tsbSiteLink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSiteLink.Name = "tsbSiteLink"
        Me.tsbSiteLink.Text = "自サイトリンク"
        '
        'tsbRankingTag
        '
        Me.tsbRankingTag.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRankingTag.Name = "tsbRankingTag"
        Me.tsbRankingTag.Text = "ランキングタグ"
        '
        'tsbSave
        '
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsSiteList
        '
        Me.tsSiteList.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsSiteList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSiteAdd, Me.tsbSiteEdit, Me.tsbFreepe})
        Me.tsSiteList.Name = "tsSiteList"
        '
        'tsbSiteAdd
        '
        Me.tsbSiteAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSiteAdd.Name = "tsbSiteAdd"
        Me.tsbSiteAdd.Text = "新規登録"
        '
        'tsbSiteEdit
        '
        Me.tsbSiteEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSiteEdit.Name = "tsbSiteEdit"
        Me.tsbSiteEdit.Text = "編集"
        '
        'tsbFreepe
        '
        Me.tsbFreepe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbFreepe.Name = "tsbFreepe"
        Me.tsbFreepe.Text = "投稿"
        '
        'tsRankingData
        '
        Me.tsRankingData.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsRankingData.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRankingAdd, Me.tsbRankingEdit})
        Me.tsRankingData.Name = "tsRankingData"
        '
        'tsbRankingAdd
        '
        Me.tsbRankingAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRankingAdd.Name = "tsbRankingAdd"
        Me.tsbRankingAdd.Text = "新規登録"
        '
        'tsbRankingEdit
        '
        Me.tsbRankingEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRankingEdit.Name = "tsbRankingEdit"
        Me.tsbRankingEdit.Text = "編集"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Panel1.Controls.Add(Me.rtbHtmlTag)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AxDHTMLEditer)
        Me.SplitContainer1.Size = New System.Drawing.Size(976, 600)
        Me.SplitContainer1.SplitterDistance = 488
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        '
        'rtbHtmlTag
        '
        Me.rtbHtmlTag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbHtmlTag.Name = "rtbHtmlTag"
        '
        'AxDHTMLEditer
        '
        Me.AxDHTMLEditer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxDHTMLEditer.Name = "AxDHTMLEditer"
        '
        'dgvSiteList
        '
        Me.dgvSiteList.AllowUserToAddRows = False
        Me.dgvSiteList.AllowUserToDeleteRows = False
        Me.dgvSiteList.ReadOnly = True
        Me.dgvSiteList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSiteList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSiteList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSiteList.Name = "dgvSiteList"
        Me.dgvSiteList.RowTemplate.Height = 21
        '
        'dgvRankingData
        '
        Me.dgvRankingData.AllowUserToAddRows = False
        Me.dgvRankingData.AllowUserToDeleteRows = False
        Me.dgvRankingData.ReadOnly = True
        Me.dgvRankingData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRankingData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRankingData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvRankingData.Name = "dgvRankingData"
        Me.dgvRankingData.RowTemplate.Height = 21
        '
        'dgvRankingTag
        '
        Me.dgvRankingTag.AllowUserToAddRows = False
        Me.dgvRankingTag.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRankingTag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvRankingTag.Name = "dgvRankingTag"
        Me.dgvRankingTag.RowTemplate.Height = 21
        '
        'dgvMakeLoginInfo
        '
        Me.dgvMakeLoginInfo.AllowUserToAddRows = False
        Me.dgvMakeLoginInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMakeLoginInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMakeLoginInfo.Name = "dgvMakeLoginInfo"
        Me.dgvMakeLoginInfo.RowTemplate.Height = 21
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 663)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MisaRo"
        Me.tabEditer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmiTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSeachAffiliate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPingServer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiWaitTimeOut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiManual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabEditer As System.Windows.Forms.TabPage
    Friend WithEvents tabSiteList As System.Windows.Forms.TabPage
    Friend WithEvents tabRankingData As System.Windows.Forms.TabPage
    Friend WithEvents tabRankingTag As System.Windows.Forms.TabPage
    Friend WithEvents tabMakeLoginInfo As System.Windows.Forms.TabPage
    Friend WithEvents tsEditer As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNewPage As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFont As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHr As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbLink As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbMarquee As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSiteLink As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRankingTag As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSiteList As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSiteAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSiteEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFreepe As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsRankingData As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbRankingAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRankingEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents rtbHtmlTag As System.Windows.Forms.RichTextBox
    Friend WithEvents AxDHTMLEditer As AxDHTMLEDLib.AxDHTMLEdit
    Friend WithEvents dgvSiteList As System.Windows.Forms.DataGridView
    Friend WithEvents dgvRankingData As System.Windows.Forms.DataGridView
    Friend WithEvents dgvRankingTag As System.Windows.Forms.DataGridView
    Friend WithEvents dgvMakeLoginInfo As System.Windows.Forms.DataGridView
End Class
