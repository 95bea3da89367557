''' <summary>
''' Keeps recent file paths in a list ordered from oldest to newest, writes them out as settings
''' lines, and rebuilds its child controls as one recentItemControl per path. Changes to the list
''' show up only after render_recent_files runs again.
''' </summary>
Public Class tools_RecentFiles

    Private recent_file_list As New List(Of String)

    Public Sub addToRecentFiles(ByVal newPath As String)
        ' Removing an existing copy before adding moves a reopened path to the end, so it counts
        ' as newest and appears only once.
        If recent_file_list.Contains(newPath) Then
            recent_file_list.Remove(newPath)
        End If
        recent_file_list.Add(newPath)
    End Sub

    Public Function recent_file_count() As Integer
        Return recent_file_list.Count
    End Function

    ''' <summary>
    ''' Each entry becomes a "RecentFile=path" line, oldest first; an empty list gives an empty
    ''' string.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim settingString As String = ""
        For Each path As String In recent_file_list
            If settingString = "" Then
                settingString = "RecentFile" & "=" & path
            Else
                settingString = settingString & Environment.NewLine & "RecentFile" & "=" & path
            End If
        Next

        Return settingString

    End Function

    Public Sub removeRecentItem(ByVal item As String)
        Try
            recent_file_list.Remove(item)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub render_recent_files()

        ' Rows are disposed over a copied list, because disposing a control takes it out of
        ' Controls while the loop runs.
        For Each old_item As Control In Me.Controls.Cast(Of Control).ToList
            old_item.Dispose()
        Next
        Me.Controls.Clear()

        'Show only files that exist
        Dim Recent(5) As String
        Dim count As Integer = 0
        ' Walks newest first and keeps at most six paths that still exist on disk, so a missing
        ' file does not use up a slot.
        For Each fileitem As String In recent_file_list.AsEnumerable.Reverse.ToList
            If count < 6 Then
                If (System.IO.File.Exists(fileitem)) Then
                    Recent(count) = fileitem
                    count += 1
                End If
            End If
        Next

        For count2 As Integer = 0 To 5
            If Not Recent(count2) = Nothing Then
                Dim newentry As New recentItemControl(System.IO.Path.GetFileName(Recent(count2)), System.IO.File.GetLastWriteTime(Recent(count2)), Recent(count2))
                ' The first row keeps its default Top; each later row sits at count times 53 plus
                ' 2, so the second is at 55 and the third at 108.
                If (Me.Controls.Count > 0) Then
                    newentry.Top = (Me.Controls.Count * 53) + 2
                End If
                Me.Controls.Add(newentry)
            End If
        Next

    End Sub

    Private Sub tools_RecentFiles_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Me.Cursor = Cursors.Default
    End Sub
End Class
