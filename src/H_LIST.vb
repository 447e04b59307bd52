''' <summary>
''' What the pick-lists share: the rows of a query, narrowed by the text typed above them; a
''' double click or Enter hands the chosen row to Pick, which fills the pipe, and closes.
''' </summary>
Public Class H_LIST
    Inherits Form

    Protected ReadOnly Pipe As C_Pipe
    Protected Friend WithEvents txtFind As New TextBox With {.Dock = DockStyle.Top}
    Protected WithEvents grdList As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Private ReadOnly listSQL As String

    Public Sub New(ByVal xPIPE As C_Pipe, ByVal xCAPTION As String, ByVal xSQL As String)
        Pipe = xPIPE
        listSQL = xSQL
        Text = xCAPTION
        Size = New Size(480, 420)
        StartPosition = FormStartPosition.CenterParent
        KeyPreview = True
        Controls.AddRange(New Control() {grdList, txtFind})
    End Sub

    ''' <summary>Fills the pipe from the chosen row.</summary>
    Protected Overridable Sub Pick(ByVal row As DataRowView)
        Pipe.RetValue = CStr(row(0))
    End Sub

    Private Sub H_LIST_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        grdList.DataSource = SqlDS(listSQL, cn).Tables(0).DefaultView
        txtFind_TextChanged(txtFind, EventArgs.Empty)
    End Sub

    ' Keeps the rows whose columns contain the typed text; text given before the rows are loaded
    ' narrows them once they are.
    Private Sub txtFind_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtFind.TextChanged
        Dim view As DataView = CType(grdList.DataSource, DataView)
        If view Is Nothing Then Exit Sub
        Dim text As String = txtFind.Text.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
        view.RowFilter = String.Join(" OR ", view.Table.Columns.Cast(Of DataColumn).Select(Function(c) "CONVERT([" & c.ColumnName & "], 'System.String') LIKE '%" & text & "%'"))
    End Sub

    Private Sub grdList_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdList.CellDoubleClick
        If e.RowIndex >= 0 Then Choose()
    End Sub

    Private Sub H_LIST_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter AndAlso grdList.CurrentRow IsNot Nothing Then Choose() : e.Handled = True
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    Friend Sub Choose()
        Pick(CType(grdList.CurrentRow.DataBoundItem, DataRowView))
        Close()
    End Sub
End Class
