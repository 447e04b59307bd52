''' <summary>
''' What the condition controls share: a title button on the left (ButtonTitle, ButtonEnabled)
''' that raises btnTitleClick with the button as sender, and the input area beside it.
''' </summary>
Public Class SelectBase
    Inherits UserControl

    Public WithEvents btnTitle As New Button
    Public Event btnTitleClick(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()
        btnTitle.Dock = DockStyle.Left
        btnTitle.Width = 80
        btnTitle.Enabled = False
        Controls.Add(btnTitle)
    End Sub

    Public Property ButtonTitle As String
        Get
            Return btnTitle.Text
        End Get
        Set(ByVal value As String)
            btnTitle.Text = value
        End Set
    End Property

    Public Property ButtonEnabled As Boolean
        Get
            Return btnTitle.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnTitle.Enabled = value
        End Set
    End Property

    Private Sub btnTitle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTitle.Click
        RaiseEvent btnTitleClick(sender, e)
    End Sub

    ' Lays an input control beside the title button.
    Protected Sub AddInput(ByVal input As Control)
        input.Dock = DockStyle.Fill
        Controls.Add(input)
        input.BringToFront()
    End Sub
End Class
