''' <summary>
''' Jobs 1, 2, 18 and 21 of JOBS.md: start, second start, version information, exit.
''' </summary>
Module StartTests

    ' Job 1: the window opens on today, the six days from today, the masters in both tabs' lists
    ' and grids in ナンバー order, and the master view hidden.
    Public Sub Start_OpensOnTodayWithTheMasters()
        Execute("insert into kubun values('私用',2),('仕事',1); insert into syori values('済',2),('未',1);")
        Dim form As yotei = Open()
        Same("スケジュール管理", form.Text)
        Same(Today.ToString("yyyy/MM/dd"), form.hiduke.Text)
        Same("(" & "日月火水木金土".Chars(Today.DayOfWeek) & ")", form.youbi.Text)
        Same(Enumerable.Range(0, 6).Select(Function(n) Today.AddDays(n).ToString("yyyy/MM/dd") & "(" & "日月火水木金土".Chars(Today.AddDays(n).DayOfWeek) & ")"), Headers(form))
        For Each list As ListBox In {form.kubun, form.kubun2}
            Same({"仕事", "私用"}, Items(list))
        Next
        For Each list As ListBox In {form.syori, form.syori2}
            Same({"未", "済"}, Items(list))
        Next
        Same({"仕事", "私用"}, Column(form.DataGridViewkubun, 0))
        Same({"未", "済"}, Column(form.DataGridViewsyori, 0))
        Same(False, form.mastertab.Visible)
        Same(True, form.マスター表示MToolStripMenuItem.Enabled)
        Same(False, form.マスター非表示UToolStripMenuItem.Enabled)
    End Sub

    ' Job 2: with one copy of the program running, a second start ends and the first shows
    ' 「スケジュール管理はすでに起動されてます。」 (caption 二重起動禁止).
    Public Sub SecondStart_EndsAndTheRunningCopyWarns()
        Same(False, TopWindows().Contains("""スケジュール管理"""))
        Dim first As Process = StartProgram(), second As Process = Nothing
        Try
            WaitForWindow("スケジュール管理")
            second = StartProgram()
            Same(True, second.WaitForExit(60000))
            WaitForWindow("二重起動禁止")
            Same(False, first.HasExited)
        Finally
            For Each copy As Process In {first, second}
                If copy IsNot Nothing AndAlso Not copy.HasExited Then copy.Kill()
            Next
        End Try
    End Sub

    ' Job 18: バージョン情報 in the menu, the context menu and the toolbar opens verinfo, whose
    ' button closes it.
    Public Sub VersionInformation_OpensVerinfo()
        Dim form As yotei = Open()
        For Each item As ToolStripItem In {form.バージョン情報VToolStripMenuItem, form.ToolStripMenuItem7, form.ToolStripButton6}
            item.PerformClick()
            Application.DoEvents()
            Dim info As verinfo = Application.OpenForms.OfType(Of verinfo).Single()
            Same("スケジュール管理ソフト yotei ver1.1.0.0 by BELNELOR", String.Join(" ", info.Controls.OfType(Of Label).Select(Function(label) label.Text)))
            info.tojiru.PerformClick()
            Application.DoEvents()
            Same(0, Application.OpenForms.OfType(Of verinfo).Count())
        Next
    End Sub

    ' Job 21: 終了 in the menu, the context menu and the toolbar closes the window.
    Public Sub Exit_ClosesTheWindow()
        For Each pick As Func(Of yotei, ToolStripItem) In New Func(Of yotei, ToolStripItem)() {Function(f) f.終了XToolStripMenuItem, Function(f) f.ToolStripMenuItem1, Function(f) f.ToolStripButton2}
            Dim form As yotei = Open()
            pick(form).PerformClick()
            Application.DoEvents()
            Same(True, form.IsDisposed)
        Next
    End Sub

    ' The built program, started as a user starts it, beside this test's yotei.mdb.
    Private Function StartProgram() As Process
        Dim start As New ProcessStartInfo("mono", "yotei.exe") With {.WorkingDirectory = Application.StartupPath, .UseShellExecute = False}
        Return Process.Start(start)
    End Function

    ' The top-level windows on the X display, a line each with its title in quotes.
    Private Function TopWindows() As String
        Dim start As New ProcessStartInfo("xwininfo", "-root -children") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using lister As Process = Process.Start(start)
            Return lister.StandardOutput.ReadToEnd()
        End Using
    End Function

    Private Sub WaitForWindow(ByVal title As String)
        Dim deadline As Date = Now.AddSeconds(60)
        Do Until TopWindows().Contains("""" & title & """")
            If Now > deadline Then Throw New Exception("no window " & title)
            Threading.Thread.Sleep(500)
        Loop
    End Sub

End Module
