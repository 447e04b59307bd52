' B/T reports (B/T 일보) by sales team: received, in progress, sent and adopted, and what is still open between them.

Public Class P_PFP91701_CUSTOMER_3
    Inherits P_REPORT_MOVE

    ''' <summary>
    ''' Every class in this file passes "3", "D" and "DYEING", so, unlike 910xx, these reports have
    ''' no _6 or M variants.
    ''' </summary>
    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BT_RECEIVE_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91702_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BT_PROGRESS_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91703_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' The _LESS_ names pair neighbouring stages: 91703 is RECEIVE less PROGRESS (91701,
        ' 91702), 91705 is PROGRESS less SEND (91702, 91704), and 91707 is SEND less ADOPT (91704,
        ' 91706). None of them carries the _ASOF ending of the 915xx stock names.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BT_RECEIVE_LESS_BT_PROGRESS_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91704_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BT_SEND_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91705_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BT_PROGRESS_LESS_BT_SEND_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91706_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BT_ADOPT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91707_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BT_SEND_LESS_BT_ADOPT_Q", "3", "D", "DYEING")
    End Sub
End Class
