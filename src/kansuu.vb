''' <summary>
''' Turns the date typed into yotei.hiduke into a bracketed Japanese weekday label, such as "(月)",
''' for that date and for each of the next five days. youbiset and youbiset1 label the date itself,
''' while youbiset2 through youbiset6 first move it forward by 1 to 5 days. Each function reads the
''' text box when it is called and keeps no state, so its result follows the current text. Every
''' function uses On Error Resume Next, so bad input does not raise an error to the caller.
''' </summary>
Module kansuu


    '曜日を設定するメソッド
    Public Function youbiset(ByVal youbi As Integer) As String
        ' Text that is not a date makes Weekday fail, and that error is swallowed here instead of
        ' reaching the caller.
        On Error Resume Next
        ' Weekday counts the week from Sunday by default, returning 1 for Sunday through 7 for
        ' Saturday, which matches the cases below.
        Select Case Weekday(yotei.hiduke.Text)
            Case 1
                youbiset = "(日)"
            Case 2
                youbiset = "(月)"
            Case 3
                youbiset = "(火)"
            Case 4
                youbiset = "(水)"
            Case 5
                youbiset = "(木)"
            Case 6
                youbiset = "(金)"
            Case 7
                youbiset = "(土)"
            Case Else
                youbiset = String.Empty
        End Select
    End Function

    Public Function youbiset1(ByVal youbi As Integer) As String
        On Error Resume Next
        ' This uses the same date as youbiset, with no day offset.
        Select Case Weekday(yotei.hiduke.Text)
            Case 1
                youbiset1 = "(日)"
            Case 2
                youbiset1 = "(月)"
            Case 3
                youbiset1 = "(火)"
            Case 4
                youbiset1 = "(水)"
            Case 5
                youbiset1 = "(木)"
            Case 6
                youbiset1 = "(金)"
            Case 7
                youbiset1 = "(土)"
            Case Else
                youbiset1 = String.Empty
        End Select
    End Function
    Public Function youbiset2(ByVal youbi As Integer) As String
        On Error Resume Next
        ' CDate parses the text, and DateAdd then moves it one day ahead, crossing month and year
        ' ends. For example, a Saturday (7) becomes a Sunday (1), giving "(日)".
        Select Case Weekday(DateAdd(DateInterval.Day, 1, CDate(yotei.hiduke.Text)))
            Case 1
                youbiset2 = "(日)"
            Case 2
                youbiset2 = "(月)"
            Case 3
                youbiset2 = "(火)"
            Case 4
                youbiset2 = "(水)"
            Case 5
                youbiset2 = "(木)"
            Case 6
                youbiset2 = "(金)"
            Case 7
                youbiset2 = "(土)"
            Case Else
                youbiset2 = String.Empty
        End Select
    End Function
    Public Function youbiset3(ByVal youbi As Integer) As String
        On Error Resume Next
        ' Two days ahead: a Friday (6) becomes a Sunday (1), which yields "(日)".
        Select Case Weekday(DateAdd(DateInterval.Day, 2, CDate(yotei.hiduke.Text)))
            Case 1
                youbiset3 = "(日)"
            Case 2
                youbiset3 = "(月)"
            Case 3
                youbiset3 = "(火)"
            Case 4
                youbiset3 = "(水)"
            Case 5
                youbiset3 = "(木)"
            Case 6
                youbiset3 = "(金)"
            Case 7
                youbiset3 = "(土)"
            Case Else
                youbiset3 = String.Empty
        End Select
    End Function
    Public Function youbiset4(ByVal youbi As Integer) As String
        On Error Resume Next
        ' Three days ahead: a Thursday (5) wraps around to a Sunday (1).
        Select Case Weekday(DateAdd(DateInterval.Day, 3, CDate(yotei.hiduke.Text)))
            Case 1
                youbiset4 = "(日)"
            Case 2
                youbiset4 = "(月)"
            Case 3
                youbiset4 = "(火)"
            Case 4
                youbiset4 = "(水)"
            Case 5
                youbiset4 = "(木)"
            Case 6
                youbiset4 = "(金)"
            Case 7
                youbiset4 = "(土)"
            Case Else
                youbiset4 = String.Empty
        End Select
    End Function
    Public Function youbiset5(ByVal youbi As Integer) As String
        On Error Resume Next
        ' Four days ahead: a Wednesday (4) becomes a Sunday (1).
        Select Case Weekday(DateAdd(DateInterval.Day, 4, CDate(yotei.hiduke.Text)))
            Case 1
                youbiset5 = "(日)"
            Case 2
                youbiset5 = "(月)"
            Case 3
                youbiset5 = "(火)"
            Case 4
                youbiset5 = "(水)"
            Case 5
                youbiset5 = "(木)"
            Case 6
                youbiset5 = "(金)"
            Case 7
                youbiset5 = "(土)"
            Case Else
                youbiset5 = String.Empty
        End Select
    End Function
    Public Function youbiset6(ByVal youbi As Integer) As String
        On Error Resume Next
        ' Five days ahead, the last label in the six-day run: a Tuesday (3) becomes a Sunday (1).
        Select Case Weekday(DateAdd(DateInterval.Day, 5, CDate(yotei.hiduke.Text)))
            Case 1
                youbiset6 = "(日)"
            Case 2
                youbiset6 = "(月)"
            Case 3
                youbiset6 = "(火)"
            Case 4
                youbiset6 = "(水)"
            Case 5
                youbiset6 = "(木)"
            Case 6
                youbiset6 = "(金)"
            Case 7
                youbiset6 = "(土)"
            Case Else
                youbiset6 = String.Empty
        End Select
    End Function
End Module
