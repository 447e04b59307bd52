' Stock reports (재고 일보) of 염가공 (915xx) and 나염 (925xx): what came in less what went out, up to the end date.

Public Class P_PFP91501_CUSTOMER_3
    Inherits P_REPORT_MOVE

    ''' <summary>
    ''' Each USP name here joins two stage names with _LESS_ and ends in _ASOF. The two operands in
    ''' this first name, INPUT and OUTPUT, are the names that the daily reports 91001 and 91002 pass
    ''' on their own.
    ''' </summary>
    Public Sub New()
        ' Only "D" is passed: no stock report in this file has an M variant, and every number
        ' comes as exactly one _3 class and one _6 class, differing only in the third argument.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_LESS_OUTPUT_ASOF_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91501_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_LESS_OUTPUT_ASOF_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91502_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' The names chain from here on: FINISH is subtracted here and is the first operand of
        ' 91503, whose subtracted COLOR_IN is in turn the first operand of 91504.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_LESS_FINISH_ASOF_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91502_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_LESS_FINISH_ASOF_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91503_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_LESS_COLOR_IN_ASOF_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91503_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_LESS_COLOR_IN_ASOF_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91504_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_LESS_COLOR_OUT_ASOF_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91504_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_LESS_COLOR_OUT_ASOF_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP92501_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' The "PRINT" stock names use other stages: COLOR_IN less INSERT, then PRODUCT less
        ' FINISH, FINISH less GOODS_IN, and GOODS_IN less GOODS_OUT.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_LESS_INSERT_ASOF_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92501_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_LESS_INSERT_ASOF_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92502_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Same USP name as 91502; only the last argument, "PRINT" in place of "DYEING", tells the
        ' two apart.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_LESS_FINISH_ASOF_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92502_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_LESS_FINISH_ASOF_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92503_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' FINISH links 92502 to 92503, just as it links 91502 to 91503 on the "DYEING" side.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_LESS_GOODS_IN_ASOF_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92503_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_LESS_GOODS_IN_ASOF_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92504_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' GOODS_IN and GOODS_OUT here match the names that 92010 and 92011 pass on their own.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_IN_LESS_GOODS_OUT_ASOF_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92504_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_IN_LESS_GOODS_OUT_ASOF_Q", "6", "D", "PRINT")
    End Sub
End Class
