Imports System.Data.SqlClient

''' <summary>The program's database calls (M_G_DB, M_L_CODE) against the stand-in server.</summary>
Public Class DbTests
    Public Sub New()
        ' xUnit builds a new instance for each test, so every test here starts by connecting.
        Server.Connect()
    End Sub

    <Fact>
    Public Sub AFailedStatementReachesTheProgramAsASqlException()
        ' SqlDS does not swallow a missing table: the server's error comes out, and its message
        ' names the table.
        Dim ex As SqlException = Assert.Throws(Of SqlException)(Function() M_G_DB.SqlDS("SELECT * FROM NO_SUCH_TABLE", cn))
        Assert.Contains("NO_SUCH_TABLE", ex.Message)
        ' The connection goes on serving.
        Assert.Equal(3, M_G_DB.SqlDS("SELECT * FROM PFK7101", cn).Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub AProcedureTakesItsValuesByPositionWithTrailingEmptyOnes()
        ' Values fill the procedure's parameters in order, and the trailing empty strings stand
        ' for the conditions left unset.
        Dim parts As DataTable = M_G_DB.PrcDS("[SP_HLPTSL155A_SEARCH_1_NEW]", cn, "000101", "H1", "", "", "", "", "").Tables(0)
        Assert.Equal({"P11", "P12"}, parts.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("PART_CODE"))))
        Dim teams As DataTable = M_G_DB.PrcDS("[SP_HLPTSL157A_SEARCH_1_NEW]", cn, "000101", "H1", "P12", "", "", "", "", "").Tables(0)
        Assert.Equal("영업2팀", teams.Rows.Cast(Of DataRow).Single()("TEAM_NAME"))
        ' Values that the procedure rejects come back as a SqlException, not as an empty table.
        Assert.Throws(Of SqlException)(Function() M_G_DB.PrcDS("[SP_HLPTSL154A_SEARCH_1_NEW]", cn, "000101", "", "", "", "", "", "", "", ""))
    End Sub

    <Fact>
    Public Sub TheApprovalKeyIsTheNextNumberOfTheDay()
        ' Each day is counted on its own, so one day expects its second key and another day its
        ' first.
        Assert.Equal("2", M_L_CODE.KEY_COUNT_APPROVAL_ISEQ("20261201"))
        Assert.Equal("1", M_L_CODE.KEY_COUNT_APPROVAL_ISEQ("20261202"))
    End Sub

    <Fact>
    Public Sub AnOrderFileFillsItsCustomerBuyerStyleAndPo()
        Dim fields As TextSelect() = {New TextSelect, New TextSelect, New TextSelect, New TextSelect, New TextSelect}
        ' The 12-character number is shown split 4-1-4-3, so 2601A0001001 becomes 2601-A-0001-001,
        ' while Code keeps the plain form; codes are checked on the first three fields only.
        M_L_CODE.INFO_FILENO("2601A0001001", fields(0), fields(1), fields(2), fields(3), fields(4))
        Assert.Equal({"2601-A-0001-001", "한빛섬유", "NORTH LINE", "PO-1001", "ST-1001"}, fields.Select(Function(f) f.Data))
        Assert.Equal({"2601A0001001", "000101", "B00001"}, fields.Take(3).Select(Function(f) f.Code))
    End Sub
End Class
