''' <summary>
''' A report on the process cover sheet's form (P_REPORT_FORMAT) that names only what differs: its
''' layout in REPORT_XML, its procedure, and the three fixed arguments (grouping: customer "6" or
''' sales team "3"; period: day "D" or month "M"; process code or "ALL").
''' </summary>
Public Class P_REPORT_MOVE
    Inherits P_REPORT_FORMAT

    Protected Sub New(ByVal xREPORT As String, ByVal xPROC As String, ByVal xRSEL As String, ByVal xPERIOD As String, ByVal xRGCD As String)
        Name = Me.GetType().Name
        xREPORT_NAME = xREPORT
        xPROCEDURE = xPROC
        xR_SEL = xRSEL
        xSEL = xPERIOD
        xRGCD_CODE = xRGCD
    End Sub

    ' The header names the report by the caption its menu item gave; the cover sheet, searching
    ' each sheet's own procedure, keeps its titles.
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        If xPROCEDURE <> "" Then xREPORT_TITLE = Text
        MyBase.OnLoad(e)
    End Sub
End Class

''' <summary>
''' A report whose process is not fixed by its class: the caption carries it, as "(편직)...(편직)" or
''' "KNITTING_MID_COVER_KNITTING" ("(종합)" and "WHOLE_PROCESS_COVER" take all processes), and
''' otherwise it is Pub.GJCODE, which the menu sets before the form is built.
''' </summary>
Public Class P_REPORT_PROCESS
    Inherits P_REPORT_MOVE

    Private Shared ReadOnly PROCESS_NAMES As String() = {"편직", "KNITTING", "염색", "DYEING", "나염", "PRINT", "기모", "BRUSH", "종합", "ALL"}

    Protected Sub New(ByVal xREPORT As String, ByVal xPROC As String, ByVal xRSEL As String, ByVal xPERIOD As String)
        MyBase.New(xREPORT, xPROC, xRSEL, xPERIOD, "ALL")
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        xRGCD_CODE = PROCESS_CODE(Text)
        MyBase.OnLoad(e)
    End Sub

    Public Shared Function PROCESS_CODE(ByVal xCAPTION As String) As String
        If xCAPTION.StartsWith("(") Then
            Dim i As Integer = Array.IndexOf(PROCESS_NAMES, Mid(xCAPTION, 2, InStr(xCAPTION, ")") - 2))
            If i >= 0 Then Return PROCESS_NAMES(i + 1)
        End If
        If xCAPTION = "WHOLE_PROCESS_COVER" Then Return "ALL"
        If InStr(xCAPTION, "_MID_COVER_") > 0 Then Return Split(xCAPTION, "_")(0)
        Return Pub.GJCODE
    End Function
End Class
