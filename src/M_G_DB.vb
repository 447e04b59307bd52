Imports System.Data.SqlClient

''' <summary>The database calls: a query into a DataSet or a reader, and a stored procedure.</summary>
Module M_G_DB

    Public Function SqlDS(ByVal xSQL As String, ByVal xCN As SqlConnection) As DataSet
        Dim ds As New DataSet
        Using da As New SqlDataAdapter(xSQL, xCN)
            da.Fill(ds)
        End Using
        Return ds
    End Function

    Public Function SqlDR(ByVal xSQL As String, ByVal xCN As SqlConnection) As SqlDataReader
        Return New SqlCommand(xSQL, xCN).ExecuteReader()
    End Function

    ''' <summary>
    ''' Runs the procedure with the values in order, each sent as a parameter; Nothing goes as NULL.
    ''' </summary>
    Public Function PrcDS(ByVal xPROC As String, ByVal xCN As SqlConnection, ByVal ParamArray xVALUES() As Object) As DataSet
        Dim names As New List(Of String)
        Dim command As New SqlCommand("", xCN)
        For i As Integer = 0 To xVALUES.Length - 1
            names.Add("@P" & i)
            command.Parameters.AddWithValue("@P" & i, If(xVALUES(i), DBNull.Value))
        Next
        command.CommandText = "EXEC " & xPROC & " " & String.Join(", ", names)
        Dim ds As New DataSet
        Using da As New SqlDataAdapter(command)
            da.Fill(ds)
        End Using
        Return ds
    End Function

End Module
