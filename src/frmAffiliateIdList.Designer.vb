<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAffiliateIdList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAffiliateIdList))
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExcute = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtMoshimoLoginPW = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtMoshimoLoginID = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMoba8LoginPW = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMoba8LoginID = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtPocketAffiliateLoginPW = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPocketAffiliateLoginID = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtSmartCLoginPW = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSmartCLoginID = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtMobiOneLoginPW = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMobiOneLoginID = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtMobiriLoginPW = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMobiriLoginID = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtInfotopLoginPW = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtInfotopLoginID = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtTakaraBuneLoginPW = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTakaraBuneLoginID = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtAmazonSecretAccessKey = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtAmazonAccessKey = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtAmazonAffiliateID = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtDennouAccessCode = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.txtRakutenAffiliateID = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtRakutenDeveloperID = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.txtLmoLoginPW = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtLmoLoginID = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(892, 545)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 61
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExcute
        '
        Me.btnExcute.Location = New System.Drawing.Point(811, 545)
        Me.btnExcute.Name = "btnExcute"
        Me.btnExcute.Size = New System.Drawing.Size(75, 23)
        Me.btnExcute.TabIndex = 60
        Me.btnExcute.Text = "登録"
        Me.btnExcute.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtMoshimoLoginPW)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.txtMoshimoLoginID)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox8.TabIndex = 15
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "もしもドロップシッピング"
        '
        'txtMoshimoLoginPW
        '
        Me.txtMoshimoLoginPW.Location = New System.Drawing.Point(8, 78)
        Me.txtMoshimoLoginPW.Name = "txtMoshimoLoginPW"
        Me.txtMoshimoLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtMoshimoLoginPW.TabIndex = 19
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(193, 12)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "もしもドロップシッピングログインパスワード"
        '
        'txtMoshimoLoginID
        '
        Me.txtMoshimoLoginID.Location = New System.Drawing.Point(8, 35)
        Me.txtMoshimoLoginID.Name = "txtMoshimoLoginID"
        Me.txtMoshimoLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtMoshimoLoginID.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(157, 12)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "もしもドロップシッピングログインID"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMoba8LoginPW)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtMoba8LoginID)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 296)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Moba8"
        '
        'txtMoba8LoginPW
        '
        Me.txtMoba8LoginPW.Location = New System.Drawing.Point(8, 78)
        Me.txtMoba8LoginPW.Name = "txtMoba8LoginPW"
        Me.txtMoba8LoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtMoba8LoginPW.TabIndex = 34
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 12)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Moba8ログインパスワード"
        '
        'txtMoba8LoginID
        '
        Me.txtMoba8LoginID.Location = New System.Drawing.Point(8, 38)
        Me.txtMoba8LoginID.Name = "txtMoba8LoginID"
        Me.txtMoba8LoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtMoba8LoginID.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 12)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Moba8ログインID"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtPocketAffiliateLoginPW)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtPocketAffiliateLoginID)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 420)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ポケットアフィリエイト"
        '
        'txtPocketAffiliateLoginPW
        '
        Me.txtPocketAffiliateLoginPW.Location = New System.Drawing.Point(8, 78)
        Me.txtPocketAffiliateLoginPW.Name = "txtPocketAffiliateLoginPW"
        Me.txtPocketAffiliateLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtPocketAffiliateLoginPW.TabIndex = 49
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 12)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "ポケットアフィリエイトログインパスワード"
        '
        'txtPocketAffiliateLoginID
        '
        Me.txtPocketAffiliateLoginID.Location = New System.Drawing.Point(8, 35)
        Me.txtPocketAffiliateLoginID.Name = "txtPocketAffiliateLoginID"
        Me.txtPocketAffiliateLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtPocketAffiliateLoginID.TabIndex = 47
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 12)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "ポケットアフィリエイトログインID"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSmartCLoginPW)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtSmartCLoginID)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(658, 296)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox3.TabIndex = 40
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Smart－C"
        '
        'txtSmartCLoginPW
        '
        Me.txtSmartCLoginPW.Location = New System.Drawing.Point(7, 78)
        Me.txtSmartCLoginPW.Name = "txtSmartCLoginPW"
        Me.txtSmartCLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtSmartCLoginPW.TabIndex = 44
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 12)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Smart-Cログインパスワード"
        '
        'txtSmartCLoginID
        '
        Me.txtSmartCLoginID.Location = New System.Drawing.Point(8, 35)
        Me.txtSmartCLoginID.Name = "txtSmartCLoginID"
        Me.txtSmartCLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtSmartCLoginID.TabIndex = 42
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 12)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Smart-CログインID"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtMobiOneLoginPW)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.txtMobiOneLoginID)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Location = New System.Drawing.Point(658, 420)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox4.TabIndex = 55
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "モビOne"
        '
        'txtMobiOneLoginPW
        '
        Me.txtMobiOneLoginPW.Location = New System.Drawing.Point(8, 78)
        Me.txtMobiOneLoginPW.Name = "txtMobiOneLoginPW"
        Me.txtMobiOneLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtMobiOneLoginPW.TabIndex = 59
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 12)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "モビOneログインパスワード"
        '
        'txtMobiOneLoginID
        '
        Me.txtMobiOneLoginID.Location = New System.Drawing.Point(8, 35)
        Me.txtMobiOneLoginID.Name = "txtMobiOneLoginID"
        Me.txtMobiOneLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtMobiOneLoginID.TabIndex = 57
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 12)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "モビOneログインID"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtMobiriLoginPW)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.txtMobiriLoginID)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Location = New System.Drawing.Point(335, 296)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "モブリ"
        '
        'txtMobiriLoginPW
        '
        Me.txtMobiriLoginPW.Location = New System.Drawing.Point(8, 78)
        Me.txtMobiriLoginPW.Name = "txtMobiriLoginPW"
        Me.txtMobiriLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtMobiriLoginPW.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 12)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "モブリログインパスワード"
        '
        'txtMobiriLoginID
        '
        Me.txtMobiriLoginID.Location = New System.Drawing.Point(8, 35)
        Me.txtMobiriLoginID.Name = "txtMobiriLoginID"
        Me.txtMobiriLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtMobiriLoginID.TabIndex = 37
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "モブリログインID"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtInfotopLoginPW)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.txtInfotopLoginID)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Location = New System.Drawing.Point(658, 174)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "インフォトップモバイル"
        '
        'txtInfotopLoginPW
        '
        Me.txtInfotopLoginPW.Location = New System.Drawing.Point(8, 77)
        Me.txtInfotopLoginPW.Name = "txtInfotopLoginPW"
        Me.txtInfotopLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtInfotopLoginPW.TabIndex = 24
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 12)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "インフォトップモバイルログインパスワード"
        '
        'txtInfotopLoginID
        '
        Me.txtInfotopLoginID.Location = New System.Drawing.Point(8, 37)
        Me.txtInfotopLoginID.Name = "txtInfotopLoginID"
        Me.txtInfotopLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtInfotopLoginID.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(148, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "インフォトップモバイルログインID"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtTakaraBuneLoginPW)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.txtTakaraBuneLoginID)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Location = New System.Drawing.Point(335, 420)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox7.TabIndex = 50
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "宝船.net"
        '
        'txtTakaraBuneLoginPW
        '
        Me.txtTakaraBuneLoginPW.Location = New System.Drawing.Point(8, 78)
        Me.txtTakaraBuneLoginPW.Name = "txtTakaraBuneLoginPW"
        Me.txtTakaraBuneLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtTakaraBuneLoginPW.TabIndex = 54
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 63)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 12)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "宝船.netログインパスワード"
        '
        'txtTakaraBuneLoginID
        '
        Me.txtTakaraBuneLoginID.Location = New System.Drawing.Point(8, 35)
        Me.txtTakaraBuneLoginID.Name = "txtTakaraBuneLoginID"
        Me.txtTakaraBuneLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtTakaraBuneLoginID.TabIndex = 52
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 12)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "宝船.netログインID"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtAmazonSecretAccessKey)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.txtAmazonAccessKey)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.txtAmazonAffiliateID)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Location = New System.Drawing.Point(11, 11)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(313, 151)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Amazonアフィリエイト"
        '
        'txtAmazonSecretAccessKey
        '
        Me.txtAmazonSecretAccessKey.Location = New System.Drawing.Point(8, 118)
        Me.txtAmazonSecretAccessKey.Name = "txtAmazonSecretAccessKey"
        Me.txtAmazonSecretAccessKey.Size = New System.Drawing.Size(295, 19)
        Me.txtAmazonSecretAccessKey.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 103)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(153, 12)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Amazonシークレットアクセスキー"
        '
        'txtAmazonAccessKey
        '
        Me.txtAmazonAccessKey.Location = New System.Drawing.Point(8, 76)
        Me.txtAmazonAccessKey.Name = "txtAmazonAccessKey"
        Me.txtAmazonAccessKey.Size = New System.Drawing.Size(295, 19)
        Me.txtAmazonAccessKey.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(101, 12)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Amazonアクセスキー"
        '
        'txtAmazonAffiliateID
        '
        Me.txtAmazonAffiliateID.Location = New System.Drawing.Point(8, 36)
        Me.txtAmazonAffiliateID.Name = "txtAmazonAffiliateID"
        Me.txtAmazonAffiliateID.Size = New System.Drawing.Size(295, 19)
        Me.txtAmazonAffiliateID.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 12)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "AmazonトラッキングID"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtDennouAccessCode)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Location = New System.Drawing.Point(658, 12)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(313, 150)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "電脳卸アフィリエイト"
        '
        'txtDennouAccessCode
        '
        Me.txtDennouAccessCode.Location = New System.Drawing.Point(8, 37)
        Me.txtDennouAccessCode.Name = "txtDennouAccessCode"
        Me.txtDennouAccessCode.Size = New System.Drawing.Size(295, 19)
        Me.txtDennouAccessCode.TabIndex = 14
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 12)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "電脳卸アクセスコード"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtRakutenAffiliateID)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.txtRakutenDeveloperID)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Location = New System.Drawing.Point(335, 11)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(313, 151)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "楽天アフィリエイト"
        '
        'txtRakutenAffiliateID
        '
        Me.txtRakutenAffiliateID.Location = New System.Drawing.Point(8, 76)
        Me.txtRakutenAffiliateID.Name = "txtRakutenAffiliateID"
        Me.txtRakutenAffiliateID.Size = New System.Drawing.Size(295, 19)
        Me.txtRakutenAffiliateID.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 12)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "楽天アフィリエイトID"
        '
        'txtRakutenDeveloperID
        '
        Me.txtRakutenDeveloperID.Location = New System.Drawing.Point(8, 35)
        Me.txtRakutenDeveloperID.Name = "txtRakutenDeveloperID"
        Me.txtRakutenDeveloperID.Size = New System.Drawing.Size(295, 19)
        Me.txtRakutenDeveloperID.TabIndex = 9
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 12)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "楽天デベロッパーID"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtLmoLoginPW)
        Me.GroupBox12.Controls.Add(Me.Label23)
        Me.GroupBox12.Controls.Add(Me.txtLmoLoginID)
        Me.GroupBox12.Controls.Add(Me.Label24)
        Me.GroupBox12.Location = New System.Drawing.Point(335, 174)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(313, 109)
        Me.GroupBox12.TabIndex = 25
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "エルモ"
        Me.GroupBox12.Visible = False
        '
        'txtLmoLoginPW
        '
        Me.txtLmoLoginPW.Location = New System.Drawing.Point(8, 77)
        Me.txtLmoLoginPW.Name = "txtLmoLoginPW"
        Me.txtLmoLoginPW.Size = New System.Drawing.Size(295, 19)
        Me.txtLmoLoginPW.TabIndex = 29
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 62)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(116, 12)
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "エルモログインパスワード"
        '
        'txtLmoLoginID
        '
        Me.txtLmoLoginID.Location = New System.Drawing.Point(8, 37)
        Me.txtLmoLoginID.Name = "txtLmoLoginID"
        Me.txtLmoLoginID.Size = New System.Drawing.Size(295, 19)
        Me.txtLmoLoginID.TabIndex = 27
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 12)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "エルモログインID"
        '
        'frmAffiliateIdList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(983, 580)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnExcute)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAffiliateIdList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "各種アフィリエイトID編集"
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExcute As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoshimoLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMoshimoLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMoba8LoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMoba8LoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPocketAffiliateLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPocketAffiliateLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSmartCLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSmartCLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMobiOneLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMobiOneLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMobiriLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMobiriLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtInfotopLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtInfotopLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTakaraBuneLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTakaraBuneLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAmazonSecretAccessKey As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtAmazonAccessKey As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAmazonAffiliateID As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDennouAccessCode As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRakutenAffiliateID As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtRakutenDeveloperID As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLmoLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtLmoLoginID As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
