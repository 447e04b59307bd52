Imports System.Data.SqlClient

''' <summary>
''' Points the program's server setting and its shared connection at the stand-in that tests/run
''' started (CALVENEX_SERVER), and opens the connection.
''' </summary>
Public Module Server
    Public Sub Connect()
        Calvenex.My.MySettings.Default.SERVER = Environment.GetEnvironmentVariable("CALVENEX_SERVER")
        If cn.State = ConnectionState.Open Then Return
        cn.ConnectionString = New SqlConnectionStringBuilder(cn.ConnectionString) With {.DataSource = Calvenex.My.MySettings.Default.SERVER}.ConnectionString
        cn.Open()
    End Sub
End Module
