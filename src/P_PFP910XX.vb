' 염가공 daily reports (일보): by customer (_6) or sales team (_3), per day, or per month with M.

Public Class P_PFP91001_CUSTOMER_3
    Inherits P_REPORT_MOVE

    ''' <summary>
    ''' Each class in this file has only this parameterless constructor and forwards five fixed
    ''' strings to the P_REPORT_MOVE constructor. It can therefore be created with New and no
    ''' arguments, and what a report returns is decided by these strings together with
    ''' P_REPORT_MOVE, not by anything declared here.
    ''' </summary>
    Public Sub New()
        ' Every class in this file passes its arguments in the same order: a report kind, a
        ' USP_MOVE_ name, "3" or "6" matching the class suffix, "D" (or "M" when the class name
        ' ends in M), and "DYEING", which all of them pass. As Visual Basic requires, the
        ' MyBase.New call stays the first statement of New.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "3", "D", "DYEING")
    End Sub
End Class

''' <summary>
''' Differs from P_PFP91001_CUSTOMER_3 only in the fourth argument, "M" in place of "D". Every M
''' class in this file is built from its unsuffixed twin the same way, with the other four arguments
''' unchanged.
''' </summary>
Public Class P_PFP91001_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "3", "M", "DYEING")
    End Sub
End Class

''' <summary>
''' The _6 classes differ from their _3 twins only in the third argument, "6" in place of "3";
''' report kind, USP name and "DYEING" stay the same.
''' </summary>
Public Class P_PFP91001_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "6", "D", "DYEING")
    End Sub
End Class

''' <summary>
''' Combines both switches, "6" and "M". Each quantity report number from 91001 to 91014 comes as
''' exactly four classes, _3, _3M, _6 and _6M, and all four pass the same USP name.
''' </summary>
Public Class P_PFP91001_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "6", "M", "DYEING")
    End Sub
End Class

''' <summary>
''' Report numbers map one to one onto USP names in this file: 91001 passes USP_MOVE_INPUT_Q, 91002
''' passes USP_MOVE_OUTPUT_Q, and no two numbers here share a name.
''' </summary>
Public Class P_PFP91002_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Throughout the file, every USP name ending in _Q is paired with "P_REPORT_QTY" and every
        ' name ending in _A with "P_REPORT_AMT".
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91002_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91002_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91002_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91003_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' USP_MOVE_ORDER_Q is also passed by the 92003 classes, which differ from these only by
        ' passing "PRINT" in place of "DYEING".
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91003_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91003_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91003_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91004_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' USP_MOVE_BATCH_Q is passed only by these four 91004 classes; no "PRINT" class uses it.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BATCH_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91004_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BATCH_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91004_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BATCH_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91004_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BATCH_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91005_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' USP_MOVE_INSERT_Q also serves the "PRINT" daily report 92002. INSERT is also the second
        ' operand of the 92501 stock name USP_MOVE_COLOR_IN_LESS_INSERT_ASOF_Q.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91005_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91005_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91005_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91006_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Shared with the 92005 classes, which pass the same arguments apart from "PRINT".
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91006_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91006_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91006_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PLAN_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91007_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' P_PFP91402_CUSTOMER passes exactly the arguments of the _6 variant of this number.
        ' PRODUCT is also the first operand of the 91502 and 92502 stock names.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91007_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91007_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91007_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91008_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Shared with the 92007 classes under "PRINT".
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91008_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91008_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91008_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_MID_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91009_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' FINISH is the second operand of the 91502 stock name and the first operand of 91503, so
        ' this daily report is linked by name to two stock reports.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91009_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91009_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91009_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91010_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Shared with the 92009 classes under "PRINT".
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91010_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91010_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91010_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSPECT_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91011_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' USP_MOVE_COLOR_IN_Q is passed with "DYEING" here and with "PRINT" by 92001 and 92401.
        ' COLOR_IN is also an operand in the 91503, 91504 and 92501 stock names.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91011_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91011_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91011_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91012_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Only "DYEING" classes pass a COLOR_OUT name: this report and the 91504 stock report,
        ' where it is the second operand. No "PRINT" class uses it.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_OUT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91012_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_OUT_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91012_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_OUT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91012_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_OUT_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91013_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Shared with the 92012 classes under "PRINT".
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91013_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91013_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91013_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_IN_Q", "6", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91014_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Shared with the 92015 classes under "PRINT".
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91014_CUSTOMER_3M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "3", "M", "DYEING")
    End Sub
End Class

Public Class P_PFP91014_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91014_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_RETURN_OUT_Q", "6", "M", "DYEING")
    End Sub
End Class

''' <summary>
''' From 91017 on, the report kind is "P_REPORT_AMT" and the USP names end in _A. Amount reports
''' come only as _6 and _6M; no class in any of these files passes "P_REPORT_AMT" together with "3".
''' </summary>
Public Class P_PFP91017_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91017_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "M", "DYEING")
    End Sub
End Class

''' <summary>
''' USP_MOVE_PAYMENT_A is shared with the 92017 classes under "PRINT".
''' </summary>
Public Class P_PFP91018_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91018_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "M", "DYEING")
    End Sub
End Class

''' <summary>
''' USP_MOVE_PAY_CHARGE_A is passed only by the two 91019 classes.
''' </summary>
Public Class P_PFP91019_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAY_CHARGE_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91019_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAY_CHARGE_A", "6", "M", "DYEING")
    End Sub
End Class

''' <summary>
''' USP_MOVE_PAY_PAYMENT_A is passed only by the two 91020 classes.
''' </summary>
Public Class P_PFP91020_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAY_PAYMENT_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP91020_CUSTOMER_6M
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' This is the last M twin in the file. Like 91017 to 91019, 91020 is declared with no _3
        ' or _3M class.
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAY_PAYMENT_A", "6", "M", "DYEING")
    End Sub
End Class
