Imports System.Data.SqlClient

''' <summary>The customer most recently found (PFK7101, or TSL15 for knitting), as M_STYLE keeps the style.</summary>
Module T_CUSTOMER
    Public D_CUSTOMER As T_CUSTOMER_AREA
    Public Structure T_CUSTOMER_AREA
        Public GCODE As String
        Public GNAME As String
    End Structure

    ''' <summary>True and D_CUSTOMER filled when the customer code exists among the active customers.</summary>
    Public Function SEARCH_CUSTOMER(ByVal xSAJ As String, ByVal xGCODE As String) As Boolean
        Dim command As New SqlCommand("SELECT * FROM PFK7101 WHERE K7101_XCHK = '1' AND K7101_GCODE = @GCODE", cn)
        command.Parameters.AddWithValue("@GCODE", xGCODE)
        Using dr As SqlDataReader = command.ExecuteReader()
            If Not dr.Read() Then Return False
            MOVE_CUSTOMER(dr)
        End Using
        Return True
    End Function

    ''' <summary>Fills D_CUSTOMER from a customer row: PFK7101's, or the knitting company's (TSL15: KCODE, KNAME).</summary>
    Public Sub MOVE_CUSTOMER(ByVal drCUSTOMER As SqlDataReader)
        Dim xKNITTING As Boolean = Enumerable.Range(0, drCUSTOMER.FieldCount).Any(Function(i) drCUSTOMER.GetName(i) = "KNAME")
        D_CUSTOMER.GCODE = Trim(drCUSTOMER(If(xKNITTING, "KCODE", "K7101_GCODE")))
        D_CUSTOMER.GNAME = Trim(drCUSTOMER(If(xKNITTING, "KNAME", "K7101_GNAME")))
    End Sub
End Module
