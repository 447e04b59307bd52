Imports FarPoint.Win.Spread

''' <summary>Reading and writing the cells of a sheet.</summary>
Module M_SPREAD

    ''' <summary>
    ''' Writes a value into the active sheet, formatted when xFORMAT is given; DBNull becomes an
    ''' empty cell. xLOCK is part of the callers' signature.
    ''' </summary>
    Public Sub setData(ByVal spr As FpSpread, ByVal xCOL As Integer, ByVal xROW As Integer, ByVal xVALUE As Object, ByVal xFORMAT As String, ByVal xLOCK As Boolean)
        If IsDBNull(xVALUE) Then xVALUE = Nothing
        If xFORMAT <> "" AndAlso xVALUE IsNot Nothing Then xVALUE = Format(xVALUE, xFORMAT)
        spr.ActiveSheet.Cells(xROW, xCOL).Value = xVALUE
    End Sub

    Public Function getData(ByVal spr As FpSpread, ByVal xCOL As Integer, ByVal xROW As Integer) As Object
        Return spr.ActiveSheet.Cells(xROW, xCOL).Value
    End Function

    ''' <summary>Keeps a hidden value (a code) with the cell, beside what it shows.</summary>
    Public Sub setCell(ByVal spr As FpSpread, ByVal xCOL As Integer, ByVal xROW As Integer, ByVal xVALUE As Object, ByVal xFORMAT As String)
        spr.ActiveSheet.Cells(xROW, xCOL).Tag = xVALUE
    End Sub

    ''' <summary>Ends a fill: the grid lays itself out again and repaints.</summary>
    Public Sub SPR_END(ByVal spr As FpSpread)
        spr.ResumeLayout(True)
        spr.Refresh()
    End Sub

End Module
