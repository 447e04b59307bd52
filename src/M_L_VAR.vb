Imports System.Data.SqlClient

''' <summary>
''' The program's shared state: the logged-in user and server (Pub), the one connection to the
''' company database (cn) and the work variables the modules and forms share.
''' </summary>
Module M_L_VAR

    ''' <summary>
    ''' The shared connection. Its server and database come from My.Settings; SqlClient opens it
    ''' without encryption, as the company's server expects.
    ''' </summary>
    Public cn As New SqlConnection("Data Source=" & My.Settings.SERVER & ";Initial Catalog=" & My.Settings.DATABASE & ";User ID=" & My.Settings.DBUSER & ";Password=" & My.Settings.DBPASSWORD & ";Encrypt=False")

End Module
