''' <summary>
''' The typed lookups of M_L_CODE, called as their forms call them (text typed in a TextSelect, then
''' Enter), its calendars, and the DEBIT NOTE's customer field on Enter. A pick-list that should
''' not open is answered with another row, so that the test fails instead of waiting.
''' </summary>
<Collection("Ui")>
Public Class LookupTests

    ' Runs the lookup on the UI thread with the text typed; the field's text and code after it.
    Private Shared Function Typed(ByVal text As String, ByVal lookup As Func(Of TextSelect, Boolean)) As String()
        Ui.Shell()
        Ui.Messages.Clear()
        Dim field As TextSelect = Nothing
        Dim found As Boolean
        Ui.Run(Sub()
                   field = New TextSelect With {.Data = text}
                   found = lookup(field)
               End Sub)
        Ui.Picks.Clear()
        Assert.Empty(Ui.Messages)
        Return {CStr(found), field.Data, field.Code}
    End Function

    <Fact>
    Public Sub TheStyleListOpensNarrowedToTheTypedStyle()
        ' The first row of the list as it opened: PR-2001 comes first when nothing narrows it.
        Ui.Picks.Enqueue("")
        Assert.Equal({"True", "ST-1001", ""}, Typed("ST-10", Function(f) M_L_CODE.OBJ_STYLE2(f)))
    End Sub

    <Fact>
    Public Sub AKnittingCustomerIsFoundByItsName()
        Ui.Picks.Enqueue("미래니트")
        Assert.Equal({"True", "대한편직", "K001"}, Typed("대한편직", Function(f) M_L_CODE.OBJ_GCODE_KNITTING(f, Keys.Enter)))
    End Sub

    <Fact>
    Public Sub AFabricIsFoundByItsNameOrByItsCodeTypedAsDigits()
        Ui.Picks.Enqueue("NYLON")
        Assert.Equal({"True", "CVC 30S 싱글", "000001"}, Typed("CVC 30S 싱글", Function(f) M_L_CODE.OBJ_FCODE(f, Keys.Enter)))
        Ui.Picks.Enqueue("NYLON")
        Assert.Equal({"True", "T/C 20S 후라이스", "000002"}, Typed("2", Function(f) M_L_CODE.OBJ_FCODE(f, Keys.Enter)))
    End Sub

    <Fact>
    Public Sub TheCalendarsHandBackTheDayOrThePeriodPicked()
        Ui.Shell()
        Dim day As String = "20261201", first As String = "20261101", last As String = "20261130"
        Dim found As Boolean() = Nothing
        Ui.Dates.Enqueue(New SelectionRange(#12/15/2026#, #12/15/2026#))
        Ui.Dates.Enqueue(New SelectionRange(#11/2/2026#, #11/20/2026#))
        Ui.Run(Sub() found = {M_L_CODE.OBJ_CAL(day), M_L_CODE.OBJ_CAL_DB(first, last)})
        Assert.Equal({True, True}, found)
        Assert.Equal({"20261215", "20261102", "20261120"}, {day, first, last})
    End Sub

    <Fact>
    Public Sub TheDebitNoteFindsTheCustomerTypedInItsFieldOnEnter()
        Dim note As P_PFP94211_CUSTOMER = CType(Ui.Open("DEBITToolStripMenuItem"), P_PFP94211_CUSTOMER)
        Ui.Picks.Enqueue("한빛섬유")
        Try
            Ui.Run(Sub()
                       note.objGCODE.Data = "대성물산"
                       ' The key as the text box raises it.
                       GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(note.objGCODE.txtText, {New KeyEventArgs(Keys.Enter)})
                   End Sub)
            Assert.Equal({"대성물산", "000102"}, {note.objGCODE.Data, note.objGCODE.Code})
        Finally
            Ui.Picks.Clear()
            Ui.Run(Sub() note.Close())
        End Try
    End Sub
End Class
