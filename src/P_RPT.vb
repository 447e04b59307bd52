' The additional reports (추가 레포트): knitting, the process reports that take Pub.GJCODE, and the process cover sheets.

Public Class P_PROCESS_MID_COVER
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("공정커버지", "", "GJ", "C")
    End Sub
End Class

Public Class P_RPT_KNITTING
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PROCESS_Q", "6", "D", "KNITTING")
    End Sub
End Class

Public Class P_RPT_REPORT_GONG
    Inherits P_REPORT_PROCESS

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PROCESS_Q", "6", "D")
    End Sub
End Class
