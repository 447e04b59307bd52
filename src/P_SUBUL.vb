' Receipt and payment reports (수불관리) in quantity (SBQTY) and amount (SBAMT): the process comes from the caption.

Public Class P_DEPOSIT_CHARGE_SBAMT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        ' Like every class in this file, it passes grouping "6", day "D" and no process.
        ' P_REPORT_PROCESS takes the process from the form's caption when it loads, so one class
        ' serves each process that its menu caption names.
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D")
    End Sub
End Class

Public Class P_DEPOSIT_CHARGE_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        ' In each class here the layout and the procedure's suffix agree: SBQTY takes P_REPORT_QTY
        ' with a _Q procedure, and SBAMT takes P_REPORT_AMT with an _A procedure.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_CHARGE_Q", "6", "D")
    End Sub
End Class

Public Class P_DEPOSIT_PAYMENT_SBAMT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "D")
    End Sub
End Class

Public Class P_FABRIC_OUTPUT_SBAMT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_OUTPUT_A", "6", "D")
    End Sub
End Class

Public Class P_FABRIC_OUTPUT_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "6", "D")
    End Sub
End Class

Public Class P_FABRIC_PROD_SBAMT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PRODUCT_A", "6", "D")
    End Sub
End Class

Public Class P_FABRIC_PROD_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "D")
    End Sub
End Class

Public Class P_ORDERS_SBAMT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_ORDER_A", "6", "D")
    End Sub
End Class

Public Class P_ORDERS_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "6", "D")
    End Sub
End Class

Public Class P_OVERALL_SBAMT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        ' The overall pair names the _ALL_ procedures, but its process still comes from the
        ' caption like the others. It becomes "ALL" only for a "(종합)" or WHOLE_PROCESS_COVER
        ' caption.
        MyBase.New("P_REPORT_AMT", "USP_MOVE_ALL_A", "6", "D")
    End Sub
End Class

Public Class P_OVERALL_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ALL_Q", "6", "D")
    End Sub
End Class

Public Class P_RECEIVABLE_SBAMT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        ' The receivable report and P_Y_F_STOCK_SBQTY name as-of procedures: charge less payment
        ' here, and input less insert for the stock.
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_LESS_PAYMENT_ASOF_A", "6", "D")
    End Sub
End Class

Public Class P_Y_F_INPUT_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "6", "D")
    End Sub
End Class

Public Class P_Y_F_INSERT_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "6", "D")
    End Sub
End Class

Public Class P_Y_F_STOCK_SBQTY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_LESS_INSERT_ASOF_Q", "6", "D")
    End Sub
End Class
