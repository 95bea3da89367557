Imports System.Reflection
Imports MetroTextual.My

Public Class SidebarTests

    ''' <summary>
    ''' Raises a control's event as a click of the user's would, for controls without PerformClick
    ''' </summary>
    Private Sub Raise(ByVal ctrl As Control, ByVal method As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctrl, {args})
    End Sub

    Private Function Listed() As String()
        Return MyProject.Forms.tools_RecentFiles.Controls.Cast(Of recentItemControl)().Select(Function(item) item.lblFile.Text).ToArray()
    End Function

    <Fact>
    Sub Recent_files_list_the_newest_six_that_exist_a_click_opens_and_the_close_removes()
        OnUiThread.Run(Sub()
                           Dim paths As List(Of String) = Enumerable.Range(1, 8).Select(Function(i) TempFile("file " & i & vbLf)).ToList()
                           Dim names As List(Of String) = paths.Select(Function(p) Path.GetFileName(p)).ToList()
                           File.Delete(paths(7))
                           MyProject.Forms.UI.Show()
                           paths.ForEach(AddressOf MyProject.Forms.tools_RecentFiles.addToRecentFiles)
                           Raise(MyProject.Forms.UI.picNav, "OnClick", EventArgs.Empty)
                           Assert.True(MyProject.Forms.UI.pnlSidebar.Visible)
                           Assert.Equal({names(6), names(5), names(4), names(3), names(2), names(1)}, Listed())

                           Dim oldest As recentItemControl = MyProject.Forms.tools_RecentFiles.Controls.Cast(Of recentItemControl)().Last()
                           Raise(oldest.lblFile, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
                           Assert.Equal(Cursors.Hand, oldest.Cursor)
                           Raise(oldest.lblFile, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                           Assert.Equal(paths(1), MyProject.Forms.UI.openfile)
                           Assert.Equal("file 2" & vbLf, MyProject.Forms.UI.highlighter.Text)

                           Raise(MyProject.Forms.tools_RecentFiles.Controls.Cast(Of recentItemControl)().First().picClose, "OnClick", EventArgs.Empty)
                           Assert.Equal({names(1), names(5), names(4), names(3), names(2), names(0)}, Listed())
                           ' The rebuilt list replaces the old items, which are released.
                           Assert.True(oldest.IsDisposed)
                       End Sub)
    End Sub

    <Fact>
    Sub Recovery_at_start_opens_the_selected_copy_and_deletes_it()
        OnUiThread.Run(Sub()
                           Directory.CreateDirectory(app_folder & "AutoSave")
                           File.WriteAllText(app_folder & "AutoSave/a-metrotextual.tmp", "recovered" & vbLf)
                           AddHandler MyProject.Forms.frmFileRecovery.Shown, Sub()
                                                                                 MyProject.Forms.frmFileRecovery.ListView1.Items(0).Selected = True
                                                                                 MyProject.Forms.frmFileRecovery.btnRecover.PerformClick()
                                                                             End Sub
                           MyProject.Forms.UI.Show()
                           Application.DoEvents()
                           Assert.Equal("recovered" & vbLf, MyProject.Forms.UI.highlighter.Text)
                           Assert.True(MyProject.Forms.UI.SaveToolStripMenuItem.Enabled)
                           Assert.False(File.Exists(app_folder & "AutoSave/a-metrotextual.tmp"))
                       End Sub)
    End Sub

    <Fact>
    Sub Recovery_ask_later_keeps_the_copies_and_discard_deletes_them_all()
        OnUiThread.Run(Sub()
                           Directory.CreateDirectory(app_folder & "AutoSave")
                           Dim copies() As String = {app_folder & "AutoSave/a-metrotextual.tmp", app_folder & "AutoSave/b-metrotextual.tmp"}
                           For Each copy As String In copies
                               File.WriteAllText(copy, "text")
                           Next
                           AddHandler MyProject.Forms.frmFileRecovery.Shown, Sub() MyProject.Forms.frmFileRecovery.btnIgnore.PerformClick()
                           MyProject.Forms.frmFileRecovery.ShowDialog()
                           Assert.True(copies.All(AddressOf File.Exists))

                           MyProject.Forms.frmFileRecovery = Nothing
                           AddHandler MyProject.Forms.frmFileRecovery.Shown, Sub() MyProject.Forms.frmFileRecovery.btnRemove.PerformClick()
                           MyProject.Forms.frmFileRecovery.ShowDialog()
                           Assert.False(copies.Any(AddressOf File.Exists))
                       End Sub)
    End Sub

    <Fact>
    Sub Markdown_export_writes_the_html_to_the_file_picked()
        OnUiThread.Run(Sub()
                           Dim target As String = Path.GetTempFileName() & ".html"
                           ' The save dialog is answered as a user would: the file name typed, then Save.
                           Dim answer As New Timer With {.Interval = 200}
                           AddHandler answer.Tick, Sub()
                                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                           Dim fields = Descendants(dialog).OfType(Of ComboBox)().Where(Function(c) c.Text = "default")
                                                           Dim save = Descendants(dialog).OfType(Of Button)().Where(Function(b) b.Text = "Save")
                                                           If fields.Any() AndAlso save.Any() Then
                                                               answer.Stop()
                                                               fields.First().Text = target
                                                               save.First().PerformClick()
                                                           End If
                                                       Next
                                                   End Sub
                           answer.Start()
                           MyProject.Forms.UI.Show()
                           Raise(MyProject.Forms.UI.picNav, "OnClick", EventArgs.Empty)
                           MyProject.Forms.UI.highlighter.Text = "# Title" & vbLf & vbLf & "- one" & vbLf & "- two" & vbLf
                           MyProject.Forms.tools_Markdown.Button1.PerformClick()
                           Dim html As String = File.ReadAllText(target)
                           Assert.Contains("<h1>Title</h1>", html)
                           Assert.Contains("<li>two</li>", html)
                       End Sub)
    End Sub

    Private Function Descendants(ByVal ctrl As Control) As IEnumerable(Of Control)
        Return ctrl.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(Descendants(child)))
    End Function

    <Fact>
    Sub Markdown_export_of_only_spaces_shows_the_error()
        OnUiThread.Run(Sub()
                           MyProject.Forms.UI.Show()
                           Raise(MyProject.Forms.UI.picNav, "OnClick", EventArgs.Empty)
                           MyProject.Forms.UI.highlighter.Text = "   "
                           Assert.Equal("There is nothing to export.", ErrorShownBy(AddressOf MyProject.Forms.tools_Markdown.Button1.PerformClick))
                       End Sub)
    End Sub
End Class
