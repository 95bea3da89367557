Public Class frmSaveOnClose

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saves just as the Save menu item does.
        UI.SaveToolStripMenuItem.PerformClick()
    End Sub
End Class
