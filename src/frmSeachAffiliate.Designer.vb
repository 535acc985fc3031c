Partial Class frmSeachAffiliate
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeachAffiliate))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabRakutenPage = New System.Windows.Forms.TabPage
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmbRakutenLinkTag = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbRakutenProductImageSize_del = New System.Windows.Forms.ComboBox
        Me.btnRakutenSearchStart = New System.Windows.Forms.Button
        Me.cmbRakutenSearchSort = New System.Windows.Forms.ComboBox
        Me.lblRakutenProductImageSize = New System.Windows.Forms.Label
        Me.lblRakutenSearchSort = New System.Windows.Forms.Label
        Me.cmbRakutenProductGenreId = New System.Windows.Forms.ComboBox
        Me.lblRakutenProductGenreId = New System.Windows.Forms.Label
        Me.txtRakutenSearchKeyword = New System.Windows.Forms.TextBox
        Me.lblRakutenSearchKeyword = New System.Windows.Forms.Label
        Me.dgvRakutenSearchResultArea = New System.Windows.Forms.DataGridView
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel
        Me.tslRakutenProductsCount = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbRakutenPageBack = New System.Windows.Forms.ToolStripButton
        Me.tsbRakutenPageNext = New System.Windows.Forms.ToolStripButton
        Me.tstxtRakutenPage1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel
        Me.tslRakutenPage2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel
        Me.tsbRakutenPageRefresh = New System.Windows.Forms.ToolStripButton
        Me.tabRakutenRankingPage = New System.Windows.Forms.TabPage
        Me.SplitContainer16 = New System.Windows.Forms.SplitContainer
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.cmbRakutenRankingLinkTag = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.cmbRakutenRankingSex = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.btnRakutenRankingSearchStart = New System.Windows.Forms.Button
        Me.cmbRakutenRankingAge = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmbRakutenRankingProductGenreId = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.cmbRakutenRankingProductImageSize = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.dgvRakutenRankingSearchResultArea = New System.Windows.Forms.DataGridView
        Me.tabAmazonPage = New System.Windows.Forms.TabPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.cmbAmazonProductImageSize = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbAmazonLinkTag = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.btnAmazonSearchStart = New System.Windows.Forms.Button
        Me.cmbAmazonSearchSort = New System.Windows.Forms.ComboBox
        Me.lblAmazonSearchSort = New System.Windows.Forms.Label
        Me.cmbAmazonSearchIndex = New System.Windows.Forms.ComboBox
        Me.lblAmazonSearchIndex = New System.Windows.Forms.Label
        Me.cmbAmazonProductCondition = New System.Windows.Forms.ComboBox
        Me.lblAmazonProductCondition = New System.Windows.Forms.Label
        Me.txtAmazonSearchKeyword = New System.Windows.Forms.TextBox
        Me.lblAmazonSearchKeyword = New System.Windows.Forms.Label
        Me.lblAmazonProductImageSize = New System.Windows.Forms.Label
        Me.dgvAmazonSearchResultArea = New System.Windows.Forms.DataGridView
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.tslAmazonProductsCount = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAmazonPageBack = New System.Windows.Forms.ToolStripButton
        Me.tsbAmazonPageNext = New System.Windows.Forms.ToolStripButton
        Me.tstxtAmazonPage1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.tslAmazonPage2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.tsbAmazonPageRefresh = New System.Windows.Forms.ToolStripButton
        Me.TabDennouPage = New System.Windows.Forms.TabPage
        Me.SplitContainer15 = New System.Windows.Forms.SplitContainer
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.cmbDennouLinkTag = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.cmbDennouSortMode = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.btnDennouSearchStart = New System.Windows.Forms.Button
        Me.cmbDennouSort = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtDennouSearchKeyword = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.dgvDennouSearchResultArea = New System.Windows.Forms.DataGridView
        Me.ToolStrip10 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel22 = New System.Windows.Forms.ToolStripLabel
        Me.tslDennouProductsCount = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbDennouPageBack = New System.Windows.Forms.ToolStripButton
        Me.tsbDennouPageNext = New System.Windows.Forms.ToolStripButton
        Me.tstxtDennouPage1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel24 = New System.Windows.Forms.ToolStripLabel
        Me.tslDennouPage2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel26 = New System.Windows.Forms.ToolStripLabel
        Me.tsbDennouPageRefresh = New System.Windows.Forms.ToolStripButton
        Me.tabAffiliateAsp = New System.Windows.Forms.TabPage
        Me.wbAffiliate = New System.Windows.Forms.WebBrowser
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbGoBack = New System.Windows.Forms.ToolStripButton
        Me.tsbGoForward = New System.Windows.Forms.ToolStripButton
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton
        Me.tsbReadStop = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSetAffiliateID = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.tssbMoveASP = New System.Windows.Forms.ToolStripSplitButton
        Me.審査なしToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDropshipping = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiInfotopMobile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiLmo = New System.Windows.Forms.ToolStripMenuItem
        Me.審査ありToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiMoba8 = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPocketAffiliate = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiSmartC = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiMobiOne = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiMobiri = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiTakarabune = New System.Windows.Forms.ToolStripMenuItem
        Me.tslBrowserStatus = New System.Windows.Forms.ToolStripLabel
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.WebBrowser_1 = New System.Windows.Forms.WebBrowser
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.DataGridView5 = New System.Windows.Forms.DataGridView
        Me.ToolStrip14 = New System.Windows.Forms.ToolStrip
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tsbSetAffiliateID2 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.WebBrowser_2 = New System.Windows.Forms.WebBrowser
        Me.DataGridView6 = New System.Windows.Forms.DataGridView
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.WebBrowser_3 = New System.Windows.Forms.WebBrowser
        Me.DataGridView7 = New System.Windows.Forms.DataGridView
        Me.SplitContainer13 = New System.Windows.Forms.SplitContainer
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.DataGridView8 = New System.Windows.Forms.DataGridView
        Me.ToolStrip8 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel14 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel16 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer14 = New System.Windows.Forms.SplitContainer
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.DataGridView9 = New System.Windows.Forms.DataGridView
        Me.ToolStrip9 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel17 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel18 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripLabel19 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel20 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel21 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.TabControl1.SuspendLayout()
        Me.tabRakutenPage.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgvRakutenSearchResultArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip5.SuspendLayout()
        Me.tabRakutenRankingPage.SuspendLayout()
        Me.SplitContainer16.Panel1.SuspendLayout()
        Me.SplitContainer16.Panel2.SuspendLayout()
        Me.SplitContainer16.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.dgvRakutenRankingSearchResultArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAmazonPage.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvAmazonSearchResultArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        Me.TabDennouPage.SuspendLayout()
        Me.SplitContainer15.Panel1.SuspendLayout()
        Me.SplitContainer15.Panel2.SuspendLayout()
        Me.SplitContainer15.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.dgvDennouSearchResultArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip10.SuspendLayout()
        Me.tabAffiliateAsp.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip14.SuspendLayout()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer11.Panel1.SuspendLayout()
        Me.SplitContainer11.Panel2.SuspendLayout()
        Me.SplitContainer11.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer13.Panel1.SuspendLayout()
        Me.SplitContainer13.Panel2.SuspendLayout()
        Me.SplitContainer13.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip8.SuspendLayout()
        Me.SplitContainer14.Panel1.SuspendLayout()
        Me.SplitContainer14.Panel2.SuspendLayout()
        Me.SplitContainer14.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip9.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabRakutenPage)
        Me.TabControl1.Controls.Add(Me.tabRakutenRankingPage)
        Me.TabControl1.Controls.Add(Me.tabAmazonPage)
        Me.TabControl1.Controls.Add(Me.TabDennouPage)
        Me.TabControl1.Controls.Add(Me.tabAffiliateAsp)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 638)
        Me.TabControl1.TabIndex = 5
        '
        'tabRakutenPage
        '
        Me.tabRakutenPage.Controls.Add(Me.SplitContainer4)
        Me.tabRakutenPage.Location = New System.Drawing.Point(4, 22)
        Me.tabRakutenPage.Name = "tabRakutenPage"
        Me.tabRakutenPage.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRakutenPage.Size = New System.Drawing.Size(976, 612)
        Me.tabRakutenPage.TabIndex = 2
        Me.tabRakutenPage.Text = "楽天商品"
        Me.tabRakutenPage.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox4)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.dgvRakutenSearchResultArea)
        Me.SplitContainer4.Panel2.Controls.Add(Me.ToolStrip5)
        Me.SplitContainer4.Size = New System.Drawing.Size(970, 606)
        Me.SplitContainer4.SplitterDistance = 103
        Me.SplitContainer4.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmbRakutenLinkTag)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.cmbRakutenProductImageSize_del)
        Me.GroupBox4.Controls.Add(Me.btnRakutenSearchStart)
        Me.GroupBox4.Controls.Add(Me.cmbRakutenSearchSort)
        Me.GroupBox4.Controls.Add(Me.lblRakutenProductImageSize)
        Me.GroupBox4.Controls.Add(Me.lblRakutenSearchSort)
        Me.GroupBox4.Controls.Add(Me.cmbRakutenProductGenreId)
        Me.GroupBox4.Controls.Add(Me.lblRakutenProductGenreId)
        Me.GroupBox4.Controls.Add(Me.txtRakutenSearchKeyword)
        Me.GroupBox4.Controls.Add(Me.lblRakutenSearchKeyword)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(743, 78)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "検索エリア"
        '
        'cmbRakutenLinkTag
        '
        Me.cmbRakutenLinkTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenLinkTag.FormattingEnabled = True
        Me.cmbRakutenLinkTag.Items.AddRange(New Object() {"", "画像リンク", "テキストリンク", "画像+テキストリンク"})
        Me.cmbRakutenLinkTag.Location = New System.Drawing.Point(550, 41)
        Me.cmbRakutenLinkTag.Name = "cmbRakutenLinkTag"
        Me.cmbRakutenLinkTag.Size = New System.Drawing.Size(122, 20)
        Me.cmbRakutenLinkTag.TabIndex = 10
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(549, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 12)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "貼付リンクタグ"
        '
        'cmbRakutenProductImageSize_del
        '
        Me.cmbRakutenProductImageSize_del.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenProductImageSize_del.FormattingEnabled = True
        Me.cmbRakutenProductImageSize_del.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)"})
        Me.cmbRakutenProductImageSize_del.Location = New System.Drawing.Point(499, 5)
        Me.cmbRakutenProductImageSize_del.Name = "cmbRakutenProductImageSize_del"
        Me.cmbRakutenProductImageSize_del.Size = New System.Drawing.Size(94, 20)
        Me.cmbRakutenProductImageSize_del.TabIndex = 1
        Me.cmbRakutenProductImageSize_del.Visible = False
        '
        'btnRakutenSearchStart
        '
        Me.btnRakutenSearchStart.Location = New System.Drawing.Point(682, 39)
        Me.btnRakutenSearchStart.Name = "btnRakutenSearchStart"
        Me.btnRakutenSearchStart.Size = New System.Drawing.Size(44, 23)
        Me.btnRakutenSearchStart.TabIndex = 4
        Me.btnRakutenSearchStart.Text = "検索"
        Me.btnRakutenSearchStart.UseVisualStyleBackColor = True
        '
        'cmbRakutenSearchSort
        '
        Me.cmbRakutenSearchSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenSearchSort.FormattingEnabled = True
        Me.cmbRakutenSearchSort.Items.AddRange(New Object() {"", "アフィリエイト料率の低い順", "アフィリエイト料率の高い順", "レビュー件数が少ない順", "レビュー件数が多い順", "価格が安い順", "価格が高い順", "商品更新日時の古い順", "商品更新日時の新しい順"})
        Me.cmbRakutenSearchSort.Location = New System.Drawing.Point(383, 40)
        Me.cmbRakutenSearchSort.Name = "cmbRakutenSearchSort"
        Me.cmbRakutenSearchSort.Size = New System.Drawing.Size(156, 20)
        Me.cmbRakutenSearchSort.TabIndex = 3
        '
        'lblRakutenProductImageSize
        '
        Me.lblRakutenProductImageSize.AutoSize = True
        Me.lblRakutenProductImageSize.Location = New System.Drawing.Point(478, 9)
        Me.lblRakutenProductImageSize.Name = "lblRakutenProductImageSize"
        Me.lblRakutenProductImageSize.Size = New System.Drawing.Size(95, 12)
        Me.lblRakutenProductImageSize.TabIndex = 9
        Me.lblRakutenProductImageSize.Text = "商品イメージサイズ"
        Me.lblRakutenProductImageSize.Visible = False
        '
        'lblRakutenSearchSort
        '
        Me.lblRakutenSearchSort.AutoSize = True
        Me.lblRakutenSearchSort.Location = New System.Drawing.Point(382, 26)
        Me.lblRakutenSearchSort.Name = "lblRakutenSearchSort"
        Me.lblRakutenSearchSort.Size = New System.Drawing.Size(53, 12)
        Me.lblRakutenSearchSort.TabIndex = 6
        Me.lblRakutenSearchSort.Text = "表示順序"
        '
        'cmbRakutenProductGenreId
        '
        Me.cmbRakutenProductGenreId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenProductGenreId.FormattingEnabled = True
        Me.cmbRakutenProductGenreId.Items.AddRange(New Object() {"", "CD・DVD・楽器", "インテリア・寝具", "おもちゃ・ホビー・ゲーム", "キッズ・ベビー・マタニティ", "キッチン・日用品雑貨・文具", "ジュエリー・腕時計", "スポーツ・アウトドア", "ダイエット・健康・介護", "ドリンク・お酒", "パソコン・周辺機器", "バッグ・小物・ブランド雑貨", "ファッション・アパレル・靴", "花・園芸・エクステリア", "ペット・ペットグッズ", "家電・AV・カメラ", "車・バイク", "食品・スイーツ", "美容・コスメ・香水", "本・雑誌・コミック", "旅行・出張・チケット", "不動産・住まい", "サービス", "デジタルコンテンツ", "車用品・バイク用品", "全商品"})
        Me.cmbRakutenProductGenreId.Location = New System.Drawing.Point(221, 40)
        Me.cmbRakutenProductGenreId.Name = "cmbRakutenProductGenreId"
        Me.cmbRakutenProductGenreId.Size = New System.Drawing.Size(150, 20)
        Me.cmbRakutenProductGenreId.TabIndex = 2
        '
        'lblRakutenProductGenreId
        '
        Me.lblRakutenProductGenreId.AutoSize = True
        Me.lblRakutenProductGenreId.Location = New System.Drawing.Point(220, 26)
        Me.lblRakutenProductGenreId.Name = "lblRakutenProductGenreId"
        Me.lblRakutenProductGenreId.Size = New System.Drawing.Size(66, 12)
        Me.lblRakutenProductGenreId.TabIndex = 4
        Me.lblRakutenProductGenreId.Text = "商品ジャンル"
        '
        'txtRakutenSearchKeyword
        '
        Me.txtRakutenSearchKeyword.Location = New System.Drawing.Point(19, 41)
        Me.txtRakutenSearchKeyword.Name = "txtRakutenSearchKeyword"
        Me.txtRakutenSearchKeyword.Size = New System.Drawing.Size(190, 19)
        Me.txtRakutenSearchKeyword.TabIndex = 0
        '
        'lblRakutenSearchKeyword
        '
        Me.lblRakutenSearchKeyword.AutoSize = True
        Me.lblRakutenSearchKeyword.Location = New System.Drawing.Point(19, 26)
        Me.lblRakutenSearchKeyword.Name = "lblRakutenSearchKeyword"
        Me.lblRakutenSearchKeyword.Size = New System.Drawing.Size(77, 12)
        Me.lblRakutenSearchKeyword.TabIndex = 0
        Me.lblRakutenSearchKeyword.Text = "検索キーワード"
        '
        'dgvRakutenSearchResultArea
        '
        Me.dgvRakutenSearchResultArea.AllowUserToAddRows = False
        Me.dgvRakutenSearchResultArea.AllowUserToDeleteRows = False
        Me.dgvRakutenSearchResultArea.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRakutenSearchResultArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvRakutenSearchResultArea.Location = New System.Drawing.Point(0, 25)
        Me.dgvRakutenSearchResultArea.Name = "dgvRakutenSearchResultArea"
        Me.dgvRakutenSearchResultArea.RowTemplate.Height = 21
        Me.dgvRakutenSearchResultArea.Size = New System.Drawing.Size(968, 472)
        Me.dgvRakutenSearchResultArea.TabIndex = 1
        '
        'ToolStrip5
        '
        Me.ToolStrip5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel9, Me.tslRakutenProductsCount, Me.ToolStripSeparator3, Me.tsbRakutenPageBack, Me.tsbRakutenPageNext, Me.tstxtRakutenPage1, Me.ToolStripLabel11, Me.tslRakutenPage2, Me.ToolStripLabel13, Me.tsbRakutenPageRefresh})
        Me.ToolStrip5.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(968, 25)
        Me.ToolStrip5.TabIndex = 0
        Me.ToolStrip5.Text = "ToolStrip5"
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel9.Text = "商品数："
        '
        'tslRakutenProductsCount
        '
        Me.tslRakutenProductsCount.Name = "tslRakutenProductsCount"
        Me.tslRakutenProductsCount.Size = New System.Drawing.Size(15, 22)
        Me.tslRakutenProductsCount.Text = "0"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbRakutenPageBack
        '
        Me.tsbRakutenPageBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRakutenPageBack.Image = My.Resources.Resources.go_previous
        Me.tsbRakutenPageBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRakutenPageBack.Name = "tsbRakutenPageBack"
        Me.tsbRakutenPageBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbRakutenPageBack.ToolTipText = "戻る"
        '
        'tsbRakutenPageNext
        '
        Me.tsbRakutenPageNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRakutenPageNext.Image = My.Resources.Resources.go_next
        Me.tsbRakutenPageNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRakutenPageNext.Name = "tsbRakutenPageNext"
        Me.tsbRakutenPageNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbRakutenPageNext.Text = "進む"
        '
        'tstxtRakutenPage1
        '
        Me.tstxtRakutenPage1.BackColor = System.Drawing.Color.White
        Me.tstxtRakutenPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tstxtRakutenPage1.Name = "tstxtRakutenPage1"
        Me.tstxtRakutenPage1.Size = New System.Drawing.Size(100, 25)
        Me.tstxtRakutenPage1.Text = "1"
        Me.tstxtRakutenPage1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel11.Text = "/"
        '
        'tslRakutenPage2
        '
        Me.tslRakutenPage2.Name = "tslRakutenPage2"
        Me.tslRakutenPage2.Size = New System.Drawing.Size(29, 22)
        Me.tslRakutenPage2.Text = "100"
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel13.Text = "ページ目"
        '
        'tsbRakutenPageRefresh
        '
        Me.tsbRakutenPageRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRakutenPageRefresh.Image = My.Resources.Resources.view_refresh
        Me.tsbRakutenPageRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRakutenPageRefresh.Name = "tsbRakutenPageRefresh"
        Me.tsbRakutenPageRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbRakutenPageRefresh.Text = "指定ページへ移動"
        '
        'tabRakutenRankingPage
        '
        Me.tabRakutenRankingPage.Controls.Add(Me.SplitContainer16)
        Me.tabRakutenRankingPage.Location = New System.Drawing.Point(4, 22)
        Me.tabRakutenRankingPage.Name = "tabRakutenRankingPage"
        Me.tabRakutenRankingPage.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRakutenRankingPage.Size = New System.Drawing.Size(976, 612)
        Me.tabRakutenRankingPage.TabIndex = 10
        Me.tabRakutenRankingPage.Text = "楽天ランキング商品"
        Me.tabRakutenRankingPage.UseVisualStyleBackColor = True
        '
        'SplitContainer16
        '
        Me.SplitContainer16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer16.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer16.Name = "SplitContainer16"
        Me.SplitContainer16.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer16.Panel1
        '
        Me.SplitContainer16.Panel1.Controls.Add(Me.GroupBox16)
        Me.SplitContainer16.Panel1.Controls.Add(Me.cmbRakutenRankingProductImageSize)
        Me.SplitContainer16.Panel1.Controls.Add(Me.Label34)
        '
        'SplitContainer16.Panel2
        '
        Me.SplitContainer16.Panel2.Controls.Add(Me.dgvRakutenRankingSearchResultArea)
        Me.SplitContainer16.Size = New System.Drawing.Size(970, 606)
        Me.SplitContainer16.SplitterDistance = 103
        Me.SplitContainer16.TabIndex = 3
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.cmbRakutenRankingLinkTag)
        Me.GroupBox16.Controls.Add(Me.Label40)
        Me.GroupBox16.Controls.Add(Me.cmbRakutenRankingSex)
        Me.GroupBox16.Controls.Add(Me.Label39)
        Me.GroupBox16.Controls.Add(Me.btnRakutenRankingSearchStart)
        Me.GroupBox16.Controls.Add(Me.cmbRakutenRankingAge)
        Me.GroupBox16.Controls.Add(Me.Label36)
        Me.GroupBox16.Controls.Add(Me.cmbRakutenRankingProductGenreId)
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(547, 78)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "検索エリア"
        '
        'cmbRakutenRankingLinkTag
        '
        Me.cmbRakutenRankingLinkTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenRankingLinkTag.FormattingEnabled = True
        Me.cmbRakutenRankingLinkTag.Items.AddRange(New Object() {"", "画像リンク", "テキストリンク", "画像+テキストリンク"})
        Me.cmbRakutenRankingLinkTag.Location = New System.Drawing.Point(353, 40)
        Me.cmbRakutenRankingLinkTag.Name = "cmbRakutenRankingLinkTag"
        Me.cmbRakutenRankingLinkTag.Size = New System.Drawing.Size(122, 20)
        Me.cmbRakutenRankingLinkTag.TabIndex = 13
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(352, 26)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 12)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "貼付リンクタグ"
        '
        'cmbRakutenRankingSex
        '
        Me.cmbRakutenRankingSex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenRankingSex.FormattingEnabled = True
        Me.cmbRakutenRankingSex.Items.AddRange(New Object() {"", "男性", "女性"})
        Me.cmbRakutenRankingSex.Location = New System.Drawing.Point(281, 40)
        Me.cmbRakutenRankingSex.Name = "cmbRakutenRankingSex"
        Me.cmbRakutenRankingSex.Size = New System.Drawing.Size(63, 20)
        Me.cmbRakutenRankingSex.TabIndex = 10
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(280, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 12)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "性別"
        '
        'btnRakutenRankingSearchStart
        '
        Me.btnRakutenRankingSearchStart.Location = New System.Drawing.Point(484, 39)
        Me.btnRakutenRankingSearchStart.Name = "btnRakutenRankingSearchStart"
        Me.btnRakutenRankingSearchStart.Size = New System.Drawing.Size(44, 23)
        Me.btnRakutenRankingSearchStart.TabIndex = 4
        Me.btnRakutenRankingSearchStart.Text = "検索"
        Me.btnRakutenRankingSearchStart.UseVisualStyleBackColor = True
        '
        'cmbRakutenRankingAge
        '
        Me.cmbRakutenRankingAge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenRankingAge.FormattingEnabled = True
        Me.cmbRakutenRankingAge.Items.AddRange(New Object() {"", "10代", "20代", "30代", "40代", "50代以上"})
        Me.cmbRakutenRankingAge.Location = New System.Drawing.Point(209, 40)
        Me.cmbRakutenRankingAge.Name = "cmbRakutenRankingAge"
        Me.cmbRakutenRankingAge.Size = New System.Drawing.Size(63, 20)
        Me.cmbRakutenRankingAge.TabIndex = 3
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(208, 26)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "年代"
        '
        'cmbRakutenRankingProductGenreId
        '
        Me.cmbRakutenRankingProductGenreId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenRankingProductGenreId.FormattingEnabled = True
        Me.cmbRakutenRankingProductGenreId.Items.AddRange(New Object() {"", "CD・DVD・楽器", "インテリア・寝具", "おもちゃ・ホビー・ゲーム", "キッズ・ベビー・マタニティ", "キッチン・日用品雑貨・文具", "ジュエリー・腕時計", "スポーツ・アウトドア", "ダイエット・健康・介護", "パソコン・周辺機器", "バッグ・小物・ブランド雑貨", "ファッション・アパレル・靴", "花・園芸・エクステリア", "ペット・ペットグッズ", "家電・AV・カメラ", "車・バイク", "食品・スイーツ", "美容・コスメ・香水", "本・雑誌・コミック", "車用品・バイク用品", "全商品"})
        Me.cmbRakutenRankingProductGenreId.Location = New System.Drawing.Point(19, 40)
        Me.cmbRakutenRankingProductGenreId.Name = "cmbRakutenRankingProductGenreId"
        Me.cmbRakutenRankingProductGenreId.Size = New System.Drawing.Size(179, 20)
        Me.cmbRakutenRankingProductGenreId.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(18, 26)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(66, 12)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "商品ジャンル"
        '
        'cmbRakutenRankingProductImageSize
        '
        Me.cmbRakutenRankingProductImageSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRakutenRankingProductImageSize.FormattingEnabled = True
        Me.cmbRakutenRankingProductImageSize.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)"})
        Me.cmbRakutenRankingProductImageSize.Location = New System.Drawing.Point(620, 9)
        Me.cmbRakutenRankingProductImageSize.Name = "cmbRakutenRankingProductImageSize"
        Me.cmbRakutenRankingProductImageSize.Size = New System.Drawing.Size(94, 20)
        Me.cmbRakutenRankingProductImageSize.TabIndex = 1
        Me.cmbRakutenRankingProductImageSize.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(600, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(95, 12)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "商品イメージサイズ"
        Me.Label34.Visible = False
        '
        'dgvRakutenRankingSearchResultArea
        '
        Me.dgvRakutenRankingSearchResultArea.AllowUserToAddRows = False
        Me.dgvRakutenRankingSearchResultArea.AllowUserToDeleteRows = False
        Me.dgvRakutenRankingSearchResultArea.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRakutenRankingSearchResultArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvRakutenRankingSearchResultArea.Location = New System.Drawing.Point(0, 0)
        Me.dgvRakutenRankingSearchResultArea.Name = "dgvRakutenRankingSearchResultArea"
        Me.dgvRakutenRankingSearchResultArea.RowTemplate.Height = 21
        Me.dgvRakutenRankingSearchResultArea.Size = New System.Drawing.Size(968, 497)
        Me.dgvRakutenRankingSearchResultArea.TabIndex = 1
        '
        'tabAmazonPage
        '
        Me.tabAmazonPage.Controls.Add(Me.SplitContainer2)
        Me.tabAmazonPage.Location = New System.Drawing.Point(4, 22)
        Me.tabAmazonPage.Name = "tabAmazonPage"
        Me.tabAmazonPage.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAmazonPage.Size = New System.Drawing.Size(976, 612)
        Me.tabAmazonPage.TabIndex = 1
        Me.tabAmazonPage.Text = "Amazon商品"
        Me.tabAmazonPage.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.cmbAmazonProductImageSize)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblAmazonProductImageSize)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.dgvAmazonSearchResultArea)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ToolStrip3)
        Me.SplitContainer2.Size = New System.Drawing.Size(970, 606)
        Me.SplitContainer2.SplitterDistance = 103
        Me.SplitContainer2.TabIndex = 1
        '
        'cmbAmazonProductImageSize
        '
        Me.cmbAmazonProductImageSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAmazonProductImageSize.FormattingEnabled = True
        Me.cmbAmazonProductImageSize.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)", "商品画像(大)"})
        Me.cmbAmazonProductImageSize.Location = New System.Drawing.Point(847, 9)
        Me.cmbAmazonProductImageSize.Name = "cmbAmazonProductImageSize"
        Me.cmbAmazonProductImageSize.Size = New System.Drawing.Size(94, 20)
        Me.cmbAmazonProductImageSize.TabIndex = 2
        Me.cmbAmazonProductImageSize.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbAmazonLinkTag)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.btnAmazonSearchStart)
        Me.GroupBox2.Controls.Add(Me.cmbAmazonSearchSort)
        Me.GroupBox2.Controls.Add(Me.lblAmazonSearchSort)
        Me.GroupBox2.Controls.Add(Me.cmbAmazonSearchIndex)
        Me.GroupBox2.Controls.Add(Me.lblAmazonSearchIndex)
        Me.GroupBox2.Controls.Add(Me.cmbAmazonProductCondition)
        Me.GroupBox2.Controls.Add(Me.lblAmazonProductCondition)
        Me.GroupBox2.Controls.Add(Me.txtAmazonSearchKeyword)
        Me.GroupBox2.Controls.Add(Me.lblAmazonSearchKeyword)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(807, 78)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "検索エリア"
        '
        'cmbAmazonLinkTag
        '
        Me.cmbAmazonLinkTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAmazonLinkTag.FormattingEnabled = True
        Me.cmbAmazonLinkTag.Items.AddRange(New Object() {"", "画像リンク", "テキストリンク", "画像+テキストリンク"})
        Me.cmbAmazonLinkTag.Location = New System.Drawing.Point(614, 40)
        Me.cmbAmazonLinkTag.Name = "cmbAmazonLinkTag"
        Me.cmbAmazonLinkTag.Size = New System.Drawing.Size(122, 20)
        Me.cmbAmazonLinkTag.TabIndex = 16
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(613, 26)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(70, 12)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "貼付リンクタグ"
        '
        'btnAmazonSearchStart
        '
        Me.btnAmazonSearchStart.Location = New System.Drawing.Point(746, 38)
        Me.btnAmazonSearchStart.Name = "btnAmazonSearchStart"
        Me.btnAmazonSearchStart.Size = New System.Drawing.Size(44, 23)
        Me.btnAmazonSearchStart.TabIndex = 6
        Me.btnAmazonSearchStart.Text = "検索"
        Me.btnAmazonSearchStart.UseVisualStyleBackColor = True
        '
        'cmbAmazonSearchSort
        '
        Me.cmbAmazonSearchSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAmazonSearchSort.FormattingEnabled = True
        Me.cmbAmazonSearchSort.Items.AddRange(New Object() {"", "売れている順番", "価格の安い順番", "価格の高い順番", "タイトル順(AからZへ)", "タイトル順(ZからAへ)"})
        Me.cmbAmazonSearchSort.Location = New System.Drawing.Point(361, 40)
        Me.cmbAmazonSearchSort.Name = "cmbAmazonSearchSort"
        Me.cmbAmazonSearchSort.Size = New System.Drawing.Size(133, 20)
        Me.cmbAmazonSearchSort.TabIndex = 4
        '
        'lblAmazonSearchSort
        '
        Me.lblAmazonSearchSort.AutoSize = True
        Me.lblAmazonSearchSort.Location = New System.Drawing.Point(360, 26)
        Me.lblAmazonSearchSort.Name = "lblAmazonSearchSort"
        Me.lblAmazonSearchSort.Size = New System.Drawing.Size(53, 12)
        Me.lblAmazonSearchSort.TabIndex = 6
        Me.lblAmazonSearchSort.Text = "表示順序"
        '
        'cmbAmazonSearchIndex
        '
        Me.cmbAmazonSearchIndex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAmazonSearchIndex.FormattingEnabled = True
        Me.cmbAmazonSearchIndex.Items.AddRange(New Object() {"", "全て", "本(和書)", "洋書", "エレクトロニクス", "ホーム＆キッチン", "ミュージック", "曲名", "クラシック音楽", "DVD", "VHS", "ビデオ", "ソフトウェア", "ゲーム", "おもちゃ", "ホビー", "スポーツ＆アウトドア", "ヘルス＆ビューティー", "時計", "ベビー＆マタニティ", "アパレル"})
        Me.cmbAmazonSearchIndex.Location = New System.Drawing.Point(222, 40)
        Me.cmbAmazonSearchIndex.Name = "cmbAmazonSearchIndex"
        Me.cmbAmazonSearchIndex.Size = New System.Drawing.Size(126, 20)
        Me.cmbAmazonSearchIndex.TabIndex = 3
        '
        'lblAmazonSearchIndex
        '
        Me.lblAmazonSearchIndex.AutoSize = True
        Me.lblAmazonSearchIndex.Location = New System.Drawing.Point(221, 26)
        Me.lblAmazonSearchIndex.Name = "lblAmazonSearchIndex"
        Me.lblAmazonSearchIndex.Size = New System.Drawing.Size(73, 12)
        Me.lblAmazonSearchIndex.TabIndex = 4
        Me.lblAmazonSearchIndex.Text = "商品カテゴリー"
        '
        'cmbAmazonProductCondition
        '
        Me.cmbAmazonProductCondition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAmazonProductCondition.FormattingEnabled = True
        Me.cmbAmazonProductCondition.Items.AddRange(New Object() {"", "新品", "全ての商品", "中古", "収集品", "修理品"})
        Me.cmbAmazonProductCondition.Location = New System.Drawing.Point(507, 40)
        Me.cmbAmazonProductCondition.Name = "cmbAmazonProductCondition"
        Me.cmbAmazonProductCondition.Size = New System.Drawing.Size(95, 20)
        Me.cmbAmazonProductCondition.TabIndex = 5
        '
        'lblAmazonProductCondition
        '
        Me.lblAmazonProductCondition.AutoSize = True
        Me.lblAmazonProductCondition.Location = New System.Drawing.Point(506, 26)
        Me.lblAmazonProductCondition.Name = "lblAmazonProductCondition"
        Me.lblAmazonProductCondition.Size = New System.Drawing.Size(63, 12)
        Me.lblAmazonProductCondition.TabIndex = 2
        Me.lblAmazonProductCondition.Text = "商品の状態"
        '
        'txtAmazonSearchKeyword
        '
        Me.txtAmazonSearchKeyword.Location = New System.Drawing.Point(19, 41)
        Me.txtAmazonSearchKeyword.Name = "txtAmazonSearchKeyword"
        Me.txtAmazonSearchKeyword.Size = New System.Drawing.Size(190, 19)
        Me.txtAmazonSearchKeyword.TabIndex = 1
        '
        'lblAmazonSearchKeyword
        '
        Me.lblAmazonSearchKeyword.AutoSize = True
        Me.lblAmazonSearchKeyword.Location = New System.Drawing.Point(19, 26)
        Me.lblAmazonSearchKeyword.Name = "lblAmazonSearchKeyword"
        Me.lblAmazonSearchKeyword.Size = New System.Drawing.Size(77, 12)
        Me.lblAmazonSearchKeyword.TabIndex = 0
        Me.lblAmazonSearchKeyword.Text = "検索キーワード"
        '
        'lblAmazonProductImageSize
        '
        Me.lblAmazonProductImageSize.AutoSize = True
        Me.lblAmazonProductImageSize.Location = New System.Drawing.Point(809, 9)
        Me.lblAmazonProductImageSize.Name = "lblAmazonProductImageSize"
        Me.lblAmazonProductImageSize.Size = New System.Drawing.Size(95, 12)
        Me.lblAmazonProductImageSize.TabIndex = 9
        Me.lblAmazonProductImageSize.Text = "商品イメージサイズ"
        Me.lblAmazonProductImageSize.Visible = False
        '
        'dgvAmazonSearchResultArea
        '
        Me.dgvAmazonSearchResultArea.AllowUserToAddRows = False
        Me.dgvAmazonSearchResultArea.AllowUserToDeleteRows = False
        Me.dgvAmazonSearchResultArea.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAmazonSearchResultArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAmazonSearchResultArea.Location = New System.Drawing.Point(0, 25)
        Me.dgvAmazonSearchResultArea.Name = "dgvAmazonSearchResultArea"
        Me.dgvAmazonSearchResultArea.RowTemplate.Height = 21
        Me.dgvAmazonSearchResultArea.Size = New System.Drawing.Size(968, 472)
        Me.dgvAmazonSearchResultArea.TabIndex = 1
        '
        'ToolStrip3
        '
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tslAmazonProductsCount, Me.ToolStripSeparator1, Me.tsbAmazonPageBack, Me.tsbAmazonPageNext, Me.tstxtAmazonPage1, Me.ToolStripLabel3, Me.tslAmazonPage2, Me.ToolStripLabel5, Me.tsbAmazonPageRefresh})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(968, 25)
        Me.ToolStrip3.TabIndex = 0
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "商品数："
        '
        'tslAmazonProductsCount
        '
        Me.tslAmazonProductsCount.Name = "tslAmazonProductsCount"
        Me.tslAmazonProductsCount.Size = New System.Drawing.Size(15, 22)
        Me.tslAmazonProductsCount.Text = "0"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbAmazonPageBack
        '
        Me.tsbAmazonPageBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAmazonPageBack.Image = My.Resources.Resources.go_previous
        Me.tsbAmazonPageBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAmazonPageBack.Name = "tsbAmazonPageBack"
        Me.tsbAmazonPageBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbAmazonPageBack.ToolTipText = "戻る"
        '
        'tsbAmazonPageNext
        '
        Me.tsbAmazonPageNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAmazonPageNext.Image = My.Resources.Resources.go_next
        Me.tsbAmazonPageNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAmazonPageNext.Name = "tsbAmazonPageNext"
        Me.tsbAmazonPageNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbAmazonPageNext.Text = "進む"
        '
        'tstxtAmazonPage1
        '
        Me.tstxtAmazonPage1.BackColor = System.Drawing.Color.White
        Me.tstxtAmazonPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tstxtAmazonPage1.Name = "tstxtAmazonPage1"
        Me.tstxtAmazonPage1.Size = New System.Drawing.Size(100, 25)
        Me.tstxtAmazonPage1.Text = "1"
        Me.tstxtAmazonPage1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel3.Text = "/"
        '
        'tslAmazonPage2
        '
        Me.tslAmazonPage2.Name = "tslAmazonPage2"
        Me.tslAmazonPage2.Size = New System.Drawing.Size(15, 22)
        Me.tslAmazonPage2.Text = "1"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel5.Text = "ページ目"
        '
        'tsbAmazonPageRefresh
        '
        Me.tsbAmazonPageRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAmazonPageRefresh.Image = My.Resources.Resources.view_refresh
        Me.tsbAmazonPageRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAmazonPageRefresh.Name = "tsbAmazonPageRefresh"
        Me.tsbAmazonPageRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbAmazonPageRefresh.Text = "指定ページへ移動"
        '
        'TabDennouPage
        '
        Me.TabDennouPage.Controls.Add(Me.SplitContainer15)
        Me.TabDennouPage.Location = New System.Drawing.Point(4, 22)
        Me.TabDennouPage.Name = "TabDennouPage"
        Me.TabDennouPage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDennouPage.Size = New System.Drawing.Size(976, 612)
        Me.TabDennouPage.TabIndex = 9
        Me.TabDennouPage.Text = "電脳卸商品"
        Me.TabDennouPage.UseVisualStyleBackColor = True
        '
        'SplitContainer15
        '
        Me.SplitContainer15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer15.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer15.Name = "SplitContainer15"
        Me.SplitContainer15.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer15.Panel1
        '
        Me.SplitContainer15.Panel1.Controls.Add(Me.GroupBox15)
        '
        'SplitContainer15.Panel2
        '
        Me.SplitContainer15.Panel2.Controls.Add(Me.dgvDennouSearchResultArea)
        Me.SplitContainer15.Panel2.Controls.Add(Me.ToolStrip10)
        Me.SplitContainer15.Size = New System.Drawing.Size(970, 606)
        Me.SplitContainer15.SplitterDistance = 103
        Me.SplitContainer15.TabIndex = 2
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.cmbDennouLinkTag)
        Me.GroupBox15.Controls.Add(Me.Label42)
        Me.GroupBox15.Controls.Add(Me.cmbDennouSortMode)
        Me.GroupBox15.Controls.Add(Me.Label33)
        Me.GroupBox15.Controls.Add(Me.btnDennouSearchStart)
        Me.GroupBox15.Controls.Add(Me.cmbDennouSort)
        Me.GroupBox15.Controls.Add(Me.Label35)
        Me.GroupBox15.Controls.Add(Me.txtDennouSearchKeyword)
        Me.GroupBox15.Controls.Add(Me.Label37)
        Me.GroupBox15.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(625, 78)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "検索エリア"
        '
        'cmbDennouLinkTag
        '
        Me.cmbDennouLinkTag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDennouLinkTag.FormattingEnabled = True
        Me.cmbDennouLinkTag.Items.AddRange(New Object() {"", "画像リンク", "テキストリンク", "画像+テキストリンク"})
        Me.cmbDennouLinkTag.Location = New System.Drawing.Point(431, 40)
        Me.cmbDennouLinkTag.Name = "cmbDennouLinkTag"
        Me.cmbDennouLinkTag.Size = New System.Drawing.Size(122, 20)
        Me.cmbDennouLinkTag.TabIndex = 18
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(430, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(70, 12)
        Me.Label42.TabIndex = 19
        Me.Label42.Text = "貼付リンクタグ"
        '
        'cmbDennouSortMode
        '
        Me.cmbDennouSortMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDennouSortMode.FormattingEnabled = True
        Me.cmbDennouSortMode.Items.AddRange(New Object() {"", "新着順 ", "価格順"})
        Me.cmbDennouSortMode.Location = New System.Drawing.Point(223, 40)
        Me.cmbDennouSortMode.Name = "cmbDennouSortMode"
        Me.cmbDennouSortMode.Size = New System.Drawing.Size(94, 20)
        Me.cmbDennouSortMode.TabIndex = 2
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(222, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 12)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "表示条件"
        '
        'btnDennouSearchStart
        '
        Me.btnDennouSearchStart.Location = New System.Drawing.Point(563, 38)
        Me.btnDennouSearchStart.Name = "btnDennouSearchStart"
        Me.btnDennouSearchStart.Size = New System.Drawing.Size(44, 23)
        Me.btnDennouSearchStart.TabIndex = 6
        Me.btnDennouSearchStart.Text = "検索"
        Me.btnDennouSearchStart.UseVisualStyleBackColor = True
        '
        'cmbDennouSort
        '
        Me.cmbDennouSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDennouSort.FormattingEnabled = True
        Me.cmbDennouSort.Items.AddRange(New Object() {"", "昇順", "降順"})
        Me.cmbDennouSort.Location = New System.Drawing.Point(330, 40)
        Me.cmbDennouSort.Name = "cmbDennouSort"
        Me.cmbDennouSort.Size = New System.Drawing.Size(90, 20)
        Me.cmbDennouSort.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(329, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 12)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "表示順序"
        '
        'txtDennouSearchKeyword
        '
        Me.txtDennouSearchKeyword.Location = New System.Drawing.Point(19, 41)
        Me.txtDennouSearchKeyword.Name = "txtDennouSearchKeyword"
        Me.txtDennouSearchKeyword.Size = New System.Drawing.Size(190, 19)
        Me.txtDennouSearchKeyword.TabIndex = 1
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(19, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 12)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "検索キーワード"
        '
        'dgvDennouSearchResultArea
        '
        Me.dgvDennouSearchResultArea.AllowUserToAddRows = False
        Me.dgvDennouSearchResultArea.AllowUserToDeleteRows = False
        Me.dgvDennouSearchResultArea.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDennouSearchResultArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDennouSearchResultArea.Location = New System.Drawing.Point(0, 25)
        Me.dgvDennouSearchResultArea.Name = "dgvDennouSearchResultArea"
        Me.dgvDennouSearchResultArea.RowTemplate.Height = 21
        Me.dgvDennouSearchResultArea.Size = New System.Drawing.Size(968, 472)
        Me.dgvDennouSearchResultArea.TabIndex = 1
        '
        'ToolStrip10
        '
        Me.ToolStrip10.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel22, Me.tslDennouProductsCount, Me.ToolStripSeparator15, Me.tsbDennouPageBack, Me.tsbDennouPageNext, Me.tstxtDennouPage1, Me.ToolStripLabel24, Me.tslDennouPage2, Me.ToolStripLabel26, Me.tsbDennouPageRefresh})
        Me.ToolStrip10.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip10.Name = "ToolStrip10"
        Me.ToolStrip10.Size = New System.Drawing.Size(968, 25)
        Me.ToolStrip10.TabIndex = 0
        Me.ToolStrip10.Text = "ToolStrip10"
        '
        'ToolStripLabel22
        '
        Me.ToolStripLabel22.Name = "ToolStripLabel22"
        Me.ToolStripLabel22.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel22.Text = "商品数："
        '
        'tslDennouProductsCount
        '
        Me.tslDennouProductsCount.Name = "tslDennouProductsCount"
        Me.tslDennouProductsCount.Size = New System.Drawing.Size(15, 22)
        Me.tslDennouProductsCount.Text = "0"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'tsbDennouPageBack
        '
        Me.tsbDennouPageBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDennouPageBack.Image = My.Resources.Resources.go_previous
        Me.tsbDennouPageBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDennouPageBack.Name = "tsbDennouPageBack"
        Me.tsbDennouPageBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbDennouPageBack.ToolTipText = "戻る"
        '
        'tsbDennouPageNext
        '
        Me.tsbDennouPageNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDennouPageNext.Image = My.Resources.Resources.go_next
        Me.tsbDennouPageNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDennouPageNext.Name = "tsbDennouPageNext"
        Me.tsbDennouPageNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbDennouPageNext.Text = "進む"
        '
        'tstxtDennouPage1
        '
        Me.tstxtDennouPage1.BackColor = System.Drawing.Color.White
        Me.tstxtDennouPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tstxtDennouPage1.Name = "tstxtDennouPage1"
        Me.tstxtDennouPage1.Size = New System.Drawing.Size(100, 25)
        Me.tstxtDennouPage1.Text = "1"
        Me.tstxtDennouPage1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStripLabel24
        '
        Me.ToolStripLabel24.Name = "ToolStripLabel24"
        Me.ToolStripLabel24.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel24.Text = "/"
        '
        'tslDennouPage2
        '
        Me.tslDennouPage2.Name = "tslDennouPage2"
        Me.tslDennouPage2.Size = New System.Drawing.Size(15, 22)
        Me.tslDennouPage2.Text = "1"
        '
        'ToolStripLabel26
        '
        Me.ToolStripLabel26.Name = "ToolStripLabel26"
        Me.ToolStripLabel26.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel26.Text = "ページ目"
        '
        'tsbDennouPageRefresh
        '
        Me.tsbDennouPageRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDennouPageRefresh.Image = My.Resources.Resources.view_refresh
        Me.tsbDennouPageRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDennouPageRefresh.Name = "tsbDennouPageRefresh"
        Me.tsbDennouPageRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbDennouPageRefresh.Text = "指定ページへ移動"
        '
        'tabAffiliateAsp
        '
        Me.tabAffiliateAsp.Controls.Add(Me.wbAffiliate)
        Me.tabAffiliateAsp.Controls.Add(Me.ToolStrip1)
        Me.tabAffiliateAsp.Location = New System.Drawing.Point(4, 22)
        Me.tabAffiliateAsp.Name = "tabAffiliateAsp"
        Me.tabAffiliateAsp.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAffiliateAsp.Size = New System.Drawing.Size(976, 612)
        Me.tabAffiliateAsp.TabIndex = 11
        Me.tabAffiliateAsp.Text = "携帯アフィリエイトASP"
        Me.tabAffiliateAsp.UseVisualStyleBackColor = True
        '
        'wbAffiliate
        '
        Me.wbAffiliate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbAffiliate.Location = New System.Drawing.Point(3, 28)
        Me.wbAffiliate.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAffiliate.Name = "wbAffiliate"
        Me.wbAffiliate.Size = New System.Drawing.Size(970, 581)
        Me.wbAffiliate.TabIndex = 3
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbGoBack, Me.tsbGoForward, Me.tsbRefresh, Me.tsbReadStop, Me.ToolStripSeparator24, Me.ToolStripSeparator25, Me.ToolStripSeparator26, Me.tsbSetAffiliateID, Me.ToolStripSeparator27, Me.ToolStripSeparator28, Me.ToolStripSeparator29, Me.tssbMoveASP, Me.tslBrowserStatus})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(970, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbGoBack
        '
        Me.tsbGoBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGoBack.Image = My.Resources.Resources.go_previous
        Me.tsbGoBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGoBack.Name = "tsbGoBack"
        Me.tsbGoBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbGoBack.Text = "戻る"
        '
        'tsbGoForward
        '
        Me.tsbGoForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGoForward.Image = My.Resources.Resources.go_next
        Me.tsbGoForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGoForward.Name = "tsbGoForward"
        Me.tsbGoForward.Size = New System.Drawing.Size(23, 22)
        Me.tsbGoForward.Text = "進む"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRefresh.Image = My.Resources.Resources.view_refresh
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(23, 22)
        Me.tsbRefresh.Text = "更新"
        '
        'tsbReadStop
        '
        Me.tsbReadStop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbReadStop.Image = My.Resources.Resources.process_stop
        Me.tsbReadStop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReadStop.Name = "tsbReadStop"
        Me.tsbReadStop.Size = New System.Drawing.Size(23, 22)
        Me.tsbReadStop.Text = "読み込み中止"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSetAffiliateID
        '
        Me.tsbSetAffiliateID.Image = My.Resources.Resources.list_add1
        Me.tsbSetAffiliateID.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSetAffiliateID.Name = "tsbSetAffiliateID"
        Me.tsbSetAffiliateID.Size = New System.Drawing.Size(184, 22)
        Me.tsbSetAffiliateID.Text = "各種アフィリエイトＩＤ設定"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 25)
        '
        'tssbMoveASP
        '
        Me.tssbMoveASP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.審査なしToolStripMenuItem, Me.tsmiDropshipping, Me.tsmiInfotopMobile, Me.tsmiLmo, Me.審査ありToolStripMenuItem, Me.tsmiMoba8, Me.tsmiPocketAffiliate, Me.tsmiSmartC, Me.tsmiMobiOne, Me.tsmiMobiri, Me.tsmiTakarabune})
        Me.tssbMoveASP.Image = My.Resources.Resources.weather_clear
        Me.tssbMoveASP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tssbMoveASP.Name = "tssbMoveASP"
        Me.tssbMoveASP.Size = New System.Drawing.Size(99, 22)
        Me.tssbMoveASP.Text = "移動先ASP"
        '
        '審査なしToolStripMenuItem
        '
        Me.審査なしToolStripMenuItem.Name = "審査なしToolStripMenuItem"
        Me.審査なしToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.審査なしToolStripMenuItem.Text = "▼▼▼▼▼ 審査なし ▼▼▼▼▼"
        '
        'tsmiDropshipping
        '
        Me.tsmiDropshipping.Name = "tsmiDropshipping"
        Me.tsmiDropshipping.Size = New System.Drawing.Size(252, 22)
        Me.tsmiDropshipping.Text = "もしもドロップシッピング"
        '
        'tsmiInfotopMobile
        '
        Me.tsmiInfotopMobile.Name = "tsmiInfotopMobile"
        Me.tsmiInfotopMobile.Size = New System.Drawing.Size(252, 22)
        Me.tsmiInfotopMobile.Text = "インフォトップモバイル"
        '
        'tsmiLmo
        '
        Me.tsmiLmo.Name = "tsmiLmo"
        Me.tsmiLmo.Size = New System.Drawing.Size(252, 22)
        Me.tsmiLmo.Text = "Lmo"
        Me.tsmiLmo.Visible = False
        '
        '審査ありToolStripMenuItem
        '
        Me.審査ありToolStripMenuItem.Name = "審査ありToolStripMenuItem"
        Me.審査ありToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
        Me.審査ありToolStripMenuItem.Text = "▼▼▼▼▼ 審査あり ▼▼▼▼▼"
        '
        'tsmiMoba8
        '
        Me.tsmiMoba8.Name = "tsmiMoba8"
        Me.tsmiMoba8.Size = New System.Drawing.Size(252, 22)
        Me.tsmiMoba8.Text = "Moba8"
        '
        'tsmiPocketAffiliate
        '
        Me.tsmiPocketAffiliate.Name = "tsmiPocketAffiliate"
        Me.tsmiPocketAffiliate.Size = New System.Drawing.Size(252, 22)
        Me.tsmiPocketAffiliate.Text = "ポケットアフィリエイト"
        '
        'tsmiSmartC
        '
        Me.tsmiSmartC.Name = "tsmiSmartC"
        Me.tsmiSmartC.Size = New System.Drawing.Size(252, 22)
        Me.tsmiSmartC.Text = "Smart-C"
        '
        'tsmiMobiOne
        '
        Me.tsmiMobiOne.Name = "tsmiMobiOne"
        Me.tsmiMobiOne.Size = New System.Drawing.Size(252, 22)
        Me.tsmiMobiOne.Text = "モビOne"
        '
        'tsmiMobiri
        '
        Me.tsmiMobiri.Name = "tsmiMobiri"
        Me.tsmiMobiri.Size = New System.Drawing.Size(252, 22)
        Me.tsmiMobiri.Text = "モブリ"
        '
        'tsmiTakarabune
        '
        Me.tsmiTakarabune.Name = "tsmiTakarabune"
        Me.tsmiTakarabune.Size = New System.Drawing.Size(252, 22)
        Me.tsmiTakarabune.Text = "宝船.net"
        '
        'tslBrowserStatus
        '
        Me.tslBrowserStatus.Name = "tslBrowserStatus"
        Me.tslBrowserStatus.Size = New System.Drawing.Size(56, 22)
        Me.tslBrowserStatus.Text = "　　　　"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox3)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.ToolStrip4)
        Me.SplitContainer3.Size = New System.Drawing.Size(970, 584)
        Me.SplitContainer3.SplitterDistance = 101
        Me.SplitContainer3.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.ComboBox4)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(782, 78)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "検索エリア"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)", "商品画像(大)"})
        Me.ComboBox1.Location = New System.Drawing.Point(223, 40)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(94, 20)
        Me.ComboBox1.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(222, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "商品イメージサイズ"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(720, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(44, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "検索"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"", "売れている順番", "価格の安い順番", "価格の高い順番", "タイトル順(AからZへ)", "タイトル順(ZからAへ)"})
        Me.ComboBox2.Location = New System.Drawing.Point(469, 40)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(133, 20)
        Me.ComboBox2.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(468, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "表示順序"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"", "全て", "本(和書)", "洋書", "エレクトロニクス", "ホーム＆キッチン", "ミュージック", "曲名", "クラシック音楽", "DVD", "VHS", "ビデオ", "ソフトウェア", "ゲーム", "おもちゃ", "ホビー", "スポーツ＆アウトドア", "ヘルス＆ビューティー", "時計", "ベビー＆マタニティ", "アパレル"})
        Me.ComboBox3.Location = New System.Drawing.Point(330, 40)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(126, 20)
        Me.ComboBox3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(329, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "商品カテゴリー"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"", "新品", "全ての商品", "中古", "収集品", "修理品"})
        Me.ComboBox4.Location = New System.Drawing.Point(615, 40)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(95, 20)
        Me.ComboBox4.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(614, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "商品の状態"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(19, 41)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(190, 19)
        Me.TextBox1.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "検索キーワード"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(968, 452)
        Me.DataGridView1.TabIndex = 1
        '
        'ToolStrip4
        '
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripLabel4, Me.ToolStripSeparator2, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripTextBox1, Me.ToolStripLabel6, Me.ToolStripLabel7, Me.ToolStripLabel8, Me.ToolStripButton3})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(968, 25)
        Me.ToolStrip4.TabIndex = 0
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel2.Text = "商品数："
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel4.Text = "0"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.ToolTipText = "戻る"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "進む"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripTextBox1.Text = "1"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel6.Text = "/"
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel7.Text = "1"
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel8.Text = "ページ目"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "指定ページへ移動"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SplitContainer6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(976, 590)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "DMM"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer6
        '
        Me.SplitContainer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.WebBrowser_1)
        Me.SplitContainer6.Panel1.Controls.Add(Me.GroupBox6)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer6.Size = New System.Drawing.Size(970, 584)
        Me.SplitContainer6.SplitterDistance = 104
        Me.SplitContainer6.TabIndex = 1
        '
        'WebBrowser_1
        '
        Me.WebBrowser_1.Location = New System.Drawing.Point(409, 15)
        Me.WebBrowser_1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_1.Name = "WebBrowser_1"
        Me.WebBrowser_1.Size = New System.Drawing.Size(213, 72)
        Me.WebBrowser_1.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Controls.Add(Me.ComboBox5)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(350, 78)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "検索エリア"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(283, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "検索"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"", "IDOLチャンネルの新着情報", "東映・東映アニメアーカイブスの新着情報", "アニメチャンネルの新着情報", "シネマパラダイスｃｈ．の新着情報", "電子書籍・総合の新着情報  ", "電子書籍・コミックの新着情報  ", "電子書籍・雑誌の新着情報  ", "電子書籍・小説の新着情報  ", "電子書籍・写真集の新着情報  ", "電子書籍・MOVIEの新着情報 ", "DVDの新着情報  ", "DVDの新着予約情報  ", "CDの新着情報  ", "CDの新着予約情報  ", "本・コミックの新着情報  ", "ゲームの新着情報  ", "ゲームの新着予約情報  ", "ホビーの新着情報  ", "お悩みの新着情報  ", "格闘技の新着情報 ", "アニメの新着情報 ", "バンダイチャンネルの新着情報 ", "アイドルの新着情報 ", "映画・ドラマの新着情報 ", "ミュージックの新着情報 ", "バラエティの新着情報", "PCゲームの新着情報", "ソフトウェアの新着情報", "DVDレンタルの新着情報 ", "CDレンタルの新着情報", "DVDレンタルの新着情報 ", "CDレンタルの新着情報 "})
        Me.ComboBox5.Location = New System.Drawing.Point(21, 41)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(253, 20)
        Me.ComboBox5.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "取得情報"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(968, 474)
        Me.DataGridView2.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SplitContainer7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(976, 590)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "楽天商品検索"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.GroupBox7)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.DataGridView3)
        Me.SplitContainer7.Size = New System.Drawing.Size(970, 584)
        Me.SplitContainer7.SplitterDistance = 101
        Me.SplitContainer7.TabIndex = 2
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox6)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.ComboBox7)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.ComboBox8)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(720, 78)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "検索エリア"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)"})
        Me.ComboBox6.Location = New System.Drawing.Point(223, 40)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(94, 20)
        Me.ComboBox6.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(222, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "商品イメージサイズ"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(658, 38)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "検索"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"", "アフィリエイト料率の低い順", "アフィリエイト料率の高い順", "レビュー件数が少ない順", "レビュー件数が多い順", "価格が安い順", "価格が高い順", "商品更新日時の古い順", "商品更新日時の新しい順"})
        Me.ComboBox7.Location = New System.Drawing.Point(492, 40)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(156, 20)
        Me.ComboBox7.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(491, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "表示順序"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"", "CD・DVD・楽器", "インテリア・寝具", "おもちゃ・ホビー・ゲーム", "キッズ・ベビー・マタニティ", "キッチン・日用品雑貨・文具", "ジュエリー・腕時計", "スポーツ・アウトドア", "ダイエット・健康・介護", "ドリンク・お酒", "パソコン・周辺機器", "バッグ・小物・ブランド雑貨", "ファッション・アパレル・靴", "花・園芸・エクステリア", "ペット・ペットグッズ", "家電・AV・カメラ", "車・バイク", "食品・スイーツ", "美容・コスメ・香水", "本・雑誌・コミック", "旅行・出張・チケット", "不動産・住まい", "サービス", "デジタルコンテンツ", "車用品・バイク用品", "全商品"})
        Me.ComboBox8.Location = New System.Drawing.Point(330, 40)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox8.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(329, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 12)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "商品ジャンル"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(19, 41)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(190, 19)
        Me.TextBox2.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "検索キーワード"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 21
        Me.DataGridView3.Size = New System.Drawing.Size(968, 477)
        Me.DataGridView3.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.SplitContainer8)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(976, 590)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "amazon商品検索"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'SplitContainer8
        '
        Me.SplitContainer8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.GroupBox8)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.DataGridView4)
        Me.SplitContainer8.Size = New System.Drawing.Size(970, 584)
        Me.SplitContainer8.SplitterDistance = 101
        Me.SplitContainer8.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox9)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.Button4)
        Me.GroupBox8.Controls.Add(Me.ComboBox10)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.ComboBox11)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.ComboBox12)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.TextBox3)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(782, 78)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "検索エリア"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)", "商品画像(大)"})
        Me.ComboBox9.Location = New System.Drawing.Point(223, 40)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(94, 20)
        Me.ComboBox9.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(222, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 12)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "商品イメージサイズ"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(720, 38)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 23)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "検索"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"", "売れている順番", "価格の安い順番", "価格の高い順番", "タイトル順(AからZへ)", "タイトル順(ZからAへ)"})
        Me.ComboBox10.Location = New System.Drawing.Point(469, 40)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(133, 20)
        Me.ComboBox10.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(468, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "表示順序"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"", "全て", "本(和書)", "洋書", "エレクトロニクス", "ホーム＆キッチン", "ミュージック", "曲名", "クラシック音楽", "DVD", "VHS", "ビデオ", "ソフトウェア", "ゲーム", "おもちゃ", "ホビー", "スポーツ＆アウトドア", "ヘルス＆ビューティー", "時計", "ベビー＆マタニティ", "アパレル"})
        Me.ComboBox11.Location = New System.Drawing.Point(330, 40)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(126, 20)
        Me.ComboBox11.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(329, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 12)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "商品カテゴリー"
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"", "新品", "全ての商品", "中古", "収集品", "修理品"})
        Me.ComboBox12.Location = New System.Drawing.Point(615, 40)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(95, 20)
        Me.ComboBox12.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(614, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "商品の状態"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(19, 41)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(190, 19)
        Me.TextBox3.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "検索キーワード"
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowTemplate.Height = 21
        Me.DataGridView4.Size = New System.Drawing.Size(968, 477)
        Me.DataGridView4.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.SplitContainer9)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(976, 590)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "動画検索"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'SplitContainer9
        '
        Me.SplitContainer9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.GroupBox9)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.DataGridView5)
        Me.SplitContainer9.Size = New System.Drawing.Size(970, 584)
        Me.SplitContainer9.SplitterDistance = 104
        Me.SplitContainer9.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button5)
        Me.GroupBox9.Controls.Add(Me.ComboBox13)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.ComboBox14)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.ComboBox15)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.TextBox4)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(681, 78)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "検索エリア"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(620, 38)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 23)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "検索"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"", "一日以内", "一週間以内", "一ヶ月以内", "全て"})
        Me.ComboBox13.Location = New System.Drawing.Point(318, 40)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(133, 20)
        Me.ComboBox13.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(317, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 12)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "検索対象期間"
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.ComboBox14.Location = New System.Drawing.Point(225, 40)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(78, 20)
        Me.ComboBox14.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(224, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "検索数"
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"", "関連度", "追加日", "再生回数", "評価"})
        Me.ComboBox15.Location = New System.Drawing.Point(466, 40)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(144, 20)
        Me.ComboBox15.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(465, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "表示順序"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(19, 41)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(190, 19)
        Me.TextBox4.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(19, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "検索キーワード"
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView5.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowTemplate.Height = 21
        Me.DataGridView5.Size = New System.Drawing.Size(968, 474)
        Me.DataGridView5.TabIndex = 1
        '
        'ToolStrip14
        '
        Me.ToolStrip14.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose, Me.tsbSetAffiliateID2})
        Me.ToolStrip14.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip14.Name = "ToolStrip14"
        Me.ToolStrip14.Size = New System.Drawing.Size(984, 25)
        Me.ToolStrip14.TabIndex = 6
        Me.ToolStrip14.Text = "ToolStrip14"
        '
        'tsbClose
        '
        Me.tsbClose.Image = My.Resources.Resources.system_log_out1
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(64, 22)
        Me.tsbClose.Text = "閉じる"
        '
        'tsbSetAffiliateID2
        '
        Me.tsbSetAffiliateID2.Image = My.Resources.Resources.list_add1
        Me.tsbSetAffiliateID2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSetAffiliateID2.Name = "tsbSetAffiliateID2"
        Me.tsbSetAffiliateID2.Size = New System.Drawing.Size(184, 22)
        Me.tsbSetAffiliateID2.Text = "各種アフィリエイトＩＤ設定"
        '
        'SplitContainer10
        '
        Me.SplitContainer10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer10.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer10.Name = "SplitContainer10"
        Me.SplitContainer10.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer10.Panel1
        '
        Me.SplitContainer10.Panel1.Controls.Add(Me.GroupBox10)
        '
        'SplitContainer10.Panel2
        '
        Me.SplitContainer10.Panel2.Controls.Add(Me.WebBrowser_2)
        Me.SplitContainer10.Panel2.Controls.Add(Me.DataGridView6)
        Me.SplitContainer10.Size = New System.Drawing.Size(970, 527)
        Me.SplitContainer10.SplitterDistance = 93
        Me.SplitContainer10.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button6)
        Me.GroupBox10.Controls.Add(Me.ComboBox16)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(350, 78)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "検索エリア"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(283, 39)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(44, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "検索"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"", "AKB48 LIVE!! ON DEMANDの新着情報", "IDOLチャンネルの新着情報", "東映・東映アニメアーカイブスの新着情報", "アニメチャンネルの新着情報", "シネマパラダイスｃｈ．の新着情報", "電子書籍・総合の新着情報", "電子書籍・コミックの新着情報", "電子書籍・雑誌の新着情報", "電子書籍・小説の新着情報", "電子書籍・写真集の新着情報", "電子書籍・MOVIEの新着情報", "DVDの新着情報", "DVDの新着予約情報", "CDの新着情報", "CDの新着予約情報", "本・コミックの新着情報", "ゲームの新着情報", "ゲームの新着予約情報", "ホビーの新着情報", "お悩みの新着情報", "格闘技の新着情報", "アニメの新着情報", "バンダイチャンネルの新着情報", "アイドルの新着情報", "映画・ドラマの新着情報", "ミュージックの新着情報", "バラエティの新着情報", "PCゲームの新着情報", "ソフトウェアの新着情報", "DVDレンタルの新着情報(月額レンタル)", "CDレンタルの新着情報(月額レンタル)", "DVDレンタルの新着情報(単品レンタル)", "CDレンタルの新着情報(単品レンタル)", "【アダルト】AVステーションの新着情報", "【アダルト】プレイガール chの新着情報", "【アダルト】アリスJAPAN chの新着情報", "【アダルト】クリスタル chの新着情報", "【アダルト】宇宙企画 chの新着情報", "【アダルト】h.m.pチャンネルの新着情報", "【アダルト】Waapチャンネルの新着情報", "【アダルト】millionチャンネルの新着情報", "【アダルト】MOODYZチャンネルの新着情報", "【アダルト】桃太郎BBの新着情報", "【アダルト】プレステージchの新着情報", "【アダルト】熟女チャンネルの新着情報", "【アダルト】ソフト・オン・デマンドchの新着情報", "【アダルト】マニアchの新着情報", "【アダルト】ピンク映画の新着情報", "【アダルト】アニメチャンネルの新着情報", "【アダルト】素人ガールズコレクションの新着女の子情報", "【アダルト】ダウンロードＴＶの新着情報", "【アダルト】出会い系素人の新着女の子情報", "【アダルト】オンラインコミックの新着情報", "【アダルト】美少女ゲームの新着情報", "【アダルト】美少女ゲーム2の新着情報", "【アダルト】DVDの新着情報", "【アダルト】DVDの最新予約情報", "【アダルト】VHSの新着情報", "【アダルト】VHSの最新予約情報", "【アダルト】美少女ゲームの新着情報", "【アダルト】美少女ゲームの最新予約情報", "【アダルト】ブックの新着情報", "【アダルト】ブック・コミックの新着情報", "【アダルト】ブック・エロ本の新着情報", "【アダルト】おもちゃの新着情報", "【アダルト】おもちゃ・バイブレーターの新着情報", "【アダルト】おもちゃ・ローターの新着情報", "【アダルト】おもちゃ・ホールの新着情報", "【アダルト】おもちゃ・ラブドールの新着情報", "【アダルト】おもちゃ・アナルグッズの新着情報", "【アダルト】おもちゃ・補強グッズの新着情報", "【アダルト】おもちゃ・包茎矯正グッズの新着情報", "【アダルト】おもちゃ・SMグッズの新着情報", "【アダルト】おもちゃ・ローションの新着情報", "【アダルト】おもちゃ・コンドームの新着情報", "【アダルト】おもちゃ・コスプレの新着情報", "【アダルト】おもちゃ・ランジェリーの新着情報", "【アダルト】おもちゃ・その他の新着情報", "【アダルト】おもちゃ・激安商品の新着情報", "【アダルト】同人・総合の新着情報", "【アダルト】ビデオの新着情報", "【アダルト】ビデオの最新予約情報", "【アダルト】素人の新着情報", "【アダルト】ビデオiPodの新着情報", "【アダルト】アニメの新着情報", "【アダルト】成人映画の新着情報", "【アダルト】10円動画・ビデオの新着情報", "【アダルト】10円動画・素人の新着情報", "【アダルト】電子書籍・総合の新着情報", "【アダルト】電子書籍・コミックの新着情報", "【アダルト】電子書籍・写真集の新着情報", "【アダルト】電子書籍・小説の新着情報", "【アダルト】電子書籍・雑誌の新着情報", "【アダルト】同人・総合の新着情報", "【アダルト】同人・コミックの新着情報", "【アダルト】同人・CGの新着情報", "【アダルト】同人・ゲームの新着情報", "【アダルト】同人・ボイスの新着情報", "【アダルト】DVDレンタルの新着情報(月額レンタル)", "【アダルト】DVDレンタルの新着情報(単品レンタル)"})
        Me.ComboBox16.Location = New System.Drawing.Point(21, 41)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(253, 20)
        Me.ComboBox16.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "取得情報"
        '
        'WebBrowser_2
        '
        Me.WebBrowser_2.Location = New System.Drawing.Point(570, 28)
        Me.WebBrowser_2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_2.Name = "WebBrowser_2"
        Me.WebBrowser_2.ScriptErrorsSuppressed = True
        Me.WebBrowser_2.Size = New System.Drawing.Size(378, 443)
        Me.WebBrowser_2.TabIndex = 1
        Me.WebBrowser_2.Visible = False
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView6.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.RowTemplate.Height = 21
        Me.DataGridView6.Size = New System.Drawing.Size(968, 428)
        Me.DataGridView6.TabIndex = 2
        '
        'SplitContainer11
        '
        Me.SplitContainer11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer11.Panel1
        '
        Me.SplitContainer11.Panel1.Controls.Add(Me.GroupBox11)
        '
        'SplitContainer11.Panel2
        '
        Me.SplitContainer11.Panel2.Controls.Add(Me.WebBrowser_3)
        Me.SplitContainer11.Panel2.Controls.Add(Me.DataGridView7)
        Me.SplitContainer11.Size = New System.Drawing.Size(970, 527)
        Me.SplitContainer11.SplitterDistance = 93
        Me.SplitContainer11.TabIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button7)
        Me.GroupBox11.Controls.Add(Me.ComboBox17)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(350, 78)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "検索エリア"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(283, 39)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 23)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "検索"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"", "AKB48 LIVE!! ON DEMANDの新着情報", "IDOLチャンネルの新着情報", "東映・東映アニメアーカイブスの新着情報", "アニメチャンネルの新着情報", "シネマパラダイスｃｈ．の新着情報", "電子書籍・総合の新着情報", "電子書籍・コミックの新着情報", "電子書籍・雑誌の新着情報", "電子書籍・小説の新着情報", "電子書籍・写真集の新着情報", "電子書籍・MOVIEの新着情報", "DVDの新着情報", "DVDの新着予約情報", "CDの新着情報", "CDの新着予約情報", "本・コミックの新着情報", "ゲームの新着情報", "ゲームの新着予約情報", "ホビーの新着情報", "お悩みの新着情報", "格闘技の新着情報", "アニメの新着情報", "バンダイチャンネルの新着情報", "アイドルの新着情報", "映画・ドラマの新着情報", "ミュージックの新着情報", "バラエティの新着情報", "PCゲームの新着情報", "ソフトウェアの新着情報", "DVDレンタルの新着情報(月額レンタル)", "CDレンタルの新着情報(月額レンタル)", "DVDレンタルの新着情報(単品レンタル)", "CDレンタルの新着情報(単品レンタル)", "【アダルト】AVステーションの新着情報", "【アダルト】プレイガール chの新着情報", "【アダルト】アリスJAPAN chの新着情報", "【アダルト】クリスタル chの新着情報", "【アダルト】宇宙企画 chの新着情報", "【アダルト】h.m.pチャンネルの新着情報", "【アダルト】Waapチャンネルの新着情報", "【アダルト】millionチャンネルの新着情報", "【アダルト】MOODYZチャンネルの新着情報", "【アダルト】桃太郎BBの新着情報", "【アダルト】プレステージchの新着情報", "【アダルト】熟女チャンネルの新着情報", "【アダルト】ソフト・オン・デマンドchの新着情報", "【アダルト】マニアchの新着情報", "【アダルト】ピンク映画の新着情報", "【アダルト】アニメチャンネルの新着情報", "【アダルト】素人ガールズコレクションの新着女の子情報", "【アダルト】ダウンロードＴＶの新着情報", "【アダルト】出会い系素人の新着女の子情報", "【アダルト】オンラインコミックの新着情報", "【アダルト】美少女ゲームの新着情報", "【アダルト】美少女ゲーム2の新着情報", "【アダルト】DVDの新着情報", "【アダルト】DVDの最新予約情報", "【アダルト】VHSの新着情報", "【アダルト】VHSの最新予約情報", "【アダルト】美少女ゲームの新着情報", "【アダルト】美少女ゲームの最新予約情報", "【アダルト】ブックの新着情報", "【アダルト】ブック・コミックの新着情報", "【アダルト】ブック・エロ本の新着情報", "【アダルト】おもちゃの新着情報", "【アダルト】おもちゃ・バイブレーターの新着情報", "【アダルト】おもちゃ・ローターの新着情報", "【アダルト】おもちゃ・ホールの新着情報", "【アダルト】おもちゃ・ラブドールの新着情報", "【アダルト】おもちゃ・アナルグッズの新着情報", "【アダルト】おもちゃ・補強グッズの新着情報", "【アダルト】おもちゃ・包茎矯正グッズの新着情報", "【アダルト】おもちゃ・SMグッズの新着情報", "【アダルト】おもちゃ・ローションの新着情報", "【アダルト】おもちゃ・コンドームの新着情報", "【アダルト】おもちゃ・コスプレの新着情報", "【アダルト】おもちゃ・ランジェリーの新着情報", "【アダルト】おもちゃ・その他の新着情報", "【アダルト】おもちゃ・激安商品の新着情報", "【アダルト】同人・総合の新着情報", "【アダルト】ビデオの新着情報", "【アダルト】ビデオの最新予約情報", "【アダルト】素人の新着情報", "【アダルト】ビデオiPodの新着情報", "【アダルト】アニメの新着情報", "【アダルト】成人映画の新着情報", "【アダルト】10円動画・ビデオの新着情報", "【アダルト】10円動画・素人の新着情報", "【アダルト】電子書籍・総合の新着情報", "【アダルト】電子書籍・コミックの新着情報", "【アダルト】電子書籍・写真集の新着情報", "【アダルト】電子書籍・小説の新着情報", "【アダルト】電子書籍・雑誌の新着情報", "【アダルト】同人・総合の新着情報", "【アダルト】同人・コミックの新着情報", "【アダルト】同人・CGの新着情報", "【アダルト】同人・ゲームの新着情報", "【アダルト】同人・ボイスの新着情報", "【アダルト】DVDレンタルの新着情報(月額レンタル)", "【アダルト】DVDレンタルの新着情報(単品レンタル)"})
        Me.ComboBox17.Location = New System.Drawing.Point(21, 41)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(253, 20)
        Me.ComboBox17.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "取得情報"
        '
        'WebBrowser_3
        '
        Me.WebBrowser_3.Location = New System.Drawing.Point(570, 28)
        Me.WebBrowser_3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_3.Name = "WebBrowser_3"
        Me.WebBrowser_3.ScriptErrorsSuppressed = True
        Me.WebBrowser_3.Size = New System.Drawing.Size(378, 443)
        Me.WebBrowser_3.TabIndex = 1
        Me.WebBrowser_3.Visible = False
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView7.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowTemplate.Height = 21
        Me.DataGridView7.Size = New System.Drawing.Size(968, 428)
        Me.DataGridView7.TabIndex = 2
        '
        'SplitContainer13
        '
        Me.SplitContainer13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer13.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer13.Name = "SplitContainer13"
        Me.SplitContainer13.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer13.Panel1
        '
        Me.SplitContainer13.Panel1.Controls.Add(Me.GroupBox13)
        '
        'SplitContainer13.Panel2
        '
        Me.SplitContainer13.Panel2.Controls.Add(Me.DataGridView8)
        Me.SplitContainer13.Panel2.Controls.Add(Me.ToolStrip8)
        Me.SplitContainer13.Size = New System.Drawing.Size(970, 527)
        Me.SplitContainer13.SplitterDistance = 90
        Me.SplitContainer13.TabIndex = 1
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ComboBox18)
        Me.GroupBox13.Controls.Add(Me.Label23)
        Me.GroupBox13.Controls.Add(Me.Button8)
        Me.GroupBox13.Controls.Add(Me.ComboBox19)
        Me.GroupBox13.Controls.Add(Me.Label24)
        Me.GroupBox13.Controls.Add(Me.ComboBox20)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.ComboBox21)
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.TextBox5)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(782, 78)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "検索エリア"
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)", "商品画像(大)"})
        Me.ComboBox18.Location = New System.Drawing.Point(223, 40)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(94, 20)
        Me.ComboBox18.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(222, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 12)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "商品イメージサイズ"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(720, 38)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(44, 23)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "検索"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"", "売れている順番", "価格の安い順番", "価格の高い順番", "タイトル順(AからZへ)", "タイトル順(ZからAへ)"})
        Me.ComboBox19.Location = New System.Drawing.Point(469, 40)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(133, 20)
        Me.ComboBox19.TabIndex = 4
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(468, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 12)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "表示順序"
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"", "全て", "本(和書)", "洋書", "エレクトロニクス", "ホーム＆キッチン", "ミュージック", "曲名", "クラシック音楽", "DVD", "VHS", "ビデオ", "ソフトウェア", "ゲーム", "おもちゃ", "ホビー", "スポーツ＆アウトドア", "ヘルス＆ビューティー", "時計", "ベビー＆マタニティ", "アパレル"})
        Me.ComboBox20.Location = New System.Drawing.Point(330, 40)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(126, 20)
        Me.ComboBox20.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(329, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 12)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "商品カテゴリー"
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"", "新品", "全ての商品", "中古", "収集品", "修理品"})
        Me.ComboBox21.Location = New System.Drawing.Point(615, 40)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(95, 20)
        Me.ComboBox21.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(614, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 12)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "商品の状態"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(19, 41)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(190, 19)
        Me.TextBox5.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(19, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 12)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "検索キーワード"
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView8.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.RowTemplate.Height = 21
        Me.DataGridView8.Size = New System.Drawing.Size(968, 406)
        Me.DataGridView8.TabIndex = 1
        '
        'ToolStrip8
        '
        Me.ToolStrip8.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel10, Me.ToolStripLabel12, Me.ToolStripSeparator13, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripTextBox2, Me.ToolStripLabel14, Me.ToolStripLabel15, Me.ToolStripLabel16, Me.ToolStripButton6})
        Me.ToolStrip8.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip8.Name = "ToolStrip8"
        Me.ToolStrip8.Size = New System.Drawing.Size(968, 25)
        Me.ToolStrip8.TabIndex = 0
        Me.ToolStrip8.Text = "ToolStrip8"
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel10.Text = "商品数："
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel12.Text = "0"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.ToolTipText = "戻る"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "進む"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripTextBox2.Text = "1"
        Me.ToolStripTextBox2.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStripLabel14
        '
        Me.ToolStripLabel14.Name = "ToolStripLabel14"
        Me.ToolStripLabel14.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel14.Text = "/"
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel15.Text = "1"
        '
        'ToolStripLabel16
        '
        Me.ToolStripLabel16.Name = "ToolStripLabel16"
        Me.ToolStripLabel16.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel16.Text = "ページ目"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "指定ページへ移動"
        '
        'SplitContainer14
        '
        Me.SplitContainer14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer14.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer14.Name = "SplitContainer14"
        Me.SplitContainer14.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer14.Panel1
        '
        Me.SplitContainer14.Panel1.Controls.Add(Me.GroupBox14)
        '
        'SplitContainer14.Panel2
        '
        Me.SplitContainer14.Panel2.Controls.Add(Me.DataGridView9)
        Me.SplitContainer14.Panel2.Controls.Add(Me.ToolStrip9)
        Me.SplitContainer14.Size = New System.Drawing.Size(970, 527)
        Me.SplitContainer14.SplitterDistance = 90
        Me.SplitContainer14.TabIndex = 1
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBox22)
        Me.GroupBox14.Controls.Add(Me.Label28)
        Me.GroupBox14.Controls.Add(Me.Button9)
        Me.GroupBox14.Controls.Add(Me.ComboBox23)
        Me.GroupBox14.Controls.Add(Me.Label29)
        Me.GroupBox14.Controls.Add(Me.ComboBox24)
        Me.GroupBox14.Controls.Add(Me.Label30)
        Me.GroupBox14.Controls.Add(Me.ComboBox25)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.TextBox6)
        Me.GroupBox14.Controls.Add(Me.Label32)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(782, 78)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "検索エリア"
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"", "商品画像(小)", "商品画像(中)", "商品画像(大)"})
        Me.ComboBox22.Location = New System.Drawing.Point(223, 40)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(94, 20)
        Me.ComboBox22.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(222, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 12)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "商品イメージサイズ"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(720, 38)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(44, 23)
        Me.Button9.TabIndex = 6
        Me.Button9.Text = "検索"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"", "売れている順番", "価格の安い順番", "価格の高い順番", "タイトル順(AからZへ)", "タイトル順(ZからAへ)"})
        Me.ComboBox23.Location = New System.Drawing.Point(469, 40)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(133, 20)
        Me.ComboBox23.TabIndex = 4
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(468, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 12)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "表示順序"
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"", "全て", "本(和書)", "洋書", "エレクトロニクス", "ホーム＆キッチン", "ミュージック", "曲名", "クラシック音楽", "DVD", "VHS", "ビデオ", "ソフトウェア", "ゲーム", "おもちゃ", "ホビー", "スポーツ＆アウトドア", "ヘルス＆ビューティー", "時計", "ベビー＆マタニティ", "アパレル"})
        Me.ComboBox24.Location = New System.Drawing.Point(330, 40)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(126, 20)
        Me.ComboBox24.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(329, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(73, 12)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "商品カテゴリー"
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"", "新品", "全ての商品", "中古", "収集品", "修理品"})
        Me.ComboBox25.Location = New System.Drawing.Point(615, 40)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(95, 20)
        Me.ComboBox25.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(614, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 12)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "商品の状態"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(19, 41)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(190, 19)
        Me.TextBox6.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(19, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 12)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "検索キーワード"
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AllowUserToDeleteRows = False
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView9.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.RowTemplate.Height = 21
        Me.DataGridView9.Size = New System.Drawing.Size(968, 406)
        Me.DataGridView9.TabIndex = 1
        '
        'ToolStrip9
        '
        Me.ToolStrip9.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel17, Me.ToolStripLabel18, Me.ToolStripSeparator14, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripTextBox3, Me.ToolStripLabel19, Me.ToolStripLabel20, Me.ToolStripLabel21, Me.ToolStripButton9})
        Me.ToolStrip9.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip9.Name = "ToolStrip9"
        Me.ToolStrip9.Size = New System.Drawing.Size(968, 25)
        Me.ToolStrip9.TabIndex = 0
        Me.ToolStrip9.Text = "ToolStrip9"
        '
        'ToolStripLabel17
        '
        Me.ToolStripLabel17.Name = "ToolStripLabel17"
        Me.ToolStripLabel17.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel17.Text = "商品数："
        '
        'ToolStripLabel18
        '
        Me.ToolStripLabel18.Name = "ToolStripLabel18"
        Me.ToolStripLabel18.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel18.Text = "0"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.ToolTipText = "戻る"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "進む"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripTextBox3.Text = "1"
        Me.ToolStripTextBox3.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStripLabel19
        '
        Me.ToolStripLabel19.Name = "ToolStripLabel19"
        Me.ToolStripLabel19.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel19.Text = "/"
        '
        'ToolStripLabel20
        '
        Me.ToolStripLabel20.Name = "ToolStripLabel20"
        Me.ToolStripLabel20.Size = New System.Drawing.Size(15, 22)
        Me.ToolStripLabel20.Text = "1"
        '
        'ToolStripLabel21
        '
        Me.ToolStripLabel21.Name = "ToolStripLabel21"
        Me.ToolStripLabel21.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel21.Text = "ページ目"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "指定ページへ移動"
        '
        'frmSeachAffiliate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 663)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip14)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSeachAffiliate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "アフィリエイト商品検索"
        Me.TabControl1.ResumeLayout(False)
        Me.tabRakutenPage.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.Panel2.PerformLayout()
        Me.SplitContainer4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.dgvRakutenSearchResultArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        Me.tabRakutenRankingPage.ResumeLayout(False)
        Me.SplitContainer16.Panel1.ResumeLayout(False)
        Me.SplitContainer16.Panel1.PerformLayout()
        Me.SplitContainer16.Panel2.ResumeLayout(False)
        Me.SplitContainer16.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.dgvRakutenRankingSearchResultArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAmazonPage.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvAmazonSearchResultArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.TabDennouPage.ResumeLayout(False)
        Me.SplitContainer15.Panel1.ResumeLayout(False)
        Me.SplitContainer15.Panel2.ResumeLayout(False)
        Me.SplitContainer15.Panel2.PerformLayout()
        Me.SplitContainer15.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.dgvDennouSearchResultArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip10.ResumeLayout(False)
        Me.ToolStrip10.PerformLayout()
        Me.tabAffiliateAsp.ResumeLayout(False)
        Me.tabAffiliateAsp.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        Me.SplitContainer9.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip14.ResumeLayout(False)
        Me.ToolStrip14.PerformLayout()
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        Me.SplitContainer10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer11.Panel1.ResumeLayout(False)
        Me.SplitContainer11.Panel2.ResumeLayout(False)
        Me.SplitContainer11.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer13.Panel1.ResumeLayout(False)
        Me.SplitContainer13.Panel2.ResumeLayout(False)
        Me.SplitContainer13.Panel2.PerformLayout()
        Me.SplitContainer13.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip8.ResumeLayout(False)
        Me.ToolStrip8.PerformLayout()
        Me.SplitContainer14.Panel1.ResumeLayout(False)
        Me.SplitContainer14.Panel2.ResumeLayout(False)
        Me.SplitContainer14.Panel2.PerformLayout()
        Me.SplitContainer14.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip9.ResumeLayout(False)
        Me.ToolStrip9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
