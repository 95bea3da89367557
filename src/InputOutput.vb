''' <summary>
''' Opens files into the editor for the recent files and the file recovery
''' </summary>
Public Class InputOutput

    ''' <summary>
    ''' Returns only once the file has been read into the editor
    ''' </summary>
    Public Sub Open(ByVal path As String)
        load_file_from_path(path)
        While UI.threadReadText.IsBusy
            Application.DoEvents()
        End While
    End Sub
End Class
