''' <summary>
''' A text condition: Data is the text shown, Code the key behind it (a customer code, say). The
''' title button opens the matching pick-list in the forms that handle btnTitleClick.
''' </summary>
Public Class TextSelect
    Inherits SelectBase

    Public WithEvents txtText As New TextBox
    Public Property Code As String = ""
    Public Property TextBoxConnection As Object
    Public Property TextBoxSource As Object
    Public Property TextBoxSQL As Object
    Public Event txtTextLostFocus(ByVal sender As Object, ByVal e As EventArgs)
    Public Event txtTextKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)

    Public Sub New()
        AddInput(txtText)
    End Sub

    Public Property Data As String
        Get
            Return txtText.Text
        End Get
        Set(ByVal value As String)
            txtText.Text = value
        End Set
    End Property

    Public Property TextForeColor As Color
        Get
            Return txtText.ForeColor
        End Get
        Set(ByVal value As Color)
            If value <> Color.Empty Then txtText.ForeColor = value
        End Set
    End Property

    Private Sub txtText_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtText.LostFocus
        RaiseEvent txtTextLostFocus(sender, e)
    End Sub

    Private Sub txtText_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtText.KeyDown
        RaiseEvent txtTextKeyDown(sender, e)
    End Sub
End Class
