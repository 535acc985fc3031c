Partial Public Class frmSeachAffiliate


    ''' <summary>
    ''' Builds the grid columns for the Amazon, Rakuten, Rakuten ranking and Dennou result areas,
    ''' then reads the affiliate ID list from XML. All five calls share one Try, so an exception in
    ''' any column builder skips every later call, including the ID list read, and the empty Catch
    ''' leaves no trace of the failure.
    ''' </summary>
    Private Sub frmSeachAffiliate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Call pr_MakeColumn_AmazonSearchResultArea()
            Call pr_MakeColumn_RakutenSearchResultArea()
            Call pr_MakeColumn_RakutenRankingSearchResultArea()

            Call pr_MakeColumn_DennouSearchResultArea()

            ' Runs last in the sequence, so it runs only if all four column builders complete
            ' without throwing.
            Call pb_ReadAffiliateIdListXmlData()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' DocumentCompleted can fire more than once per navigation when a page contains frames, and
    ''' this handler only records that a completion happened.
    ''' </summary>
    Private Sub wbAffiliate_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wbAffiliate.DocumentCompleted

        Try
            ' The handler only ever sets this flag to True; no line in this code sets it back to
            ' False.
            pr_bolDocumentCompletedAffiliateBrowser = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so a FormClosing handler that sets Cancel can keep the window
    ''' open; any exception is swallowed by the empty Catch.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub tsbGoBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGoBack.Click

        Try
            ' GoBack returns False instead of navigating when there is no earlier page in the
            ' history; the return value is discarded, so the button silently does nothing in that
            ' case.
            wbAffiliate.GoBack()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub tsbGoForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGoForward.Click
        Try

            ' GoForward behaves the same way as GoBack: with no forward history it returns False,
            ' and the result is ignored.
            wbAffiliate.GoForward()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click

        Try

            ' Reloads whatever document the browser currently shows. The completion flag is not
            ' changed here, so it stays True from any earlier load while the reload is still in
            ' progress.
            wbAffiliate.Refresh()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub tsbReadStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReadStop.Click

        Try

            ' Stop cancels a pending navigation and halts dynamic page elements. It does not touch
            ' the completion flag, so an interrupted load leaves the flag as it was.
            wbAffiliate.Stop()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub tsbSetAffiliateID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSetAffiliateID.Click

        Try

            ' ShowDialog opens the form's default instance modally and blocks this window until
            ' the dialog closes. This handler does not call pb_ReadAffiliateIdListXmlData again
            ' afterwards.
            frmAffiliateIdList.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub


End Class
