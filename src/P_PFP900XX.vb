' 염가공 and 나염 status reports (현황): by customer (_6) or sales team (_3); the _P classes are the printing (나염) ones and a trailing w the amount (금액) ones.

Public Class P_PFP90000_CUSTOMER_3
    Inherits P_REPORT_MOVE

    ''' <summary>
    ''' Each class here holds only a constructor that hands P_REPORT_MOVE five values. The first two
    ''' are P_REPORT_QTY with a procedure ending in _Q, or P_REPORT_AMT with one ending in _A. Then
    ''' come "3" or "6" as the class name ends, always "D", and DYEING for names without _P or PRINT
    ''' for names with it. A new report is one more such class, and its first two values must be
    ''' changed together so that the name and the procedure agree.
    ''' </summary>
    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90000_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "6", "D", "DYEING")
    End Sub
End Class

''' <summary>
''' Differs from P_PFP90000_CUSTOMER_3 only in its last value: for 90000 and 90001 both kinds run
''' the same procedure, and the kind argument is the only difference between them.
''' </summary>
Public Class P_PFP90000_CUSTOMER_P_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "3", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' A w class keeps the number, key and kind of its plain twin and swaps both the first value and
''' the procedure to their amount forms. For example, P_PFP90000_CUSTOMER_P_3 sends P_REPORT_QTY
''' with USP_MOVE_ORDER_Q, and this one sends P_REPORT_AMT with USP_MOVE_ORDER_A.
''' </summary>
Public Class P_PFP90000_CUSTOMER_P_3w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_ORDER_A", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90000_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_ORDER_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90000_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_ORDER_A", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90001_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90001_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90001_CUSTOMER_P_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90001_CUSTOMER_P_3w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_INPUT_A", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90001_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INPUT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90001_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_INPUT_A", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' From 90002 on, a number no longer names the same procedure for both kinds: dyeing runs BATCH,
''' INSERT and PRODUCT under 90002 to 90004, while printing runs INSERT, PRODUCT and FINISH under
''' the same numbers, one step ahead.
''' </summary>
Public Class P_PFP90002_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BATCH_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90002_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_BATCH_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90002_CUSTOMER_P_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Runs the procedure that dyeing runs under 90003 (P_PFP90003_CUSTOMER_3); only the PRINT
        ' value tells the two apart.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90002_CUSTOMER_P_3w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_INSERT_A", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90002_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90002_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_INSERT_A", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90003_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90003_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_INSERT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90003_CUSTOMER_P_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' Shares USP_MOVE_PRODUCT_Q with the dyeing 90004 classes, not with the dyeing 90003 ones
        ' above.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90003_CUSTOMER_P_3w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PRODUCT_A", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90003_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90003_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PRODUCT_A", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90004_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90004_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PRODUCT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90004_CUSTOMER_P_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' No dyeing class here runs FINISH; printing reaches it at 90004.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90004_CUSTOMER_P_3w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_FINISH_A", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90004_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_FINISH_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90004_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_FINISH_A", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' At 90005 the two kinds meet again: every 90005 class runs USP_MOVE_OUTPUT_Q or its _A form,
''' whatever its kind.
''' </summary>
Public Class P_PFP90005_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90005_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90005_CUSTOMER_P_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90005_CUSTOMER_P_3w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_OUTPUT_A", "3", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90005_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_OUTPUT_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90005_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_OUTPUT_A", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' 90006 splits the kinds once more: dyeing runs COLOR_IN, while printing (P_PFP90006_CUSTOMER_P_6)
''' runs CHARGE, which dyeing reaches only at 90008.
''' </summary>
Public Class P_PFP90006_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90006_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_IN_Q", "6", "D", "DYEING")
    End Sub
End Class

''' <summary>
''' Printing 90006 and 90007 each have customer ("6") classes only: one quantity class and one w
''' amount class.
''' </summary>
Public Class P_PFP90006_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_CHARGE_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90006_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' Dyeing 90007 by customer is the separate P_PFP90007_CUSTOMER_6 form, which fills its own sheet
''' through USP_PFP90007_SEARCH_1_NEW; the _3 form here runs COLOR_OUT.
''' </summary>
Public Class P_PFP90007_CUSTOMER_3
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_COLOR_OUT_Q", "3", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90007_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        ' CHARGE_FINISH, which dyeing runs under 90009.
        MyBase.New("P_REPORT_QTY", "USP_MOVE_CHARGE_FINISH_Q", "6", "D", "PRINT")
    End Sub
End Class

Public Class P_PFP90007_CUSTOMER_P_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_FINISH_A", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' From 90008 on, every class sends "6", and all but P_PFP90010_CUSTOMER_P_6 are dyeing. 90008 and
''' 90009 run CHARGE and CHARGE_FINISH, which printing runs under 90006 and 90007.
''' </summary>
Public Class P_PFP90008_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_CHARGE_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90008_CUSTOMER_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90009_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_CHARGE_FINISH_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90009_CUSTOMER_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_CHARGE_FINISH_A", "6", "D", "DYEING")
    End Sub
End Class

''' <summary>
''' Has no w in its name yet sends the amount pair: every 90010 class, and P_PFP90012_CUSTOMER_6,
''' sends P_REPORT_AMT with an _A procedure.
''' </summary>
Public Class P_PFP90010_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "D", "DYEING")
    End Sub
End Class

''' <summary>
''' Runs the same USP_MOVE_PAYMENT_A as P_DEPOSIT_PAYMENT among the invoice reports, which passes no
''' DYEING or PRINT value.
''' </summary>
Public Class P_PFP90010_CUSTOMER_P_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAYMENT_A", "6", "D", "PRINT")
    End Sub
End Class

''' <summary>
''' The PAY_ procedures: 90011 has a quantity class and a w amount class, while 90012 has only the
''' amount one.
''' </summary>
Public Class P_PFP90011_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_QTY", "USP_MOVE_PAY_CHARGE_Q", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90011_CUSTOMER_6w
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAY_CHARGE_A", "6", "D", "DYEING")
    End Sub
End Class

Public Class P_PFP90012_CUSTOMER_6
    Inherits P_REPORT_MOVE

    Public Sub New()
        MyBase.New("P_REPORT_AMT", "USP_MOVE_PAY_PAYMENT_A", "6", "D", "DYEING")
    End Sub
End Class
