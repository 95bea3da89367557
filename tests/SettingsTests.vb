Imports MetroTextual.My

Public Class SettingsTests

    Private ReadOnly settings_path As String = app_folder & "settings.ini"

    <Fact>
    Sub Settings_are_applied_at_start_and_written_when_the_window_closes()
        OnUiThread.Run(Sub()
                           Dim lines() As String = {"cboColor=Carbon", "cboWindowLocation=Always on top", "cboFormatting=Word Wrap", "cboCodeFolding=Enabled",
                                                    "cboLanguage=English", "cboEncoding=ASCII", "sliderOpacity=7", "RecentFile=/a.txt", "RecentFile=/b.txt"}
                           Directory.CreateDirectory(app_folder)
                           File.WriteAllLines(settings_path, lines)
                           MyProject.Forms.UI.Show()
                           Assert.Equal(Drawing.Color.FromArgb(45, 45, 48), MyProject.Forms.UI.BackColor)
                           Assert.True(MyProject.Forms.UI.TopMost)
                           Assert.Equal(0.7, MyProject.Forms.UI.Opacity, 2)
                           Assert.True(MyProject.Forms.UI.highlighter.WordWrap)
                           Assert.True(MyProject.Forms.UI.TextBox1.WordWrap)
                           Assert.Equal(20, MyProject.Forms.UI.highlighter.Margins.Margin2.Width)
                           Assert.True(MyProject.Forms.UI.highlighter.Folding.IsEnabled)
                           File.Delete(settings_path)
                           MyProject.Forms.UI.Close()
                           Assert.Equal(lines, File.ReadAllLines(settings_path))
                       End Sub)
    End Sub

    <Fact>
    Sub A_missing_settings_file_or_key_gives_the_defaults()
        OnUiThread.Run(Sub()
                           load_settings()
                           Assert.Equal({"Sky Blue", "Windows Default", "Default", "Disabled", "English", "Default"},
                                        {MyProject.Forms.frmSettings.cboColor.Text, MyProject.Forms.frmSettings.cboWindowLocation.Text, MyProject.Forms.frmSettings.cboFormatting.Text,
                                         MyProject.Forms.frmSettings.cboCodeFolding.Text, MyProject.Forms.frmSettings.cboLanguage.Text, MyProject.Forms.frmSettings.cboEncoding.Text})
                           Assert.Equal(1.0, MyProject.Forms.UI.Opacity)
                           Assert.Equal("English", language)

                           MyProject.Forms.frmSettings = Nothing
                           Directory.CreateDirectory(app_folder)
                           File.WriteAllLines(settings_path, {"cboColor=Black"})
                           load_settings()
                           Assert.Equal("Black", MyProject.Forms.frmSettings.cboColor.Text)
                           Assert.Equal("Disabled", MyProject.Forms.frmSettings.cboCodeFolding.Text)
                           Assert.Equal(10, MyProject.Forms.frmSettings.sliderOpacity.Value)
                       End Sub)
    End Sub
End Class
