' 나염 daily reports (일보): by customer (_6) or sales team (_3), per day, or per month with M.

Public Class P_PFP92001_CUSTOMER_3
    Inherits P_REPORT_MOVE

    ''' <summary>
    ''' Same five-argument layout as the 910xx classes, with "PRINT" as the last argument in every
    ''' class in this file. Report numbers do not line up with 910xx by USP name: 92001 passes
    ''' USP_MOVE_COLOR_IN_Q where 91001 passes INPUT, while 92003 and 91003 both pass ORDER.
    ''' </summary>
    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "3", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' Only the fourth argument changes, "M" for "D"; the other four arguments match
''' P_PFP92001_CUSTOMER_3.
''' </summary>
Public Class P_PFP92001_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "3", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' Passes "6" in place of "3"; P_PFP92401_CUSTOMER passes exactly these arguments.
''' </summary>
Public Class P_PFP92001_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' Both switches are set here, "6" and "M", completing the usual set of four classes for 92001.
''' </summary>
Public Class P_PFP92001_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' 92002 is declared as three classes, _3, _3M and _6, with no _6M among them. Its
''' USP_MOVE_INSERT_Q is also passed by 91005 under "DYEING".
''' </summary>
Public Class P_PFP92002_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92002_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "3", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' This is the last class declared for 92002; the next number returns to four variants.
''' </summary>
Public Class P_PFP92002_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' Shared with 91003, which differs only by passing "DYEING". From 92003 through 92012, every
''' number comes as exactly four classes, _3, _3M, _6 and _6M.
''' </summary>
Public Class P_PFP92003_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92003_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92003_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92003_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' USP_MOVE_WORK_ORDER_Q is passed only by these four 92004 classes; no "DYEING" class uses it.
''' </summary>
Public Class P_PFP92004_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_WORK_ORDER_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92004_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_WORK_ORDER_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92004_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_WORK_ORDER_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92004_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_WORK_ORDER_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' Shared with the 91006 classes under "DYEING".
''' </summary>
Public Class P_PFP92005_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92005_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92005_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92005_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' P_PFP92402_CUSTOMER matches the _6 variant of this number argument for argument. PRODUCT is also
''' the first operand of the 92502 stock name.
''' </summary>
Public Class P_PFP92006_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92006_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92006_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92006_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' Shared with the 91008 classes under "DYEING".
''' </summary>
Public Class P_PFP92007_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92007_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92007_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92007_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' FINISH is the second operand of the 92502 stock name and the first operand of 92503, as in the
''' 915xx stock names.
''' </summary>
Public Class P_PFP92008_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92008_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92008_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92008_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' Shared with the 91010 classes under "DYEING".
''' </summary>
Public Class P_PFP92009_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92009_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92009_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92009_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' GOODS_IN names are passed only by "PRINT" classes: this report and the 92503 and 92504 stock
''' reports.
''' </summary>
Public Class P_PFP92010_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_IN_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92010_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_IN_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92010_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_IN_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92010_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_IN_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' USP_MOVE_GOODS_OUT_Q is likewise passed only by "PRINT" classes, here and as the second operand
''' of the 92504 stock name.
''' </summary>
Public Class P_PFP92011_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_OUT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92011_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_OUT_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92011_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_OUT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92011_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_GOODS_OUT_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' Shared with the 91013 classes under "DYEING".
''' </summary>
Public Class P_PFP92012_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92012_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92012_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92012_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' USP_MOVE_RETURN_INSERT_Q is passed only by 92013, which is declared as _3, _6 and _6M, with no
''' _3M class.
''' </summary>
Public Class P_PFP92013_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_INSERT_Q", "3", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' Differs from P_PFP92013_CUSTOMER_3 only in the third argument, "6".
''' </summary>
Public Class P_PFP92013_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_INSERT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92013_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_INSERT_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' USP_MOVE_RETURN_PRODUCT_Q appears only in these four 92014 classes.
''' </summary>
Public Class P_PFP92014_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_PRODUCT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92014_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_PRODUCT_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92014_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_PRODUCT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92014_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_PRODUCT_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' Shared with the 91014 classes, which pass "DYEING" and are otherwise identical.
''' </summary>
Public Class P_PFP92015_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92015_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "3", "M", "PRINT")
    End Sub
End Class

Public Class P_PFP92015_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92015_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' This is an amount report: "P_REPORT_AMT" with an _A name, declared only with "6".
''' P_PFP92403_CUSTOMER passes exactly the arguments of this class.
''' </summary>
Public Class P_PFP92016_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP92016_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "M", "PRINT")
    End Sub
End Class

''' <summary>
''' USP_MOVE_PAYMENT_A is shared with 91018. The PAY_CHARGE_A and PAY_PAYMENT_A names are passed
''' only by the "DYEING" classes 91019 and 91020.
''' </summary>
Public Class P_PFP92017_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' This is the last class in the file. The 92017 pair mirrors the 92016 pair, differing only in the
''' USP name.
''' </summary>
Public Class P_PFP92017_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "M", "PRINT")
    End Sub
End Class
