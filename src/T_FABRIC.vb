Imports System.Data.SqlClient

''' <summary>The fabric most recently found (PFK7111).</summary>
Module T_FABRIC
    Public D_FABRIC As T_FABRIC_AREA
    Public Structure T_FABRIC_AREA
        Public FCODE As String
        Public FNAME As String
    End Structure

    ''' <summary>
    ''' On a match, D_FABRIC takes the trimmed code and name and True is returned. With no row,
    ''' D_FABRIC keeps its previous values and False is returned.
    ''' </summary>
    Public Function SEARCH_FABRIC(ByVal xSAJ As String, ByVal xFCODE As String) As Boolean
        Dim command As New SqlCommand("SELECT K7111_FCODE, K7111_FNAME FROM PFK7111 WHERE K7111_FCODE = @FCODE", cn)
        command.Parameters.AddWithValue("@FCODE", xFCODE)
        Using dr As SqlDataReader = command.ExecuteReader()
            If Not dr.Read() Then Return False
            MOVE_FABRIC(dr)
        End Using
        Return True
    End Function

    ''' <summary>
    ''' The columns are read by name, so any open reader positioned on a row with K7111_FCODE and
    ''' K7111_FNAME can be passed, not only SEARCH_FABRIC's.
    ''' </summary>
    Public Sub MOVE_FABRIC(ByVal drFABRIC As SqlDataReader)
        D_FABRIC.FCODE = Trim(drFABRIC("K7111_FCODE"))
        D_FABRIC.FNAME = Trim(drFABRIC("K7111_FNAME"))
    End Sub
End Module
