' Settlement statements (정산내역서) of dyeing, dyeing finishing, printing and printing finishing.

Public Class P_PFP94201_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' The four settlement classes pair two procedures with two processes: 94201 and 94203
        ' share USP_MOVE_SETTLE_A for DYEING and PRINT, 94202 and 94204 share the finishing
        ' procedure, all by customer "6" per day.
        MyBase.New("P_REPORT_AMT", "USP_MOVE_SETTLE_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP94202_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_SETTLE_FINISH_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP94203_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_SETTLE_A", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP94204_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_SETTLE_FINISH_A", "6", "D", "PRINT")
    End Sub
End Class
