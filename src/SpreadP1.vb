''' <summary>The program's grid: the FarPoint spread the report forms fill.</summary>
Public Class SpreadP1
    Inherits FarPoint.Win.Spread.FpSpread
End Class
