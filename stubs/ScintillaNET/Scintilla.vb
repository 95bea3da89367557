' Stand-in for the ScintillaNET editor control, which is native Windows code and not served
' here: a plain multi-line text box with only the members MetroTextual calls. Word wrap really
' wraps; the fold margin and folding settings are kept as values.
Imports System.Windows.Forms

Public Enum LineWrappingMode
    None
    Word
End Enum

Public Class Scintilla
    Inherits TextBox

    Public ReadOnly Property LineWrapping As LineWrapping
    Public ReadOnly Property Margins As New MarginCollection
    Public ReadOnly Property Folding As New Folding

    Public Sub New()
        Me.Multiline = True
        Me.ScrollBars = ScrollBars.Both
        Me.WordWrap = False
        LineWrapping = New LineWrapping(Me)
    End Sub
End Class

Public Class LineWrapping
    Private ReadOnly owner As TextBox

    Friend Sub New(ByVal owner As TextBox)
        Me.owner = owner
    End Sub

    Public Property Mode As LineWrappingMode
        Get
            Return If(owner.WordWrap, LineWrappingMode.Word, LineWrappingMode.None)
        End Get
        Set(ByVal value As LineWrappingMode)
            owner.WordWrap = (value = LineWrappingMode.Word)
        End Set
    End Property
End Class

Public Class MarginCollection
    Public ReadOnly Property Margin2 As New Margin
End Class

Public Class Margin
    Public Property Width As Integer
End Class

Public Class Folding
    Public Property IsEnabled As Boolean
    Public Property UseCompactFolding As Boolean
End Class
