''' <summary>
''' Jobs 3 to 6 and 10 to 12 of JOBS.md: pick a date, register, its warnings, edit, and search.
''' </summary>
Module ScheduleTests

    ' Entries as the program stores them: 日付 as yyyy/MM/dd text, blank memos as one space.
    Private Sub AddEntries()
        AddMasters()
        Execute("insert into yotei(日付,タイトル,区分,メモ1,メモ2,メモ3,処理) values" &
                "('2026/12/29','会議','仕事','資料' || char(13,10) || '準備',' ','三','未')," &
                "('2027/01/02','初詣','私用','神社',' ',' ','済')," &
                "('2026/12/29','電話','私用','田中さん',' ',' ','済')," &
                "('2026/12/20','会議室予約','仕事','三階',' ',' ','未');")
    End Sub

    ' Job 3: picking a date redraws the date, the weekday, the six days (on over the year's end)
    ' with each day's entries, 「タイトル：区分：メモ1：処理」 a line (an empty タイトル and メモ1
    ' stored as null included), and the 詳細 list.
    Public Sub PickDate_ShowsThatDaysEntries()
        AddEntries()
        Execute("insert into yotei(日付,区分,メモ2,メモ3,処理) values('2026/12/30','私用',' ',' ','済');")
        Dim form As yotei = Open()
        form.hidukeMonthCalendar.SetDate(#12/29/2026#)
        Same("2026/12/29", form.hiduke.Text)
        Same("(火)", form.youbi.Text)
        Same({"2026/12/29(火)", "2026/12/30(水)", "2026/12/31(木)", "2027/01/01(金)", "2027/01/02(土)", "2027/01/03(日)"}, Headers(form))
        Same("会議：仕事：資料 準備：未" & vbCrLf & vbCrLf & "電話：私用：田中さん：済" & vbCrLf & vbCrLf, form.yoteidatagridview1.Item(0, 0).Value)
        Same("：私用：：済" & vbCrLf & vbCrLf, form.yoteidatagridview1.Item(1, 0).Value)
        Same("", form.yoteidatagridview1.Item(2, 0).Value)
        Same("初詣：私用：神社：済" & vbCrLf & vbCrLf, form.yoteidatagridview2.Item(1, 0).Value)
        Same({"会議", "電話"}, Column(form.dataall, 0))
    End Sub

    ' Job 4: 登録 with no 管理No inserts the calendar's date and the form's values, the memo's
    ' typed line break (LF here) as CR LF, says 登録完了 and resets the form; the view then shows
    ' the entry. A rejected insert says 登録エラー and keeps the form.
    Public Sub Register_InsertsTheEntry()
        AddMasters()
        Dim form As yotei = Open()
        form.hidukeMonthCalendar.SetDate(#12/17/2026#)
        form.taitoru.Text = "会議"
        form.memo1.Text = "資料" & vbLf & "準備"
        form.memo3.Text = "三"
        form.kubun.SelectedIndex = 0
        form.syori.SelectedIndex = 1
        Execute("create trigger refuse before insert on yotei begin select raise(abort, 'refused'); end;")
        Same({"登録エラー：登録できませんでした。"}, Answering(AddressOf form.touroku.PerformClick, Answer(DialogResult.OK)))
        Same("0 会議", Rows("select * from yotei").Count & " " & form.taitoru.Text)
        Execute("drop trigger refuse;")
        Same({"登録完了：登録が完了しました。"}, Answering(AddressOf form.touroku.PerformClick, Answer(DialogResult.OK)))
        Same({"1,2026/12/17,会議,仕事,資料" & vbCrLf & "準備, ,三,済"}, Rows("select * from yotei"))
        Same(Today.ToString("yyyy/MM/dd"), form.hiduke.Text)
        Same("||", form.taitoru.Text & "|" & form.memo1.Text & "|" & form.kanrino.Text)
        form.hidukeMonthCalendar.SetDate(#12/17/2026#)
        Same("会議：仕事：資料 準備：済" & vbCrLf & vbCrLf, form.yoteidatagridview1.Item(0, 0).Value)
    End Sub

    ' Job 5: 登録 with an empty タイトル, メモ１, 区分 or 処理 gives that warning and saves nothing.
    Public Sub Register_WarnsOfEachMissingValue()
        AddMasters()
        Dim form As yotei = Open()
        Dim warnings() As String = {"タイトル未入力：タイトルが入力されていません。", "メモ１未入力：メモ１が入力されていません。",
                                    "区分未選択：区分が選択されていません。", "処理未選択：処理が選択されていません。"}
        For missing As Integer = 0 To 3
            form.taitoru.Text = If(missing = 0, "", "会議")
            form.memo1.Text = If(missing = 1, "", "資料")
            form.kubun.SelectedIndex = If(missing = 2, -1, 0)
            form.syori.SelectedIndex = If(missing = 3, -1, 0)
            Same({warnings(missing)}, Answering(AddressOf form.touroku.PerformClick, Answer(DialogResult.OK)))
        Next
        Same(0, Rows("select * from yotei").Count)
    End Sub

    ' Job 6: a double-click on a 詳細 row fills the form (vbcrlf back to line breaks, the blank
    ' memo's space dropped); 登録 then updates that 管理No and adds no row. An entry with タイトル
    ' and メモ1 null opens with them empty.
    Public Sub Edit_UpdatesTheEntryItWasOpenedFrom()
        AddMasters()
        Execute("insert into yotei(日付,タイトル,区分,メモ1,メモ2,メモ3,処理) values" &
                "('2026/12/17','会議','仕事','資料vbcrlf準備',' ','三','未'),('2026/12/17','電話','私用','田中さん',' ',' ','済');")
        Dim form As yotei = Open()
        form.hidukeMonthCalendar.SetDate(#12/17/2026#)
        DoubleClickRow(form.dataall, 1)
        Same("電話|私用|田中さん||||済|2", Fields(form))
        DoubleClickRow(form.dataall, 0)
        Same("会議|仕事|資料" & vbCrLf & "準備||三||未|1", Fields(form))
        form.taitoru.Text = "定例会議"
        form.syori.SelectedIndex = 1
        Answering(AddressOf form.touroku.PerformClick, Answer(DialogResult.OK))
        Same({"1,2026/12/17,定例会議,仕事,資料" & vbCrLf & "準備, ,三,済", "2,2026/12/17,電話,私用,田中さん, , ,済"}, Rows("select * from yotei order by 管理No"))
        Execute("insert into yotei(日付,区分,メモ2,メモ3,処理) values('2026/12/17','私用',' ',' ','済');")
        form.hidukeMonthCalendar.SetDate(#12/17/2026#)
        DoubleClickRow(form.dataall, 1)
        DoubleClickRow(form.dataall, 2)
        Same("|私用|||||済|3", Fields(form))
    End Sub

    ' Job 10: 区分・処理検索 lists the entries with both values, by 日付.
    Public Sub SearchByKubunAndSyori_ListsMatchesByDate()
        AddEntries()
        Execute("insert into yotei(日付,タイトル,区分,メモ1,メモ2,メモ3,処理) values('2026/12/01','月初','仕事','x',' ',' ','未');")
        Dim form As yotei = Open()
        form.datatab.SelectedTab = form.TabPage5
        form.kubun2.SelectedItem = "仕事"
        form.syori2.SelectedItem = "未"
        form.kensaku.PerformClick()
        Same({"2026/12/01", "2026/12/20", "2026/12/29"}, Column(form.datakensaku, 1))
        Same({"月初", "会議室予約", "会議"}, Column(form.datakensaku, 2))
    End Sub

    ' Job 11: タイトル検索 lists the entries whose タイトル holds the text, by 日付.
    Public Sub SearchByTitle_ListsMatchesByDate()
        AddEntries()
        Dim form As yotei = Open()
        form.datatab.SelectedTab = form.TabPage5
        form.taitoru2.Text = "会議"
        form.kensaku2.PerformClick()
        Same({"会議室予約", "会議"}, Column(form.datakensaku, 2))
    End Sub

    ' Job 12: a double-click on a search result fills the form for editing, 管理No included, an
    ' empty タイトル and メモ1 stored as null as well.
    Public Sub OpenSearchResult_FillsTheForm()
        AddEntries()
        Dim form As yotei = Open()
        form.datatab.SelectedTab = form.TabPage5
        form.taitoru2.Text = "会議"
        form.kensaku2.PerformClick()
        DoubleClickRow(form.datakensaku, 1)
        Same("2026/12/29(火)", form.hiduke.Text & form.youbi.Text)
        Same("会議|仕事|資料" & vbCrLf & "準備||三||未|1", Fields(form))
        Execute("insert into yotei(日付,区分,メモ2,メモ3,処理) values('2026/12/31','仕事',' ',' ','未');")
        form.kubun2.SelectedItem = "仕事"
        form.syori2.SelectedItem = "未"
        form.kensaku.PerformClick()
        DoubleClickRow(form.datakensaku, 2)
        Same("|仕事|||||未|5", Fields(form))
    End Sub

    ' タイトル|区分|メモ1|メモ2|メモ3|(blank)|処理|管理No as the form shows them.
    Private Function Fields(ByVal form As yotei) As String
        Return String.Join("|", {form.taitoru.Text, form.kubun.Text, form.memo1.Text, form.memo2.Text, form.memo3.Text, "", form.syori.Text, form.kanrino.Text})
    End Function

End Module
