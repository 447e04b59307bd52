' Sample reports (견본 일보) by sales team.

Public Class P_PFP92601_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Each of the five classes here passes the same layout, sales-team grouping "3", day
        ' period "D" and process PRINT; only the procedure differs, so a change to the shared
        ' arguments has to be made in all five.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_SMP_ORDER_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92602_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_SMP_DRAW_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92603_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_SMP_PLATE_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92604_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_SMP_COLOR_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92605_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_SMP_SAMPLE_Q", "3", "D", "PRINT")
    End Sub
End Class
