Imports MetroTextual.My

Public Class FileTests

    <Fact>
    Sub Open_reads_the_file_into_the_editor_and_the_recent_list()
        OnUiThread.Run(Sub()
                           Dim path As String = TempFile("first line" & vbLf & "second line" & vbLf)
                           MyProject.Forms.UI.Show()
                           Dim io As New InputOutput()
                           io.Open(path)
                           Assert.Equal("first line" & vbLf & "second line" & vbLf, MyProject.Forms.UI.highlighter.Text)
                           Assert.Equal(path, MyProject.Forms.UI.openfile)
                           Assert.False(MyProject.Forms.UI.SaveToolStripMenuItem.Enabled)
                           Assert.True(MyProject.Forms.UI.OpenToolStripMenuItem.Enabled)
                           Assert.Equal("RecentFile=" & path, MyProject.Forms.tools_RecentFiles.ToString())
                       End Sub)
    End Sub

    <Fact>
    Sub Open_of_a_missing_path_changes_nothing()
        OnUiThread.Run(Sub()
                           load_file_from_path("/no/such/file.txt")
                           Assert.Null(MyProject.Forms.UI.openfile)
                           Assert.False(MyProject.Forms.UI.threadReadText.IsBusy)
                           Assert.Equal("", MyProject.Forms.tools_RecentFiles.ToString())
                       End Sub)
    End Sub

    <Fact>
    Sub Open_with_unsaved_changes_asks_first()
        OnUiThread.Run(Sub()
                           Dim asked As Boolean = False
                           AddHandler MyProject.Forms.frmSaveOnClose.Shown, Sub()
                                                                                asked = True
                                                                                MyProject.Forms.frmSaveOnClose.btnDontSave.PerformClick()
                                                                            End Sub
                           MyProject.Forms.UI.highlighter.Text = "typed"
                           Dim io As New InputOutput()
                           io.Open(TempFile("new" & vbLf))
                           Assert.True(asked)
                           Assert.Equal("new" & vbLf, MyProject.Forms.UI.highlighter.Text)
                       End Sub)
    End Sub

    <Fact>
    Sub Save_writes_the_text_in_the_chosen_encoding_without_a_last_empty_line()
        OnUiThread.Run(Sub()
                           Dim path As String = TempFile("")
                           MyProject.Forms.frmSettings.cboEncoding.SelectedItem = "ASCII"
                           MyProject.Forms.UI.openfile = path
                           MyProject.Forms.UI.highlighter.Text = "café" & vbLf & "two" & vbLf
                           Assert.True(MyProject.Forms.UI.SaveToolStripMenuItem.Enabled)
                           MyProject.Forms.UI.SaveToolStripMenuItem.PerformClick()
                           Assert.Equal("caf?" & vbLf & "two" & vbLf, File.ReadAllText(path))
                           Assert.False(MyProject.Forms.UI.SaveToolStripMenuItem.Enabled)

                           MyProject.Forms.frmSettings.cboEncoding.SelectedItem = "UTF-8"
                           MyProject.Forms.UI.highlighter.Text = "café" & vbLf
                           MyProject.Forms.UI.SaveToolStripMenuItem.PerformClick()
                           Assert.Equal({"café"}, File.ReadAllLines(path))

                           MyProject.Forms.frmSettings.cboEncoding.SelectedItem = "Unicode"
                           MyProject.Forms.UI.highlighter.Text = "é" & vbLf
                           MyProject.Forms.UI.SaveToolStripMenuItem.PerformClick()
                           Assert.Equal(New Byte() {&HFF, &HFE, &HE9, 0, 10, 0}, File.ReadAllBytes(path))
                       End Sub)
    End Sub

    <Fact>
    Sub Save_to_a_path_that_cannot_be_written_shows_the_error()
        OnUiThread.Run(Sub()
                           cross_thread_text = "text"
                           Assert.Contains("file.txt", ErrorShownBy(Sub() save_file("/no/such/folder/file.txt")))
                       End Sub)
    End Sub
End Class
