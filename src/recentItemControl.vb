''' <summary>
''' Shows one recent-file entry as a row with the file name, its last-modified text and an icon
''' picked from the name's extension, over a background colour from frmSettings.get_ui_color.
''' Pressing the mouse on the row, its labels or its icon opens the stored path through an
''' InputOutput instance. Hovering shows the icon and leaving hides it. The close picture asks
''' tools_RecentFiles to drop this path and redraw its list.
''' </summary>
Public Class recentItemControl

    Private file_path As String
    Private FileLoader As New InputOutput()

    Sub New(ByVal title As String, ByVal lastmodified As String, ByVal path As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        lblFile.Text = title
        lblDate.Text = lastmodified
        file_path = path

        'Show icons:
        Me.BackColor = frmSettings.get_ui_color

        ' Extension checks are case-sensitive, and a later match would overwrite an earlier one;
        ' for example "index.html" gets htmlicon, but "INDEX.HTML" matches none of these checks.
        If (title.EndsWith(".html") Or title.EndsWith(".htm")) Then
            picIcon.Image = My.Resources.htmlicon
        End If
        If title.EndsWith(".css") Then
            picIcon.Image = My.Resources.cssicon
        End If
        If title.EndsWith(".xml") Then
            picIcon.Image = My.Resources.xmlicon
        End If
        If title.EndsWith(".php") Then
            picIcon.Image = My.Resources.phpicon
        End If
        If title.EndsWith(".txt") Then
            picIcon.Image = My.Resources.txticon
        End If
        If title.EndsWith(".sql") Then
            picIcon.Image = My.Resources.sqlicon
        End If
        ' Any name not matched above, such as "notes.md", falls back to the unknown icon.
        If picIcon.Image Is Nothing Then
            picIcon.Image = My.Resources.unknownicon
        End If

    End Sub

    ''' <summary>
    ''' True shows the icon and switches the cursor to a hand; False only hides the icon and leaves
    ''' the cursor as it was.
    ''' </summary>
    Private Sub mouse_move(ByVal animate As Boolean)

        If animate Then
            picIcon.Visible = True
            Me.Cursor = Cursors.Hand
        Else
            picIcon.Visible = False
        End If

    End Sub

    Private Sub open_file()

        FileLoader.Open(file_path)

    End Sub

    Private Sub EntryControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, lblDate.MouseDown, lblFile.MouseDown, picIcon.MouseDown
        open_file()
    End Sub

    Private Sub EntryControl_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseMove, lblDate.MouseMove, lblFile.MouseMove, picIcon.MouseMove
        mouse_move(True)
    End Sub

    Private Sub EntryControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave, lblDate.MouseLeave, lblFile.MouseLeave, picIcon.MouseLeave
        mouse_move(False)
    End Sub

    ''' <summary>
    ''' Removes this entry's path and rebuilds the rows; any exception from either call is caught
    ''' and ignored.
    ''' </summary>
    Private Sub picClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picClose.Click
        Try
            tools_RecentFiles.removeRecentItem(file_path)
            tools_RecentFiles.render_recent_files()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub picClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picClose.MouseEnter
        picClose.Image = My.Resources.closeWhiteBright
        picIcon.Visible = True
    End Sub

    Private Sub picClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picClose.MouseLeave
        picClose.Image = My.Resources.closeWhite
    End Sub
End Class
