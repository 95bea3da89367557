' Opens Markdown reference pages in the default browser and exports the text in UI.highlighter as
' HTML. Export converts the text with MarkdownSharp's Transform and writes the result to a file
' the user picks.
Imports MarkdownSharp
Imports System.IO

Public Class tools_Markdown

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://daringfireball.net/projects/markdown/syntax")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://daringfireball.net/projects/markdown/basics")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only spaces are removed before the check, so text made only of tabs or line breaks still
        ' passes and is exported.
        If UI.highlighter.Text.Replace(" ", "") = "" Then
            frmError.display_error(get_string("There is nothing to export."), False)
            Exit Sub
        End If

        Dim markdown As New Markdown()
        Dim result As String = markdown.Transform(UI.highlighter.Text)

        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "HTML Files (*.html)|*.html"
        saveFileDialog1.FileName = "default"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True
        ' Cancelling the dialog drops the converted HTML and writes nothing.
        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' WriteAllText replaces any existing file at the chosen path.
            File.WriteAllText(saveFileDialog1.FileName, result)
        End If
    End Sub
End Class
