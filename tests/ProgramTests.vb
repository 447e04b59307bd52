''' <summary>The program's start, login, main menu and window menu, driven as a user would.</summary>
<Collection("Ui")>
Public Class ProgramTests

    <Fact>
    Public Sub LoginRefusesAWrongPasswordThenOpensTheShellForTheSampleUser()
        ' This class has no constructor, so the login test connects by itself.
        Server.Connect()
        Ui.Messages.Clear()
        ' Two logins are queued: the wrong password is refused exactly once, and the second
        ' attempt is accepted.
        Ui.Logins.Enqueue({"admin", "wrong"})
        Ui.Logins.Enqueue({"admin", "calvenex"})
        Dim main As F_MAIN = Nothing
        Ui.Run(Sub()
                   main = New F_MAIN()
                   main.Show()
               End Sub)
        Try
            Assert.Single(Ui.Messages, Function(m) m.Contains("비밀번호가 맞지 않습니다"))
            Assert.Equal("관리자", Pub.NAM)
            Assert.True(main.IsMdiContainer)
            Assert.True(main.mnuMain.Visible)
            Assert.Contains("SERVER  :  " & Calvenex.My.MySettings.Default.SERVER, main.Text)
            Assert.Contains("DataBase  : CALVENEX", main.Text)
            ' The work date is today's date in yyyyMMdd form.
            Assert.Equal(Format(Now, "yyyyMMdd"), Pub.DAT)
        Finally
            Ui.Run(Sub() main.Close())
        End Try
    End Sub

    <Fact>
    Public Sub EveryMenuItemOpensItsClassWithItsCaption()
        Dim main As F_MAIN = Ui.Shell()
        Dim wrong As New List(Of String)
        ' Each job gives the item name, the expected class name, a caption prefix and, when not
        ' empty, the expected value of Pub.GJCODE.
        For Each job As String() In Ui.MenuJobs()
            Ui.Run(Sub()
                       Ui.FindItem(main.mnuMain.Items, job(0)).PerformClick()
                       ' Single also proves the previous child is gone, because each child is
                       ' closed within the same step.
                       Dim child As Form = main.MdiChildren.Single()
                       ' Mismatches are collected instead of failing at once, so a single run
                       ' reports every wrong item.
                       If child.GetType().Name <> job(1) OrElse Not child.Text.StartsWith(job(2)) OrElse (job(3) <> "" AndAlso Pub.GJCODE <> job(3)) Then
                           wrong.Add(job(0) & ": " & child.GetType().Name & " """ & child.Text & """ " & Pub.GJCODE)
                       End If
                       child.Close()
                   End Sub)
        Next
        Assert.Empty(wrong)
    End Sub

    <Fact>
    Public Sub AnOpenReportIsBroughtForwardButProcessReportsOpenAgain()
        Dim main As F_MAIN = Ui.Shell()
        Dim first As Form = Ui.Open("업체별ToolStripMenuItem5")
        Ui.Open("영업팀별ToolStripMenuItem5")
        ' Clicking an open report's item again creates no window and brings the first one forward.
        Assert.Null(Ui.Open("업체별ToolStripMenuItem5"))
        Ui.Run(Sub() Assert.Same(first, main.ActiveMdiChild))
        Dim batching As Form = Ui.Open("배색ToolStripMenuItem1")
        Dim sewing As Form = Ui.Open("연폭미싱ToolStripMenuItem1")
        Assert.NotSame(batching, sewing)
        ' There are four children: the two reports and the two process reports, and none comes
        ' from the repeated click.
        Assert.Equal(4, main.MdiChildren.Length)
        Ui.Run(Sub() Array.ForEach(main.MdiChildren, Sub(f) f.Close()))
    End Sub

    <Fact>
    Public Sub TheWindowMenuArrangesTheOpenReports()
        Dim main As F_MAIN = Ui.Shell()
        Dim one As Form = Ui.Open("업체별ToolStripMenuItem5")
        Dim two As Form = Ui.Open("영업팀별ToolStripMenuItem5")
        Try
            Ui.Run(Sub()
                       ' Tiling vertically puts the windows side by side at one top, tiling
                       ' horizontally stacks them at one left, and cascading offsets both.
                       main.mitWindowV.PerformClick()
                       Assert.Equal(one.Top, two.Top)
                       Assert.NotEqual(one.Left, two.Left)
                       main.mitWindowH.PerformClick()
                       Assert.Equal(one.Left, two.Left)
                       Assert.NotEqual(one.Top, two.Top)
                       main.mitWindowC.PerformClick()
                       Assert.NotEqual(one.Left, two.Left)
                       Assert.NotEqual(one.Top, two.Top)
                   End Sub)
        Finally
            Ui.Run(Sub() Array.ForEach(main.MdiChildren, Sub(f) f.Close()))
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim main As F_MAIN = Ui.Shell()
        Ui.Run(Sub() main.mitFileExit.PerformClick())
        ' Exit either disposes or hides the main window, and the connection ends closed.
        Assert.True(main.IsDisposed OrElse Not main.Visible)
        Assert.Equal(ConnectionState.Closed, cn.State)
    End Sub
End Class
