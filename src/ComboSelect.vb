''' <summary>A list condition: Data sets the items as a ";" separated list.</summary>
Public Class ComboSelect
    Inherits SelectBase

    Public WithEvents cboText As New ComboBox
    Public Event cboTextSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()
        cboText.DropDownStyle = ComboBoxStyle.DropDownList
        AddInput(cboText)
    End Sub

    Public Property Data As String
        Get
            ' Get reads each item with CStr, so it returns the ";" list that Set took.
            Return String.Join(";", cboText.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        End Get
        Set(ByVal value As String)
            Clear()
            ' An empty value leaves the list empty instead of adding the one blank item that Split
            ' would give.
            If value <> "" Then cboText.Items.AddRange(Split(value, ";"))
        End Set
    End Property

    Public Sub Clear()
        ' Items are touched only when no DataSource is bound.
        If cboText.DataSource Is Nothing Then cboText.Items.Clear()
    End Sub

    ''' <summary>
    ''' Passes the combo's event on unchanged, with the combo as sender.
    ''' </summary>
    Private Sub cboText_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboText.SelectedIndexChanged
        RaiseEvent cboTextSelectedIndexChanged(sender, e)
    End Sub
End Class
