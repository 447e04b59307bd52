Imports System.Drawing.Printing
Imports System.Threading

''' <summary>
''' Runs the program's windows on one UI thread with a message loop, as the program does, and
''' answers its modal dialogs from a timer on that thread: the login dialog from Logins, the
''' pick-lists from Picks (the first row holding the text is chosen; with "", the first row the list
''' opened with), the calendars from Dates (the range is picked as a click picks it), message
''' boxes (their text goes to Messages; they are answered Yes) and print previews (the pages the
''' document prints go to PreviewPages).
''' </summary>
Public Module Ui
    Public ReadOnly Logins As New Queue(Of String())
    Public ReadOnly Picks As New Queue(Of String)
    Public ReadOnly Dates As New Queue(Of SelectionRange)
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly PreviewPages As New List(Of Integer)
    Private invoker As Control
    Private uiThread As Thread
    Private shellForm As F_MAIN
    Private timer As Windows.Forms.Timer

    ''' <summary>Runs the action on the UI thread and passes on what it throws.</summary>
    Public Sub Run(ByVal action As Action)
        If uiThread Is Nothing OrElse Not uiThread.IsAlive Then Start()
        Dim failure As Exception = Nothing
        invoker.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 action()
                                             Catch ex As Exception
                                                 failure = ex
                                             End Try
                                         End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The main window, started from the program's start and logged in as the sample user.</summary>
    Public Function Shell() As F_MAIN
        Server.Connect()
        If shellForm Is Nothing OrElse shellForm.IsDisposed Then
            Logins.Enqueue({"admin", "calvenex"})
            Run(Sub()
                    shellForm = New F_MAIN()
                    shellForm.Show()
                End Sub)
        End If
        Return shellForm
    End Function

    ''' <summary>Clicks the main menu item of that name and returns the window it opened.</summary>
    Public Function Open(ByVal item As String) As Form
        Dim main As F_MAIN = Shell()
        Dim opened As Form = Nothing
        Run(Sub()
                Dim before As Form() = main.MdiChildren
                FindItem(main.mnuMain.Items, item).PerformClick()
                opened = main.MdiChildren.Except(before).LastOrDefault()
            End Sub)
        Return opened
    End Function

    ''' <summary>The rows of the grid's active sheet from the first one down, each as "cell|cell|...".</summary>
    Public Function Rows(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal first As Integer) As String()
        Dim sheet As FarPoint.Win.Spread.SheetView = spread.ActiveSheet
        Return Enumerable.Range(first, sheet.RowCount - first).Select(Function(r) String.Join("|", Enumerable.Range(0, sheet.ColumnCount).Select(Function(c) sheet.Cells(r, c).Text))).ToArray()
    End Function

    ''' <summary>The menu items that open a window: item, class, caption, Pub.GJCODE (data/menu.tsv).</summary>
    Public Function MenuJobs() As String()()
        Return IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "menu.tsv")).Skip(1).Select(Function(l) l.Split(ControlChars.Tab)).ToArray()
    End Function

    Public Function FindItem(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripMenuItem
        For Each candidate As ToolStripItem In items
            Dim menu As ToolStripMenuItem = TryCast(candidate, ToolStripMenuItem)
            If menu Is Nothing Then Continue For
            If menu.Name = name Then Return menu
            Dim found As ToolStripMenuItem = FindItem(menu.DropDownItems, name)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Closes the windows as File > 끝내기 does and ends the UI thread (Mono's message loop there does not
    ''' see the quit), then lets the finalizer free the fonts left while no other thread draws: at the
    ''' process's end, beside a live UI thread, libgdiplus could free a font twice and abort the run.
    ''' </summary>
    Public Sub [Stop]()
        If uiThread Is Nothing OrElse Not uiThread.IsAlive Then Return
        invoker.Invoke(New MethodInvoker(Sub()
                                             timer.Dispose()
                                             Application.Exit()
                                         End Sub))
        uiThread.Abort()
        uiThread.Join()
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  invoker = New Control()
                                  invoker.CreateControl()
                                  timer = New Windows.Forms.Timer With {.Interval = 50}
                                  AddHandler timer.Tick, AddressOf Answer
                                  timer.Start()
                                  ready.Set()
                                  Application.Run()
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        ready.WaitOne()
    End Sub

    ' One dialog a tick: a message box first, then a print preview, a calendar, a pick-list, the login dialog.
    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        Dim forms As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not f.IsDisposed).ToArray()
        Dim box As Form = forms.FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        If box IsNot Nothing Then
            Dim field As Reflection.FieldInfo = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Messages.Add(If(field Is Nothing, box.Text, CStr(field.GetValue(box))))
            box.DialogResult = DialogResult.Yes
            Return
        End If
        Dim preview As PrintPreviewDialog = forms.OfType(Of PrintPreviewDialog)().FirstOrDefault()
        If preview IsNot Nothing Then
            Dim controller As New PreviewPrintController()
            preview.Document.PrintController = controller
            preview.Document.Print()
            PreviewPages.Add(controller.GetPreviewPageInfo().Length)
            preview.Close()
            Return
        End If
        Dim calendar As Cal = forms.OfType(Of Cal)().FirstOrDefault()
        If calendar IsNot Nothing AndAlso Dates.Count > 0 Then
            Dim month As MonthCalendar = calendar.Controls.OfType(Of MonthCalendar)().Single()
            month.SelectionRange = Dates.Dequeue()
            GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(month, {New DateRangeEventArgs(month.SelectionStart, month.SelectionEnd)})
            Return
        End If
        Dim pick As H_LIST = forms.OfType(Of H_LIST)().FirstOrDefault()
        If pick IsNot Nothing AndAlso Picks.Count > 0 Then
            Dim find As String = Picks.Dequeue()
            If find <> "" Then pick.txtFind.Text = find
            pick.BeginInvoke(New MethodInvoker(AddressOf pick.Choose))
            Return
        End If
        Dim login As F_LOGIN = forms.OfType(Of F_LOGIN)().FirstOrDefault()
        If login IsNot Nothing AndAlso Logins.Count > 0 Then
            Dim answer As String() = Logins.Dequeue()
            login.txtUSER.Text = answer(0)
            login.txtPASS.Text = answer(1)
            ' Posted, so that this tick ends before the click's own dialogs open and later ticks answer them.
            login.BeginInvoke(New MethodInvoker(AddressOf login.btnOK.PerformClick))
        End If
    End Sub
End Module

''' <summary>The window tests share the UI thread; it ends when the last of them is done.</summary>
<CollectionDefinition("Ui")>
Public Class UiCollection
    Implements ICollectionFixture(Of UiCollection), IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub
End Class
