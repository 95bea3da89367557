' Settings form whose combo boxes and slider apply their choices at once to the main UI form:
' theme colour, line wrapping, window stacking, opacity and code folding. Each combo's text is
' compared with get_string results, so matching follows the current language's strings. The colour
' handler rethemes the UI, this form and the recent-files tool in a fixed order.
' set_control_backcolor and the recursive change_control_text_color do the painting. btnClose
' commits the language choice, hides the form and re-enables UI.picNav.
Imports ScintillaNET
Public Class frmSettings
    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblVersion.Text = get_string("You're using MetroTextual version ") & Application.ProductVersion
    End Sub

    ''' <summary>
    ''' Maps the colour combo's text to a Color. If no label matches, it reaches End Function and
    ''' returns the default Color value, which is Color.Empty.
    ''' </summary>
    Public Function get_ui_color() As Color
        If Me.cboColor.Text = get_string("Green") Then
            Return Color.Green
        ElseIf Me.cboColor.Text = get_string("Sky Blue") Then
            Return Color.DeepSkyBlue
        ElseIf Me.cboColor.Text = get_string("Pink") Then
            Return Color.Pink
        ElseIf Me.cboColor.Text = get_string("Purple") Then
            Return Color.Purple
        ElseIf Me.cboColor.Text = get_string("Red") Then
            Return Color.Red
        ElseIf Me.cboColor.Text = get_string("Black") Then
            Return Color.Black
        ElseIf Me.cboColor.Text = get_string("Carbon") Then
            Return Color.FromArgb(45, 45, 48)
        ElseIf Me.cboColor.Text = get_string("Whitesmoke") Then
            Return Color.WhiteSmoke
        End If
    End Function


    Private Sub cboColor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboColor.SelectedIndexChanged
        ' DeepSkyBlue is the fallback when the combo text matches none of the labels below.
        Dim clr As Color = Color.DeepSkyBlue

        If Me.cboColor.Text = get_string("Green") Then
            clr = Color.Green
        ElseIf Me.cboColor.Text = get_string("Sky Blue") Then
            clr = Color.DeepSkyBlue
        ElseIf Me.cboColor.Text = get_string("Pink") Then
            clr = Color.Pink
        ElseIf Me.cboColor.Text = get_string("Purple") Then
            clr = Color.Purple
        ElseIf Me.cboColor.Text = get_string("Red") Then
            clr = Color.Red
        ElseIf Me.cboColor.Text = get_string("Black") Then
            clr = Color.Black
        ElseIf Me.cboColor.Text = get_string("Carbon") Then
            clr = Color.FromArgb(45, 45, 48)
        ElseIf Me.cboColor.Text = get_string("Whitesmoke") Then
            clr = Color.WhiteSmoke
        End If

        ' These accent controls take the chosen colour in every theme.
        Me.set_control_backcolor(clr, UI.pnlSidebar, UI.pnlTop, UI.pnlLittleSide, tools_RecentFiles, UI.cboSyntax)

        'If the sidebar is expanded, handle the back color of additional controls
        If UI.sidebar_expanded Then
            Me.set_control_backcolor(clr, UI.pnlMenu, UI.picNav)
        End If



        ' Carbon and Black count as dark themes: light text on dark backgrounds. Every other
        ' choice takes the light branch.
        If Me.cboColor.Text = get_string("Carbon") Or Me.cboColor.Text = get_string("Black") Then
            UI.pnlRichTextToolbar.BorderStyle = BorderStyle.FixedSingle

            Me.change_control_text_color(Color.White, Me)
            Me.change_control_text_color(Color.White, UI)

            ' frmFileRecovery keeps black text even under a dark theme.
            Me.change_control_text_color(Color.Black, frmFileRecovery)

            ' These two lines run after the recursive white pass, so they win over it for these
            ' controls.
            UI.highlighter.ForeColor = Color.Black
            UI.TextBox1.ForeColor = Color.Black

            ' In dark themes the whole editor frame, including this form and its combos, takes the
            ' accent colour itself as background.
            Me.set_control_backcolor(clr, UI.pnlMargin, UI.pnlBottom, UI, UI.pnlRightMargin, Me, UI.picBottomCorner, UI.cboSyntax, cboCodeFolding, Me.cboColor, Me.cboEncoding, Me.cboFormatting, Me.cboLanguage, Me.cboWindowLocation, UI.pnlInnerToolbar, UI.pnlRichTextToolbar, UI.pnlMenu, UI.picNav, UI.pnlHideMarginTop, UI.pnlHideMarginLeft, UI.pnlHideMarginBottom, UI.cboFontSize, UI.cboFonts)

            UI.picNav.Image = My.Resources.forwardWhite
            UI.picClose.Image = My.Resources.closeWhite
            UI.picMinimize.Image = My.Resources.minimizeWhite
        Else
            ' Light themes keep a white or whitesmoke frame and leave the accent to the sidebar
            ' controls painted earlier.
            UI.pnlInnerToolbar.BackColor = Color.WhiteSmoke
            UI.pnlRichTextToolbar.BackColor = Color.WhiteSmoke
            UI.pnlRichTextToolbar.BorderStyle = BorderStyle.None


            Me.change_control_text_color(Color.Black, Me)
            Me.change_control_text_color(Color.Black, UI)
            ' This runs after the black pass over UI, so the sidebar's subtree ends up with white
            ' text on the coloured sidebar.
            Me.change_control_text_color(Color.White, UI.pnlSidebar)

            Me.set_control_backcolor(Color.White, UI.pnlMargin, UI.pnlBottom, UI, UI.pnlRightMargin, Me, UI.picBottomCorner, UI.cboSyntax, cboCodeFolding, Me.cboColor, Me.cboEncoding, Me.cboFormatting, Me.cboLanguage, Me.cboWindowLocation, UI.pnlInnerToolbar, UI.cboFonts, UI.cboFontSize)

            If UI.sidebar_expanded = False Then
                'The notepad is displayed, code folding is enabled and a portion of the source file is collapsed. This means that the bounds of
                'scintilla are reduced and the bounds of the form are larger. This means that theres a few pixels of form background showing (which should be white)
                Me.set_control_backcolor(Color.White, UI.pnlHideMarginTop, UI.pnlHideMarginBottom, UI.pnlHideMarginLeft)
            Else
                ' With the sidebar expanded, these margin patches match the accent colour instead
                ' of white.
                Me.set_control_backcolor(clr, UI.pnlHideMarginTop, UI.pnlHideMarginBottom, UI.pnlHideMarginLeft)
            End If

            If UI.sidebar_expanded Then
                ' The expanded sidebar sits on the accent colour, so the nav arrow uses the white
                ' image there.
                UI.picNav.Image = My.Resources.forwardWhite
            Else
                UI.picNav.Image = My.Resources.forward
            End If

            UI.picClose.Image = My.Resources.close
            UI.picMinimize.Image = My.Resources.minimize
        End If

        Try
            ' Buttons with a White background keep it. Every other button is recoloured so the
            ' recent-files list follows the theme. Any exception from this loop is swallowed.
            For Each btn As Control In tools_RecentFiles.Controls
                If btn.BackColor <> Color.White Then
                    btn.BackColor = clr
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboFormatting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFormatting.SelectedIndexChanged
        ' "Default" means no wrapping. Any other choice wraps at word boundaries, and the plain
        ' textbox and the Scintilla editor are kept in step.
        If Me.cboFormatting.Text = get_string("Default") Then
            UI.TextBox1.WordWrap = False
            UI.highlighter.LineWrapping.Mode = LineWrappingMode.None
        Else
            UI.TextBox1.WordWrap = True
            UI.highlighter.LineWrapping.Mode = LineWrappingMode.Word
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim previous_language As String

        ' The global language is overwritten before the comparison, so any code run below sees the
        ' new choice.
        previous_language = language
        language = Me.cboLanguage.Text

        If previous_language <> language Then
            ' Only a switch away from English is applied in place. Any other change shows a
            ' notice, sets UI.reboot and closes the UI form.
            If previous_language = "English" Then
                translate_strings()
            Else
                frmError.display_error(get_string("Your changes will take effect when MetroTextual is restarted."), False)
                UI.reboot = True
                UI.Close()
            End If
        End If

        ' The form is hidden and sent back rather than disposed, so its settings persist for the
        ' next opening.
        Me.Visible = False
        Me.SendToBack()

        ' The rich-text toolbar is shown again only when the UI reports the "rt" language code.
        If UI.GetLanguageCode = "rt" Then
            UI.pnlRichTextToolbar.Visible = True
        End If

        UI.picNav.Enabled = True
    End Sub

    Private Sub cboWindowLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWindowLocation.SelectedIndexChanged
        If Me.cboWindowLocation.Text = get_string("Always on top") Then
            UI.TopMost = True
        Else
            UI.TopMost = False
        End If
    End Sub

    Private Sub sliderOpacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliderOpacity.Scroll, sliderOpacity.ValueChanged
        ' The slider value is scaled by a tenth; for example, a value of 7 gives an opacity of
        ' 0.7.
        UI.Opacity = sliderOpacity.Value / 10
    End Sub

    ''' <summary>
    ''' Sets ForeColor on every descendant of frm depth-first, but not on frm itself. A control with
    ''' no children does nothing.
    ''' </summary>
    Private Sub change_control_text_color(ByVal color As Color, ByVal frm As Control)
        For Each ctrl As Control In frm.Controls

            ctrl.ForeColor = color

            change_control_text_color(color, ctrl)
        Next
    End Sub

    ''' <summary>
    ''' Applies one colour to any number of controls passed as a ParamArray list. An empty list
    ''' changes nothing.
    ''' </summary>
    Public Sub set_control_backcolor(ByVal backcolor As Color, ByVal ParamArray controls() As Control)
        For Each ctrl As Control In controls
            ctrl.BackColor = backcolor
        Next
    End Sub

    Private Sub cboCodeFolding_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboCodeFolding.SelectedIndexChanged
        If Me.cboCodeFolding.Text = get_string("Enabled") Then
            ' Margin 2 is widened to 20 to show the folding margin, and set to 0 below to hide it.
            UI.highlighter.Margins.Margin2.Width = 20
            UI.highlighter.Folding.IsEnabled = True
            UI.highlighter.Folding.UseCompactFolding = True
        Else
            UI.highlighter.Margins.Margin2.Width = 0
            UI.highlighter.Folding.IsEnabled = False
            UI.highlighter.Folding.UseCompactFolding = False
        End If
    End Sub
End Class
