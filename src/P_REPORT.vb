Imports System.Data.SqlClient

''' <summary>
''' The print settings of the reports (T_REPORT), which form_print_setting_VS1 reads through
''' T_REPORT.SEARCH_REPORT: the report name (its layout file's name), top and bottom margins, the
''' last repeated row, orientation and centering. 검색 lists them, 추가 saves the one in the fields
''' (a new name adds a row, a known one changes it) and 삭제 deletes it; a click on a row fills the
''' fields.
''' </summary>
Public Class P_REPORT
    Inherits B_PFP1

    ''' <summary>
    ''' The grid is read-only and has no new-row line, so the table changes only through the fields
    ''' and the toolbar. Full-row selection suits CellClick, which reads the whole bound row.
    ''' </summary>
    Friend WithEvents grdREPORT As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
    Friend objNAME As New TextSelect With {.ButtonTitle = "레포트명"}
    Friend objTOP As New TextSelect With {.ButtonTitle = "위 여백"}
    Friend objBOTTOM As New TextSelect With {.ButtonTitle = "아래 여백"}
    Friend objREPEAT As New TextSelect With {.ButtonTitle = "반복 행 끝"}
    Friend objORIENT As New RadioSelect With {.ButtonTitle = "방향", .Data = "자동;세로;가로"}
    Friend objCENTER As New RadioSelect With {.ButtonTitle = "가운데", .Data = "없음;가로;세로;모두"}

    Private Sub P_REPORT_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " [" & Me.GetType().Name & "]"
        Call TLS_SET(tlsMain, New Boolean() {True, True, True, False, False}, New Boolean() {True, True, True, False, False}, Nothing)
        btnCond.Visible = False
        btnSearch.Visible = False
        Dim fields As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        For Each obj As SelectBase In New SelectBase() {objNAME, objTOP, objBOTTOM, objREPEAT, objORIENT, objCENTER}
            ' The name field is 300 wide, the two radio lists 340 and the other text fields 220,
            ' all 25 high, so the flow panel can lay them out inside the 70-high top panel.
            obj.Size = New Size(If(obj Is objNAME, 300, If(TypeOf obj Is RadioSelect, 340, 220)), 25)
            fields.Controls.Add(obj)
        Next
        ClientSize = New Size(1184, 566)
        pnlTop.Height = 70
        pnlTop.Controls.Add(fields)
        pnlMain.Controls.Add(grdREPORT)
        ' Load lists the table at once, so the grid is already filled before any button is
        ' pressed.
        Call DATA_SEARCH()
    End Sub

    Public Overrides Sub tlbMain_Click(ByVal btn As ToolStripSplitButton)
        Try
            ' Any exception from the three actions, such as a database error, is caught and shown
            ' by MsgLogBox rather than escaping the toolbar click.
            If btn.Equals(tsbMain1) Then Call DATA_SEARCH()
            If btn.Equals(tsbMain2) Then Call DATA_SAVE()
            If btn.Equals(tsbMain3) Then Call DATA_DELETE()
        Catch ex As Exception
            MsgLogBox(ex)
        End Try
    End Sub

    Private Sub DATA_SEARCH()
        ' Each call binds a freshly read table, so the grid always shows the stored rows. Save and
        ' delete call it to show their result.
        grdREPORT.DataSource = SqlDS("SELECT * FROM T_REPORT ORDER BY REPORT_NAME", cn).Tables(0)
    End Sub

    Private Sub DATA_SAVE()
        If Trim(objNAME.Data) = "" Then
            MsgBoxEx("[레포트명]을 입력하여 주십시오.")
            Exit Sub
        End If
        ' An empty or non-numeric margin or repeat row stops the save, with that field's title in
        ' the message, before anything reaches the database.
        For Each obj As TextSelect In New TextSelect() {objTOP, objBOTTOM, objREPEAT}
            If Not IsNumeric(obj.Data) Then
                MsgBoxEx("[" & obj.ButtonTitle & "]은 숫자로 입력하여 주십시오.")
                Exit Sub
            End If
        Next
        ' This is an upsert in two statements: the UPDATE touches no row when no report has this
        ' trimmed name, and only then is the row inserted. Saving the same name twice therefore
        ' changes its settings instead of adding a duplicate.
        If EXECUTE("UPDATE T_REPORT SET MARGIN_TOP = @TOP, MARGIN_BOTTON = @BOTTOM, REPEATROWEND = @REPEAT, ORIENTATION = @ORIENT, CENTERING = @CENTER WHERE REPORT_NAME = @NAME") = 0 Then
            EXECUTE("INSERT INTO T_REPORT (REPORT_NAME, MARGIN_TOP, MARGIN_BOTTON, REPEATROWEND, ORIENTATION, CENTERING) VALUES (@NAME, @TOP, @BOTTOM, @REPEAT, @ORIENT, @CENTER)")
        End If
        Call DATA_SEARCH()
    End Sub

    Private Sub DATA_DELETE()
        ' The delete runs only after Yes. A name that is not in the table deletes nothing, and the
        ' list is still refreshed.
        If MsgBoxEx("[" & objNAME.Data & "]를 삭제하시겠습니까?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        EXECUTE("DELETE FROM T_REPORT WHERE REPORT_NAME = @NAME")
        Call DATA_SEARCH()
    End Sub

    ' Runs the statement with the fields as its parameters; the number of rows it touched.
    Private Function EXECUTE(ByVal xSQL As String) As Integer
        Dim command As New SqlCommand(xSQL, cn)
        ' Every statement gets all six parameters. The DELETE refers only to @NAME and the others
        ' go unused.
        command.Parameters.AddWithValue("@NAME", Trim(objNAME.Data))
        command.Parameters.AddWithValue("@TOP", Val(objTOP.Data))
        command.Parameters.AddWithValue("@BOTTOM", Val(objBOTTOM.Data))
        command.Parameters.AddWithValue("@REPEAT", Val(objREPEAT.Data))
        ' SelectIndex counts from 1 and the stored codes from 0. For example, 방향 "가로" is the third
        ' item, index 3, and is stored as 2. The item orders line up with the PrintOrientation and
        ' Centering numbers, and CellClick adds the 1 back.
        command.Parameters.AddWithValue("@ORIENT", objORIENT.SelectIndex - 1)
        command.Parameters.AddWithValue("@CENTER", objCENTER.SelectIndex - 1)
        ' This is the number of rows affected, which DATA_SAVE uses to choose between UPDATE and
        ' INSERT.
        Return command.ExecuteNonQuery()
    End Function

    Private Sub grdREPORT_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdREPORT.CellClick
        ' A click on the column header comes with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim row As DataRowView = CType(grdREPORT.Rows(e.RowIndex).DataBoundItem, DataRowView)
        ' The fields are filled from the bound row, so a following 추가 saves back to the same name
        ' unless 레포트명 is edited.
        objNAME.Data = row("REPORT_NAME")
        objTOP.Data = row("MARGIN_TOP")
        objBOTTOM.Data = row("MARGIN_BOTTON")
        objREPEAT.Data = row("REPEATROWEND")
        objORIENT.SelectIndex = row("ORIENTATION") + 1
        objCENTER.SelectIndex = row("CENTERING") + 1
    End Sub
End Class
