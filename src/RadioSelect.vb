''' <summary>One choice of a ";" separated list; SelectIndex counts from 1.</summary>
Public Class RadioSelect
    Inherits SelectBase

    Private ReadOnly pnlItems As New FlowLayoutPanel
    ''' <summary>
    ''' The index is kept apart from the buttons, so SelectIndex can be set before Data builds them;
    ''' Data then checks that item.
    ''' </summary>
    Private index As Integer = 1

    Public Sub New()
        AddInput(pnlItems)
    End Sub

    Public Property Data As String
        Get
            Return String.Join(";", pnlItems.Controls.Cast(Of Control).Select(Function(c) c.Text))
        End Get
        Set(ByVal value As String)
            pnlItems.Controls.Clear()
            For Each item As String In Split(value, ";")
                Dim radio As New RadioButton With {.Text = item, .AutoSize = True}
                ' Each button records its 1-based position when it becomes checked, so a click
                ' keeps index in step with what is shown.
                AddHandler radio.CheckedChanged, Sub(s, e) If radio.Checked Then index = pnlItems.Controls.IndexOf(radio) + 1
                pnlItems.Controls.Add(radio)
            Next
            SelectIndex = index
        End Set
    End Property

    Public Property SelectIndex As Integer
        Get
            Return index
        End Get
        Set(ByVal value As Integer)
            index = value
            ' An out-of-range value, such as 0 or 5 on a four-item list, is still stored and
            ' returned but checks no button.
            If value >= 1 AndAlso value <= pnlItems.Controls.Count Then CType(pnlItems.Controls(value - 1), RadioButton).Checked = True
        End Set
    End Property
End Class
