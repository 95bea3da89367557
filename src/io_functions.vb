Module io_functions

    Friend cross_thread_text As String = Nothing

    ''' <summary>
    ''' Reads the user-specified file into the TextBox
    ''' </summary>
    Public Sub read_file(ByVal path As String)
        Dim cross_thread As New RichTextBox
        Dim font_prop As Font

        Dim preferred_font As String = Nothing
        If IsFontInstalled("Segoe UI") Then
            preferred_font = "Segoe UI"
        Else
            preferred_font = "Arial"
        End If

        font_prop = New Font(preferred_font, 9.75, FontStyle.Regular)
        Try
            cross_thread.Font = font_prop
            Using reader As New System.IO.StreamReader(path, get_encoding_option)
                cross_thread.Text = reader.ReadToEnd
            End Using
            ' The RTF carries the chosen font and is handed over through the shared field, not a
            ' control.
            cross_thread_text = cross_thread.Rtf
        Catch ex As Exception
            frmError.display_error(ex.Message, False)
        End Try
        cross_thread.Dispose()
        font_prop.Dispose()
    End Sub

    ''' <summary>
    ''' Gets the encoding with which to read the file
    ''' </summary>
    Private Function get_encoding_option() As System.Text.Encoding
        If frmSettings.cboEncoding.Text = get_string("Unicode") Then
            Return System.Text.Encoding.Unicode
        ElseIf frmSettings.cboEncoding.Text = get_string("ASCII") Then
            Return System.Text.Encoding.ASCII
        ElseIf frmSettings.cboEncoding.Text = get_string("UTF-8") Then
            Return System.Text.Encoding.UTF8
        Else
            ' On .NET Framework this is the system ANSI code page.
            Return System.Text.Encoding.Default
        End If
    End Function

    ''' <summary>
    ''' Checks whether a font is installed
    ''' </summary>
    Private Function IsFontInstalled(ByVal fontName As String) As Boolean
        Using testFont = New Font(fontName, 9.75, FontStyle.Regular)
            ' A Font built from a missing family falls back to another family, so a name mismatch
            ' means the font is not installed.
            Return 0 = String.Compare(fontName, testFont.Name, StringComparison.InvariantCultureIgnoreCase)
        End Using
    End Function

    ''' <summary>
    ''' Saves the contents to the file system
    ''' </summary>
    Public Sub save_file(ByVal path As String)
        Dim cross_thread As New RichTextBox
        Try
            ' If the stored value is not valid RTF, it is loaded as plain text instead.
            cross_thread.Rtf = cross_thread_text
        Catch ex As Exception
            Try
                cross_thread.Text = cross_thread_text
            Catch ex2 As Exception
                frmError.display_error(ex2.Message, False)
            End Try
        End Try
        Try
            Using fsw As New System.IO.StreamWriter(path, False, get_encoding_option)
                Dim i As Integer = 0
                For Each line As String In cross_thread.Lines
                    i = i + 1
                    ' Skipping a final empty line stops the trailing newline from adding a blank line:
                    ' "a\nb\n" gives Lines {"a", "b", ""}, and only "a" and "b" are written.
                    If i = cross_thread.Lines.Length Then
                        If line = "" Then
                            Continue For
                        End If
                    End If
                    fsw.WriteLine(line)
                Next
            End Using
        Catch ex3 As Exception
            Try
                ' This fallback writes every line in ASCII, keeping any trailing empty line.
                System.IO.File.WriteAllLines(path, cross_thread.Lines, System.Text.Encoding.ASCII)
            Catch ex4 As Exception
                frmError.display_error(ex4.Message, False)
            End Try
        End Try
        cross_thread.Dispose()
    End Sub

    ''' <summary>
    ''' The folder of the settings file and the AutoSave folder
    ''' </summary>
    Public Function app_data_folder() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\CalleMex\MetroTextual\"
    End Function

    ''' <summary>
    ''' The choices of frmSettings when the settings file has none, by the names of their lists and
    ''' slider; the file keeps them under the same names
    ''' </summary>
    Private ReadOnly default_settings As New Dictionary(Of String, String) From {
        {"cboColor", "Sky Blue"}, {"cboWindowLocation", "Windows Default"}, {"cboFormatting", "Default"},
        {"cboCodeFolding", "Disabled"}, {"cboLanguage", "English"}, {"cboEncoding", "Default"}, {"sliderOpacity", "10"}}

    ''' <summary>
    ''' Sets each choice of frmSettings from the settings file, so that its handler applies it, and
    ''' hands the recent files to tools_RecentFiles in their order
    ''' </summary>
    Public Sub load_settings()
        Dim values As New Dictionary(Of String, String)(default_settings)
        If System.IO.File.Exists(app_data_folder() & "settings.ini") Then
            For Each line As String In System.IO.File.ReadAllLines(app_data_folder() & "settings.ini")
                Dim pair() As String = line.Split(New Char() {"="c}, 2)
                If pair.Length <> 2 Then
                    Continue For
                End If
                If pair(0) = "RecentFile" Then
                    tools_RecentFiles.addToRecentFiles(pair(1))
                Else
                    values(pair(0)) = pair(1)
                End If
            Next
        End If
        For Each name As String In default_settings.Keys
            Dim setting As Control = frmSettings.Controls.Find(name, True)(0)
            If TypeOf setting Is ComboBox Then
                DirectCast(setting, ComboBox).SelectedItem = get_string(values(name))
            Else
                DirectCast(setting, TrackBar).Value = CInt(values(name))
            End If
        Next
        language = frmSettings.cboLanguage.Text
    End Sub

    ''' <summary>
    ''' Writes the choices of frmSettings, then the recent files
    ''' </summary>
    Public Sub save_settings()
        Dim lines As New List(Of String)
        For Each name As String In default_settings.Keys
            Dim setting As Control = frmSettings.Controls.Find(name, True)(0)
            If TypeOf setting Is ComboBox Then
                lines.Add(name & "=" & setting.Text)
            Else
                lines.Add(name & "=" & DirectCast(setting, TrackBar).Value)
            End If
        Next
        lines.Add(tools_RecentFiles.ToString())
        System.IO.Directory.CreateDirectory(app_data_folder())
        System.IO.File.WriteAllLines(app_data_folder() & "settings.ini", lines)
    End Sub

    Public Sub load_file_from_path(ByVal path As String)
        If UI.SaveToolStripMenuItem.Enabled = True Then
            frmSaveOnClose.ShowDialog()
        End If
        If System.IO.File.Exists(path) = True Then
            Try
                UI.openfile = path
                UI.OpenToolStripMenuItem.Enabled = False
                UI.picLoader.Visible = True
                If UI.TextBox1.ScrollBars = RichTextBoxScrollBars.None Then
                    UI.highlighter.ResetText()
                End If
                UI.TextBox1.Clear()

                UI.threadReadText.WorkerReportsProgress = False
                UI.threadReadText.WorkerSupportsCancellation = False
                ' Throws if the worker is already busy; the Catch reports it.
                UI.threadReadText.RunWorkerAsync()
            Catch ex As Exception
                frmError.display_error(ex.Message, False)
            End Try
            ' Runs whenever the file exists, even if starting the load failed.
            tools_RecentFiles.addToRecentFiles(path)
        End If
    End Sub
End Module
