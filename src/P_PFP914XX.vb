' Reports by item (품목별 현황) of 염가공 (914xx) and 나염 (924xx).

Public Class P_PFP91401_CUSTOMER
    Inherits P_REPORT_MOVE

    ''' <summary>
    ''' P_PFP91401_CUSTOMER passes exactly the same five arguments as P_PFP91001_CUSTOMER_6, as
    ''' 91402 does with 91007_6 and 91403 with 91017_6. Nothing in these constructors sets the item
    ''' reports apart from the daily ones.
    ''' </summary>
    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91402_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91403_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP92401_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' The 924xx classes mirror 914xx with "PRINT": 92401, 92402 and 92403 match 92001_6,
        ' 92006_6 and 92016_6 argument for argument.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92402_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92403_CUSTOMER
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D", "PRINT")
    End Sub
End Class
