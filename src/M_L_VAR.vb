Imports System.Data.SqlClient

''' <summary>
''' The program's shared state: the logged-in user and server (Pub), the one connection to the
''' company database (cn) and the work variables the modules and forms share.
''' </summary>
Module M_L_VAR

    Public Structure PUB_AREA
        Public NAM As String        '사용자 이름 (Nothing until a login succeeds)
        Public SER As String        '서버
        Public DBS As String        '데이타베이스
        Public POS As String        '사용자 권한
        Public DAT As String        '작업일자 (yyyyMMdd)
        Public SAJ As String        '사업장
        Public GJCODE As String     '공정 코드: the process the last process report handler chose
    End Structure

    Public Pub As PUB_AREA

    ''' <summary>
    ''' The shared connection. Its server and database come from My.Settings; SqlClient opens it
    ''' without encryption, as the company's server expects.
    ''' </summary>
    Public cn As New SqlConnection("Data Source=" & My.Settings.SERVER & ";Initial Catalog=" & My.Settings.DATABASE & ";User ID=" & My.Settings.DBUSER & ";Password=" & My.Settings.DBPASSWORD & ";Encrypt=False")

    Public cmd As SqlCommand
    Public SQL As String
    Public SQL88 As String
    Public DS01 As DataSet

End Module
