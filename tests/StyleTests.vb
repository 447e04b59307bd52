''' <summary>The style lookups of M_STYLE.vb (module T_STYLE) against the stand-in server's db/.</summary>
<Collection("Ui")>
Public Class StyleTests
    Public Sub New()
        Server.Connect()
    End Sub

    <Fact>
    Public Sub SearchStnoLabelsAStyleOfPFK1331FromBselJbguAndSjgu()
        Assert.True(T_STYLE.SEARCH_STNO("ST-1001"))
        Assert.Equal({"본작업", "한빛섬유", "OD-1001", "외주", "임가공", "VINA TEX"}, Fields())

        Assert.True(T_STYLE.SEARCH_STNO("ST-1002"))
        Assert.Equal({"샘플", "대성물산", "OD-1002", "자체", "수출용", ""}, Fields())

        ' No PFK1332 row and no SJGU: the in-house and catch-all labels.
        Assert.True(T_STYLE.SEARCH_STNO("ST-1003"))
        Assert.Equal({"비축", "한빛섬유", "OD-1003", "자체", "전체", "대성물산"}, Fields())
    End Sub

    <Fact>
    Public Sub SearchStnoFindsAStyleOnlyInPFK5111()
        Assert.True(T_STYLE.SEARCH_STNO("PR-2001"))
        Assert.Equal({"샘플", "대성물산", "OD-2001", "외주", "수출용", "한빛섬유"}, Fields())
    End Sub

    <Fact>
    Public Sub SearchStnoClearsTheStyleForAnUnknownNumber()
        Assert.True(T_STYLE.SEARCH_STNO("ST-1001"))
        Assert.False(T_STYLE.SEARCH_STNO("NO-SUCH"))
        Assert.Equal({"", "", "", "", "", ""}, Fields())
    End Sub

    <Fact>
    Public Sub CheckStyleSearchesTheTablesItsFlagNames()
        ' KNITTING matches the PO or sample number in the knitting tables.
        Assert.True(T_STYLE.CHECK_STYLE("", "PO-3001", "KNITTING"))
        Assert.True(T_STYLE.CHECK_STYLE("", "SMP-4001", "KNITTING"))
        Assert.False(T_STYLE.CHECK_STYLE("ST-1001", "ST-1001", "KNITTING"))
        ' COVER takes every table, but not the knitting placeholder style 샘플.
        Assert.True(T_STYLE.CHECK_STYLE("ST-1001", "", "COVER"))
        Assert.True(T_STYLE.CHECK_STYLE("KN-3001", "", "COVER"))
        Assert.True(T_STYLE.CHECK_STYLE("KS-4001", "", "COVER"))
        Assert.False(T_STYLE.CHECK_STYLE("샘플", "", "COVER"))
        ' ELSE, and no flag (as the report forms check), take the dyeing and printing tables only.
        Assert.True(T_STYLE.CHECK_STYLE("PR-2002", "", "ELSE"))
        Assert.False(T_STYLE.CHECK_STYLE("KN-3001", "", "ELSE"))
        Assert.True(T_STYLE.CHECK_STYLE("ST-1001", "", ""))
        Assert.False(T_STYLE.CHECK_STYLE("KN-3001"))
    End Sub

    <Fact>
    Public Sub SearchStnoKnittingReadsMkJstyleAndSmpMain()
        Assert.Equal({"KN-3001", "본작업", ""}, T_STYLE.SEARCH_STNO_KNITTING("KN-3001"))
        Assert.Equal({"KS-4001", "샘플", "A"}, T_STYLE.SEARCH_STNO_KNITTING("KS-4001"))
        Assert.Equal({"", "", ""}, T_STYLE.SEARCH_STNO_KNITTING("NO-SUCH"))
        ' A sample not graded yet: its NULL grade reads "", and the connection goes on serving.
        Dim command As New SqlClient.SqlCommand("INSERT INTO JWDB_VIET.DBO.SMP_MAIN VALUES (N'SMP-4002', N'KS-4002', N'샘플', NULL)", cn)
        command.ExecuteNonQuery()
        Try
            ' On the UI thread, where a message box it shows is answered.
            Dim found As String() = Nothing
            Ui.Messages.Clear()
            Ui.Run(Sub() found = T_STYLE.SEARCH_STNO_KNITTING("KS-4002"))
            Assert.Empty(Ui.Messages)
            Assert.Equal({"KS-4002", "샘플", ""}, found)
        Finally
            command.CommandText = "DELETE FROM JWDB_VIET.DBO.SMP_MAIN WHERE SMP_NO = N'SMP-4002'"
            command.ExecuteNonQuery()
        End Try
    End Sub

    Private Shared Function Fields() As String()
        With T_STYLE.D_STYLE
            Return {.PSEL, .GNAME, .ODNO, .CHK1, .CHK2, .GNAME2}
        End With
    End Function
End Class
