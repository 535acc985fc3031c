<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSeachAffiliate
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' tabRakutenRankingPage's filter controls are combo boxes only: image size, age, genre, sex
    ''' and link tag. It has no keyword TextBox and no ToolStrip with page buttons.
    ''' </summary>
    Friend WithEvents tabRakutenRankingPage As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer16 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRakutenRankingProductImageSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btnRakutenRankingSearchStart As System.Windows.Forms.Button
    ''' <summary>
    ''' cmbRakutenRankingAge and cmbRakutenRankingSex start with SelectedIndex -1 unless items are
    ''' selected. Code reading them before a choice receives Nothing from SelectedItem.
    ''' </summary>
    Friend WithEvents cmbRakutenRankingAge As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmbRakutenRankingProductGenreId As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents dgvRakutenRankingSearchResultArea As System.Windows.Forms.DataGridView
    Friend WithEvents cmbRakutenRankingSex As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' tsbClose is a ToolStripButton. Its Click event goes only to handlers bound through Handles
    ''' or AddHandler.
    ''' </summary>
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabAffiliateAsp As System.Windows.Forms.TabPage
    ''' <summary>
    ''' wbAffiliate is a WebBrowser instance apart from WebBrowser_1, WebBrowser_2 and WebBrowser_3.
    ''' Its navigation history and loaded document are its own.
    ''' </summary>
    Friend WithEvents wbAffiliate As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' WebBrowser.GoBack and GoForward return False and do nothing when the history has no entry in
    ''' that direction. CanGoBack and CanGoForward report this beforehand.
    ''' </summary>
    Friend WithEvents tsbGoBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGoForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' WebBrowser.Stop halts a pending navigation and any dynamic page elements. A stopped load may
    ''' not reach the point where DocumentCompleted is raised.
    ''' </summary>
    Friend WithEvents tsbReadStop As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' tsbSetAffiliateID and tsbSetAffiliateID2 are two distinct ToolStripButtons. A handler bound
    ''' to one does not run when the other is clicked.
    ''' </summary>
    Friend WithEvents tsbSetAffiliateID As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A ToolStripSplitButton raises ButtonClick when its main face is clicked. Choosing an entry
    ''' from its drop-down raises DropDownItemClicked and the item's own Click event instead.
    ''' </summary>
    Friend WithEvents tssbMoveASP As System.Windows.Forms.ToolStripSplitButton
    ''' <summary>
    ''' 審査なしToolStripMenuItem and 審査ありToolStripMenuItem are ordinary ToolStripMenuItem fields. Their
    ''' non-ASCII identifiers must be written exactly in any Handles clause or reference.
    ''' </summary>
    Friend WithEvents 審査なしToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDropshipping As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiInfotopMobile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 審査ありToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiMoba8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPocketAffiliate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSmartC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiMobiOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiMobiri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiTakarabune As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' tslBrowserStatus is a ToolStripLabel, so any status it shows is text set from code. The user
    ''' cannot type into it.
    ''' </summary>
    Friend WithEvents tslBrowserStatus As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbSetAffiliateID2 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The four link-tag combo boxes, cmbRakutenLinkTag, cmbRakutenRankingLinkTag, cmbAmazonLinkTag
    ''' and cmbDennouLinkTag, are one for each named search area. Each keeps its own selection.
    ''' </summary>
    Friend WithEvents cmbRakutenLinkTag As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbRakutenRankingLinkTag As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmbAmazonLinkTag As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cmbDennouLinkTag As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' tsmiLmo is another ToolStripMenuItem, declared after the link-tag fields. Its place in the
    ''' declaration order says nothing about where it appears in a menu.
    ''' </summary>
    Friend WithEvents tsmiLmo As System.Windows.Forms.ToolStripMenuItem

#Region "YoutubeProperty"
    ''' <summary>
    ''' System.Drawing.Image implements IDisposable. Each Image field here holds an object with
    ''' unmanaged resources, and replacing the reference leaves the old object to whoever disposes
    ''' it.
    ''' </summary>
    Private pr_imgYouTubeThumbnail As System.Drawing.Image
    ''' <summary>
    ''' The String fields in these regions start as Nothing, not "". Concatenating them with &amp;
    ''' treats Nothing as empty, but calling a member such as Length on an unset one throws.
    ''' </summary>
    Private pr_strYoutubeTitle As String
    Private pr_strYoutubeComment As String
    Private pr_strYoutubeContenUrl As String
    Private pr_strYoutubeTeropText As String
    Private pr_strYoutubeTeropUrl As String
    ''' <summary>
    ''' The font size, style, colors and tag for the terop are all kept as String. Numeric or color
    ''' use requires converting them, and that conversion can fail.
    ''' </summary>
    Private pr_strYoutubeTeropFontSize As String
    Private pr_strYoutubeTeropFontStyle As String
    Private pr_strYoutubeTeropShowStyle As String
    Private pr_strYoutubeTeropBackColor As String
    Private pr_strYoutubeTeropTextColor As String
    Private pr_strYoutubeTeropTag As String
#End Region

#Region "AMAZON_Property"
    Private pr_imgAmazonProductImage As System.Drawing.Image
    Private pr_strAmazonTitle As String
    ''' <summary>
    ''' Both Amazon prices are held as text. Comparing them as strings orders character by
    ''' character, so "980" sorts after "1200".
    ''' </summary>
    Private pr_strAmazonNewPrice As String
    Private pr_strAmazonOldPrice As String
    Private pr_strAmazonProductLinkUrl As String
    ''' <summary>
    ''' Product and page counts are Strings, not numbers. Arithmetic such as stepping a page
    ''' requires converting them first.
    ''' </summary>
    Private pr_strAmazonProductsCount As String
    Private pr_strAmazonPageCount As String
    ''' <summary>
    ''' The field keeps the name pr_strAmazonZaiko and holds text like the other Amazon fields.
    ''' </summary>
    Private pr_strAmazonZaiko As String
    ''' <summary>
    ''' Each shop area has its own HtmlTag String field: Amazon, Rakuten, ranking and Dennou. A
    ''' value set in one leaves the others untouched.
    ''' </summary>
    Private pr_strAmazonHtmlTag As String
#End Region

#Region "Rakuten_Property"
    Private pr_imgRakutenProductImage As System.Drawing.Image
    Private pr_strRakutenTitle As String
    Private pr_strRakutenSubject As String
    Private pr_strRakutenProductLinkUrl As String
    ''' <summary>
    ''' pr_strRakutenPrice and pr_strRakutenAffiliateRate are Strings. Any rate-times-price figure
    ''' needs both converted, and an unset or non-numeric value makes that conversion fail.
    ''' </summary>
    Private pr_strRakutenPrice As String
    Private pr_strRakutenAffiliateRate As String
    Private pr_strRakutenProductsCount As String
    Private pr_strRakutenHtmlTag As String
#End Region

#Region "RakutenRanking_Property"
    Private pr_imgRakutenRankingProductImage As System.Drawing.Image
    ''' <summary>
    ''' The rank is a String. Ordering by it as text puts "10" before "9", so numeric order requires
    ''' converting each rank first.
    ''' </summary>
    Private pr_strRakutenRankingRank As String
    Private pr_strRakutenRankingTitle As String
    Private pr_strRakutenRankingSubject As String
    Private pr_strRakutenRankingProductLinkUrl As String
    Private pr_strRakutenRankingPrice As String
    Private pr_strRakutenRankingAffiliateRate As String
    Private pr_strRakutenRankingProductsCount As String
    Private pr_strRakutenRankingHtmlTag As String
#End Region

#Region "Dennnou_Property"
    ''' <summary>
    ''' The Dennou fields mirror the Rakuten ones and add pr_strDennouSendState and
    ''' pr_strDennouBuyState. Like the rest, they start as Nothing until assigned.
    ''' </summary>
    Private pr_imgDennouProductImage As System.Drawing.Image
    Private pr_strDennouTitle As String
    Private pr_strDennouSubject As String
    Private pr_strDennouProductLinkUrl As String
    Private pr_strDennouPrice As String
    Private pr_strDennouProductsCount As String
    Private pr_strDennouSendState As String
    Private pr_strDennouBuyState As String

    ''' <summary>
    ''' pr_strDennouHtmlTag starts as Nothing like the other tag fields. Code that builds on it with
    ''' &amp; sees it as empty until set.
    ''' </summary>
    Private pr_strDennouHtmlTag As String
#End Region

    ''' <summary>
    ''' A Boolean field starts as False. Until code sets it True, any check of it reads False,
    ''' including before wbAffiliate has loaded anything.
    ''' </summary>
    Private pr_bolDocumentCompletedAffiliateBrowser As Boolean  'Browser読込完了まち用
End Class
