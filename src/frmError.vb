Public Class frmError

    ''' <summary>
    ''' Shows the message modally
    ''' </summary>
    Public Sub display_error(ByVal message As String, ByVal fatal As Boolean)
        Me.lblMessage.Text = message
        Me.ShowDialog()
    End Sub
End Class
