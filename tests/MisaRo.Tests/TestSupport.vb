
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
    Private pr_failure As Exception
    Private WithEvents pr_timer As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal handler As Action(Of Form) = Nothing)
        pr_handler = handler
        pr_timer.Start()
    End Sub

    Private Sub pr_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles pr_timer.Tick
        pr_handled.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.Modal AndAlso f.Visible AndAlso pr_handled.Add(f) Then
                ' Handled outside the tick: Mono does not tick a timer again while its Tick runs,
                ' and the handler may open another modal window.
                f.BeginInvoke(New MethodInvoker(Sub() pr_Handle(f)))
                Return
            End If
        Next
    End Sub

    Private Sub pr_Handle(ByVal f As Form)
        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If text IsNot Nothing Then
            Messages.Add(CStr(text.GetValue(f)))
        ElseIf pr_handler IsNot Nothing Then
            Try
                pr_handler(f)
            Catch ex As Exception
                If pr_failure Is Nothing Then pr_failure = ex
            End Try
        End If
        If Not f.IsDisposed AndAlso f.Visible Then f.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        pr_timer.Dispose()
    End Sub

    ''' <summary>Runs the action with modal windows driven, and returns the messages shown.</summary>
    Public Shared Function Run(ByVal action As Action, Optional ByVal handler As Action(Of Form) = Nothing) As List(Of String)
        Using driver As New ModalDriver(handler)
            action()
            If driver.pr_failure IsNot Nothing Then Throw New Exception("In a dialog: " & driver.pr_failure.Message, driver.pr_failure)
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

''' <summary>Starts the main window as the program does, and drives its grids and file dialogs.</summary>
Friend Module Program

    ''' <summary>The program's default instance of its main window, shown (its Load reads the Data folder).</summary>
    Friend Function StartMain() As frmMain
        Dim main = Global.MisaRo.My.MyProject.Forms.frmMain
        main.Show()
        Return main
    End Function

    ''' <summary>Closes the main window (it saves what it saves on close) and starts a new one.</summary>
    Friend Function Restart(ByVal main As frmMain) As frmMain
        main.Close()
        Return StartMain()
    End Function

    ''' <summary>Clicks a grid cell as the mouse would: the grid raises CellContentClick.</summary>
    Friend Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>
    ''' Enters rows as a user does: clicks the grid's last row, then for each text types it key by key
    ''' (the first key down starts the edit, each character goes on to the editing box) and presses
    ''' Return there, which moves on to the next row.
    ''' </summary>
    Friend Sub TypeNewRows(ByVal grid As DataGridView, ByVal ParamArray texts() As String)
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim cell = grid.GetCellDisplayRectangle(0, grid.RowCount - 1, False)
        GetType(DataGridView).GetMethod("OnMouseDown", flags).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)})
        Dim key = GetType(Control).GetMethod("ProcessKeyEventArgs", flags)
        For Each text As String In texts
            key.Invoke(grid, {Message.Create(grid.Handle, &H100, New IntPtr(Keys.A), IntPtr.Zero)})
            For Each c As Char In text
                key.Invoke(grid, {Message.Create(grid.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
            Next
            grid.EditingControl.PreProcessMessage(Message.Create(grid.EditingControl.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero))
        Next
    End Sub

    ''' <summary>Answers Mono's open or save file dialog with a path.</summary>
    Friend Sub AnswerFileDialog(ByVal dialog As Form, ByVal path As String)
        Dim controls = dialog.Controls.Cast(Of Control)()
        controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
    End Sub

    ''' <summary>The first cells of a grid row, as text.</summary>
    Friend Function RowText(ByVal grid As DataGridView, ByVal row As Integer, ByVal count As Integer) As String()
        Return Enumerable.Range(0, count).Select(Function(i) grid(i, row).Value.ToString()).ToArray()
    End Function

End Module
