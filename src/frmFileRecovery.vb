' Lists the auto-saved "-metrotextual.tmp" files in the user's AutoSave folder and lets the user
' reopen one, delete them all, or close the dialog. Load fills ListView1 with each file's time,
' weekday and size, and keeps its full path in Tag. Selecting exactly one row enables Recover,
' which opens that path through InputOutput, turns Save on, deletes the temp file and closes the
' form.
Imports System.Environment

Public Class frmFileRecovery

    Private Sub frmFileRecovery_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ImageList1.Images.Add(My.Resources.metrotextual1)

        Try
            ' Any exception, such as a missing AutoSave folder, is swallowed and leaves the list
            ' empty.
            For Each s In My.Computer.FileSystem.GetFiles(GetFolderPath(SpecialFolder.ApplicationData) & "\CalleMex\MetroTextual\AutoSave\")
                Dim item As ListViewItem
                If s.EndsWith("-metrotextual.tmp") Then
                    Dim subitems(1) As String
                    subitems(0) = " Last updated at " & System.IO.File.GetLastWriteTime(s).ToShortTimeString & " on " & System.IO.File.GetLastWriteTime(s).DayOfWeek.ToString
                    Dim info As New System.IO.FileInfo(s)
                    ' Integer division plus one: a 2,500-byte file shows 2 + 1 = 3KB, and an empty
                    ' file shows 1KB.
                    subitems(1) = info.Length \ 1024 + 1 & "KB"
                    item = New ListViewItem(subitems)
                    item.ImageIndex = 0
                    item.Tag = s
                    ListView1.Items.Add(item)
                End If
            Next
        Catch ex As Exception

        End Try


    End Sub


    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count = 1 Then
            btnRecover.Enabled = True
        Else
            btnRecover.Enabled = False
        End If
    End Sub

    Private Sub btnRecover_Click(sender As Object, e As EventArgs) Handles btnRecover.Click
        For Each item As ListViewItem In ListView1.SelectedItems
            Dim ioHandler As New InputOutput
            ioHandler.Open(item.Tag.ToString())
            UI.menu_item_toggle("Save", True)

            Try
                System.IO.File.Delete(item.Tag.ToString())
            Catch ex As Exception

            End Try

            ' Recover is enabled only with one row selected, so the form closes after that single
            ' pass.
            Me.Close()
        Next
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        ' Deletes every listed file, not just the selected ones, and ignores any file that fails
        ' to delete.
        For Each item As ListViewItem In ListView1.Items
            Try
                System.IO.File.Delete(item.Tag.ToString())
            Catch ex As Exception

            End Try
        Next
        Me.Close()
    End Sub

    Private Sub btnIgnore_Click(sender As Object, e As EventArgs) Handles btnIgnore.Click
        Me.Close()
    End Sub
End Class
