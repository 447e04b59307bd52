' Invoice reports (송장관리): the process comes from the caption, (편직) ... (종합).

Public Class P_DEPOSIT_CHARGE
    Inherits P_REPORT_PROCESS

    ''' <summary>
    ''' Every invoice class passes the base the same "6" and "D", and differs only in its name pair:
    ''' amount procedures (ending _A) go with P_REPORT_AMT, quantity ones (_Q) with P_REPORT_QTY.
    ''' </summary>
    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D")
    End Sub
End Class

''' <summary>
''' Runs the same USP_MOVE_PAYMENT_A as the P_PFP90010 status classes, but through P_REPORT_PROCESS,
''' which takes four values and no DYEING or PRINT.
''' </summary>
Public Class P_DEPOSIT_PAYMENT
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "D")
    End Sub
End Class

Public Class P_INPUT_RETURN
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_RETURN_Q", "6", "D")
    End Sub
End Class

Public Class P_INSERT_CARRY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_CARRY_Q", "6", "D")
    End Sub
End Class

Public Class P_ORD_CANCEL
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORD_CANCEL_Q", "6", "D")
    End Sub
End Class

Public Class P_OUPUT_CARRY
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_CARRY_Q", "6", "D")
    End Sub
End Class

Public Class P_PROD_DEFECTIVE
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PROD_DEFECTIVE_Q", "6", "D")
    End Sub
End Class
