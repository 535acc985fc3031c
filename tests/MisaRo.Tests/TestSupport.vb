Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Under Mono a MsgBox or a ShowDialog blocks until it is closed. While a test runs its action, a
''' timer takes each modal window that opens: a message box has its text recorded and is closed, any
''' other dialog is handed to the test's handler, then closed if still open.
''' </summary>
Friend Class ModalDriver
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly pr_handled As New HashSet(Of Form)
    Private ReadOnly pr_handler As Action(Of Form)
    Private WithEvents pr_timer As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal handler As Action(Of Form) = Nothing)
        pr_handler = handler
        pr_timer.Start()
    End Sub

    Private Sub pr_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles pr_timer.Tick
        pr_handled.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.Modal AndAlso f.Visible AndAlso pr_handled.Add(f) Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If text IsNot Nothing Then
                    Messages.Add(CStr(text.GetValue(f)))
                ElseIf pr_handler IsNot Nothing Then
                    pr_handler(f)
                End If
                If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        pr_timer.Dispose()
    End Sub

    ''' <summary>Runs the action with modal windows driven, and returns the messages shown.</summary>
    Public Shared Function Run(ByVal action As Action, Optional ByVal handler As Action(Of Form) = Nothing) As List(Of String)
        Using driver As New ModalDriver(handler)
            action()
            Return driver.Messages
        End Using
    End Function
End Class

''' <summary>Points the program's data paths at a fresh folder of the test's own.</summary>
Friend Module TestData

    Friend Function UseNewDataFolder() As String
        Dim root = Path.Combine(Path.GetTempPath(), "MisaRoTests", Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Dim data = Path.Combine(root, "Data") & Path.DirectorySeparatorChar
        pb_strDataFolderPath = data
        pb_strSiteXmlDataPath = data & "SiteList.xml"
        pb_strRankingDataXmlDataPath = data & "RankingData.xml"
        pb_strRankingTagXmlDataPath = data & "RankingTag.xml"
        pb_strMakeLoginInfoXmlDataPath = data & "MakeLoginInfo.xml"
        pb_strAffiliateIdListDataPath = data & "AffiliateIdList.xml"
        pb_strPingServerListXmlDataPath = data & "PingServerList.xml"
        pb_strWaitTimeOutDataPath = data & "WaitTimeOutData.xml"
        pb_strTemplateFolderPath = root & "Template" & Path.DirectorySeparatorChar
        Directory.CreateDirectory(data)
        Directory.CreateDirectory(pb_strTemplateFolderPath)
        Return root
    End Function

End Module
