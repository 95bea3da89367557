Module language_functions

    ''' <summary>
    ''' The language picked in the settings; English is the only one offered
    ''' </summary>
    Friend language As String = "English"

    ''' <summary>
    ''' Gets the text in the current language. English strings are the texts themselves
    ''' </summary>
    Public Function get_string(ByVal text As String) As String
        Return text
    End Function

    ''' <summary>
    ''' Applies get_string again to the texts of the open forms
    ''' </summary>
    Public Sub translate_strings()
        For Each frm As Form In Application.OpenForms
            translate_control(frm)
        Next
    End Sub

    Private Sub translate_control(ByVal ctrl As Control)
        ' The editors hold the document, not interface text.
        If TypeOf ctrl Is TextBoxBase Then
            Exit Sub
        End If
        ctrl.Text = get_string(ctrl.Text)
        For Each child As Control In ctrl.Controls
            translate_control(child)
        Next
    End Sub
End Module
