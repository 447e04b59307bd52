''' <summary>Check boxes for a ";" separated list; objCHECK(0) = True checks the first.</summary>
Public Class CheckSelect
    Inherits SelectBase

    Private ReadOnly pnlItems As New FlowLayoutPanel

    Public Sub New()
        AddInput(pnlItems)
    End Sub

    ''' <summary>
    ''' Get joins the box captions with ";" whatever their checked state, so it returns the list
    ''' that was set, not the checked items.
    ''' </summary>
    Public Property Data As String
        Get
            Return String.Join(";", pnlItems.Controls.Cast(Of Control).Select(Function(c) c.Text))
        End Get
        Set(ByVal value As String)
            ' Set drops all old boxes and their checks, and each new box takes AllChecked as it
            ' stands now, so set AllChecked before Data.
            pnlItems.Controls.Clear()
            ' An empty value still gives one box with empty text, because Split returns one
            ' element.
            For Each item As String In Split(value, ";")
                pnlItems.Controls.Add(New CheckBox With {.Text = item, .AutoSize = True, .Checked = AllChecked})
            Next
        End Set
    End Property

    ''' <summary>Whether the boxes start checked.</summary>
    Public Property AllChecked As Boolean

    Public ReadOnly Property objCheck(ByVal xINDEX As Integer) As CheckBox
        Get
            Return CType(pnlItems.Controls(xINDEX), CheckBox)
        End Get
    End Property

    Default Public Property Item(ByVal xINDEX As Integer) As Boolean
        Get
            Return objCheck(xINDEX).Checked
        End Get
        Set(ByVal value As Boolean)
            objCheck(xINDEX).Checked = value
        End Set
    End Property
End Class
