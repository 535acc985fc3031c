
''' <summary>The main window's jobs, each run from its command as a user would.</summary>
Public Class MainWindowTests

    ''' <summary>
    ''' ModalDriver.Run takes the click that opens a dialog and a callback that fills in the form
    ''' that appears. Here the new-page dialog's title and background colour must both reach the
    ''' generated HTML.
    ''' </summary>
    <Fact>
    Public Sub NewPageIsBuiltIntoTheSourceAndTheEditor()
        UseNewDataFolder()
        Dim main = StartMain()
        ' The source box opens at its designed width: narrower, Mono's word wrap fails to paint a pasted tag.
        Assert.Equal(488, main.rtbHtmlTag.Width)
        ModalDriver.Run(Sub() main.tsbNewPage.PerformClick(),
            Sub(f)
                Dim page = CType(f, frmSettingNewPage)
                page.txtSiteTitle.Text = "テスト"
                page.txtBgColor.Text = "#FF0000"
                page.btnMake.PerformClick()
            End Sub)
        Assert.Contains("<title>テスト</title>", main.rtbHtmlTag.Text)
        Assert.Contains("<body bgcolor=""#FF0000"">", main.rtbHtmlTag.Text)
        ' The editor must hold exactly the source text, so building the page has to copy the
        ' source box into the editor as well as fill it in.
        Assert.Equal(main.rtbHtmlTag.Text, main.AxDHTMLEditer.DocumentHTML)
        main.Close()
    End Sub

    <Fact>
    Public Sub FontHrLinkAndMarqueeTagsArePutAtTheSelection()
        UseNewDataFolder()
        Dim main = StartMain()
        Dim apply = Sub(button As ToolStripButton, fill As Action(Of Form))
                        ' Each dialog starts from the same text. Select(1, 3) starts just after
                        ' "[" and spans the three characters "XYZ", so the brackets show where the
                        ' inserted tag landed relative to the selection.
                        main.rtbHtmlTag.Text = "[XYZ]"
                        main.rtbHtmlTag.Select(1, 3)
                        ModalDriver.Run(Sub() button.PerformClick(), fill)
                    End Sub

        apply(main.tsbFont, Sub(f)
                                Dim font = CType(f, frmSettingFont)
                                font.txtFontColor.Text = "#FF8000"
                                font.cmbFontSize.Text = "5"
                                font.btnSetting.PerformClick()
                            End Sub)
        Assert.Equal("[<font color=""#FF8000"" size=""5"">XYZ</font>]", main.rtbHtmlTag.Text)

        apply(main.tsbHr, Sub(f) CType(f, frmSettingHr).btnSetting.PerformClick())
        ' Unlike the font, link and marquee tags, the rule replaces the selection: "XYZ" is gone
        ' and only "<hr>" plus a line break remains inside the brackets.
        Assert.Equal("[<hr>" & vbCrLf & "]", main.rtbHtmlTag.Text)
        Assert.Equal(main.rtbHtmlTag.Text, main.AxDHTMLEditer.DocumentHTML)

        apply(main.tsbLink, Sub(f)
                                Dim link = CType(f, frmSettingLink)
                                ' The link dialog opens with the selected text already filled in
                                ' as its title, and that text becomes the anchor text.
                                Assert.Equal("XYZ", link.txtLinkTitle.Text)
                                link.txtLinkUrl.Text = "http://a.example/"
                                link.btnExcute.PerformClick()
                            End Sub)
        Assert.Equal("[<a href=""http://a.example/"">XYZ</a>" & vbCrLf & "]", main.rtbHtmlTag.Text)

        apply(main.tsbMarquee, Sub(f)
                                   Dim marquee = CType(f, frmSettingMarquee)
                                   marquee.cmbDirection.Text = "左から右"
                                   marquee.cmbLoopCount.Text = "無制限"
                                   marquee.btnSetting.PerformClick()
                               End Sub)
        ' "左から右" (left to right) becomes direction="right" and "無制限" (unlimited) becomes
        ' loop="-1"; the tag also gains a line break after it, as the link does but the font tag
        ' does not.
        Assert.Equal("[<marquee direction=""right"" loop=""-1"">XYZ</marquee>" & vbCrLf & "]", main.rtbHtmlTag.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub SiteIsAddedEditedAndShownAfterRestartThenItsLinkPasted()
        UseNewDataFolder()
        Dim main = StartMain()
        Dim messages = ModalDriver.Run(Sub() main.tsbSiteAdd.PerformClick(),
            Sub(f)
                Dim site = CType(f, frmSiteData)
                site.cmbSiteService.Text = "khp"
                site.txtLoginId.Text = "id1"
                site.txtLoginPw.Text = "pw1"
                site.txtSiteTitle.Text = "サイト1"
                site.txtSiteUrl.Text = "http://s1.example/"
                site.btnExcute.PerformClick()
            End Sub)
        ' The list holds the message box texts shown during the run, so exactly one completion
        ' message must appear, and no error.
        Assert.Equal({"更新処理が完了しました。"}, messages)

        ' Edit acts on the current row, so the first row is made current before the edit button is
        ' clicked.
        main.dgvSiteList.CurrentCell = main.dgvSiteList(0, 0)
        ModalDriver.Run(Sub() main.tsbSiteEdit.PerformClick(),
            Sub(f)
                Dim site = CType(f, frmSiteData)
                Assert.Equal("サイト1", site.txtSiteTitle.Text)
                site.txtSiteTitle.Text = "サイト2"
                site.btnExcute.PerformClick()
            End Sub)

        ' Restart hands back a new main window, so the old reference must be replaced. Everything
        ' asserted after this point had to survive saving and loading.
        main = Restart(main)
        Assert.Equal(1, main.dgvSiteList.Rows.Count)
        ' The columns run login ID, password, title, service, URL. Only the title changed in the
        ' edit, which also shows the edit updated the row rather than adding a second one.
        Assert.Equal({"id1", "pw1", "サイト2", "khp", "http://s1.example/"},
            RowText(main.dgvSiteList, 0, 5))

        ' Clicking the first cell of the site-link dialog pastes that site as an anchor followed
        ' by "<br>" and a line break.
        ModalDriver.Run(Sub() main.tsbSiteLink.PerformClick(), Sub(f) ClickCell(CType(f, frmSiteLink).dgvSiteList, 0, 0))
        Assert.Equal("<a href=""http://s1.example/"">サイト2</a><br>" & vbCrLf, main.rtbHtmlTag.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub RankingDataIsAddedAndEdited()
        UseNewDataFolder()
        Dim main = StartMain()
        ' The same filler serves both add and edit, so the edit rewrites every field and only the
        ' title differs from the added row.
        Dim fill = Sub(f As Form, title As String)
                       Dim ranking = CType(f, frmRankingSite)
                       ranking.txtRankingId.Text = "rank01"
                       ranking.txtSiteTitle.Text = title
                       ranking.txtSiteUrl.Text = "http://r.example/"
                       ranking.txtSubject.Text = "紹介"
                       ranking.cmbCate.Text = "結婚系"
                       ranking.txtMail.Text = "a@r.example"
                       ranking.txtPw.Text = "pass"
                       ranking.btnExcute.PerformClick()
                   End Sub
        ModalDriver.Run(Sub() main.tsbRankingAdd.PerformClick(), Sub(f) fill(f, "R1"))
        main.dgvRankingData.CurrentCell = main.dgvRankingData(0, 0)
        ModalDriver.Run(Sub() main.tsbRankingEdit.PerformClick(),
            Sub(f)
                Assert.Equal("R1", CType(f, frmRankingSite).txtSiteTitle.Text)
                fill(f, "R2")
            End Sub)

        main = Restart(main)
        ' The first column shows "-", a value no field of the dialog sets.
        Assert.Equal({"-", "rank01", "R2", "http://r.example/", "紹介", "結婚系", "a@r.example", "pass"},
            RowText(main.dgvRankingData, 0, 8))
        main.Close()
    End Sub

    <Fact>
    Public Sub RankingTagAndKhpLoginInfoTypedAreSavedOnCloseAndTheTagPastedAfterRestart()
        UseNewDataFolder()
        Dim main = StartMain()
        ' The rows are typed straight into the grids with no save button. Only closing the window
        ' can write them out, which the restart below relies on.
        TypeNewRows(main.dgvRankingTag, "<a href=""http://rank.example/"">rank</a>", "TAG-2")
        TypeNewRows(main.dgvMakeLoginInfo, "khpuser")

        main = Restart(main)
        ' A row typed after one reload must be appended to the two loaded rows, not replace them;
        ' the second restart saves all three.
        TypeNewRows(main.dgvRankingTag, "TAG-3")
        main = Restart(main)
        ' The helper reads each child of the saved file's root element in document order, so the
        ' expected arrays check both content and order.
        Dim saved = Function(file As String) XDocument.Load(file).Root.Elements().Select(Function(x) x.Value)
        Assert.Equal({"<a href=""http://rank.example/"">rank</a>", "TAG-2", "TAG-3"}, saved(pb_strRankingTagXmlDataPath))
        Assert.Equal({"khpuser"}, saved(pb_strMakeLoginInfoXmlDataPath))
        ModalDriver.Run(Sub() main.tsbRankingTag.PerformClick(),
            Sub(f)
                Dim tags = CType(f, frmPasteRankingTag).dgvRankingTag
                Assert.Equal(3, tags.RowCount)
                ClickCell(tags, 0, 0)
            End Sub)
        Assert.Equal("<a href=""http://rank.example/"">rank</a><br>" & vbCrLf, main.rtbHtmlTag.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub WaitTimeIsSavedAndShownAfterRestart()
        UseNewDataFolder()
        Dim main = StartMain()
        ModalDriver.Run(Sub() main.tsmiWaitTimeOut.PerformClick(),
            Sub(f)
                Dim wait = CType(f, frmWaitTimeOut)
                Assert.Equal("30", wait.cmbWaitTime.Text)
                wait.cmbWaitTime.Text = "60"
                wait.btnExcute.PerformClick()
            End Sub)

        ' The shared wait time is zeroed before restarting, so the "60" shown afterwards can only
        ' come from the saved setting, not from a value left over by the first window.
        pb_intWaitTimeOut = 0
        main = Restart(main)
        Dim shown As String = Nothing
        ModalDriver.Run(Sub() main.tsmiWaitTimeOut.PerformClick(), Sub(f) shown = CType(f, frmWaitTimeOut).cmbWaitTime.Text)
        Assert.Equal("60", shown)
        main.Close()
    End Sub

    <Fact>
    Public Sub PageSavedFromTheEditorIsLoadedBackByTheManualsTemplateLoad()
        Dim root = UseNewDataFolder()
        Dim file = Path.Combine(pb_strTemplateFolderPath, "page.html")
        Dim main = StartMain()
        main.rtbHtmlTag.Text = "<html>ページ</html>"
        ModalDriver.Run(Sub() main.tsbSave.PerformClick(), Sub(f) AnswerFileDialog(f, file))
        Assert.True(IO.File.Exists(file))

        ' The source is cleared and another tab selected first, so the asserts below prove that
        ' the load filled the source and switched to the editor tab.
        main.rtbHtmlTag.Text = ""
        main.TabControl1.SelectedTab = main.tabSiteList
        ModalDriver.Run(Sub() main.tsmiManual.PerformClick(),
            Sub(f)
                ' The callback runs for the help form and then for the file dialog that the help
                ' form's load button opens, so it answers each by type.
                If TypeOf f Is frmHelp Then
                    CType(f, frmHelp).btnLoadTemplateToEditer.PerformClick()
                Else
                    AnswerFileDialog(f, file)
                End If
            End Sub)
        Assert.Equal("<html>ページ</html>", main.rtbHtmlTag.Text)
        Assert.Equal(main.rtbHtmlTag.Text, main.AxDHTMLEditer.DocumentHTML)
        Assert.Same(main.tabEditer, main.TabControl1.SelectedTab)
        main.Close()
    End Sub

    <Fact>
    Public Sub ManualJumpsToTheKhpTabTheEditorTabAndTheSearchWindow()
        UseNewDataFolder()
        Dim main = StartMain()
        Dim tabs As New List(Of TabPage)
        ModalDriver.Run(Sub() main.tsmiManual.PerformClick(),
            Sub(f)
                Dim help = CType(f, frmHelp)
                help.btnShowMakeLoginInfo.PerformClick()
                tabs.Add(main.TabControl1.SelectedTab)
                help.btnShowEditer.PerformClick()
                tabs.Add(main.TabControl1.SelectedTab)
                ' The search window opens without blocking, so the test checks it by its default
                ' instance's visibility and closes it separately from the main window.
                help.btnShowSeachAffiliate.PerformClick()
            End Sub)
        Assert.Equal({main.tabMakeLoginInfo, main.tabEditer}, tabs)
        Assert.True(Global.MisaRo.My.MyProject.Forms.frmSeachAffiliate.Visible)
        Global.MisaRo.My.MyProject.Forms.frmSeachAffiliate.Close()
        main.Close()
    End Sub

End Class
