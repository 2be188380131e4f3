Imports System.IO

''' <summary>
''' Jobs 13 to 17 of JOBS.md: back up to CSV, restore from CSV, import old-version data.
''' </summary>
Module BackupTests

    Private Sub AddEntries()
        AddMasters()
        Execute("insert into yotei(日付,タイトル,区分,メモ1,メモ2,メモ3,処理) values" &
                "('2026/12/29','会議','仕事','資料' || char(13,10) || '準備',' ','三','未'),('2026/12/30','""至急"" 電話, FAX','私用',null,' ',' ','済');")
    End Sub

    ' A new, empty folder for the files a test writes.
    Private Function Scratch() As String
        Dim folder As String = Path.Combine(Application.StartupPath, "scratch", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' Backs up through a menu item into file, answering its save dialog and message.
    Private Function BackUp(ByVal item As ToolStripItem, ByVal file As String) As List(Of String)
        Return Answering(AddressOf item.PerformClick, ChooseFile(file), Answer(DialogResult.OK))
    End Function

    ' Job 13: スケジュールデータ in the menu and the context menu writes the header and a line a
    ' row, text in quotes (a quote doubled), memo line breaks as vbcrlf, and says where; a
    ' cancelled dialog writes nothing, a file that cannot be made gives CSV出力エラー.
    Public Sub BackupSchedule_WritesTheCsv()
        AddEntries()
        Dim form As yotei = Open()
        Dim folder As String = Scratch()
        For Each item As ToolStripItem In {form.スケジュールデータToolStripMenuItem, form.ToolStripMenuItem8}
            Dim file As String = Path.Combine(folder, item.Name & ".csv")
            Same({"スケジュールデータバックアップ：", "CSV出力完了：バックアップ(スケジュール)データを「" & file & "」にCSV出力しました。"}, BackUp(item, file))
            Same({"管理No,日付,タイトル,区分,メモ1,メモ2,メモ3,処理", "1,2026/12/29,""会議"",""仕事"",""資料vbcrlf準備"","" "",""三"",""未""",
                  "2,2026/12/30,""""""至急"""" 電話, FAX"",""私用"","""","" "","" "",""済"""}, IO.File.ReadAllLines(file))
        Next
        Same({"スケジュールデータバックアップ："}, Answering(AddressOf form.スケジュールデータToolStripMenuItem.PerformClick, Answer(DialogResult.Cancel)))
        Same(2, Directory.GetFiles(folder).Length)
        Dim unmade As String = Path.Combine(folder, "なし", "yotei.csv")
        Same({"スケジュールデータバックアップ：", "CSV出力エラー：バックアップ(スケジュール)データを「" & unmade & "」にCSV出力できませんでした。"}, BackUp(form.スケジュールデータToolStripMenuItem, unmade))
    End Sub

    ' Job 14: 区分マスター in the menu and the context menu writes 区分,ナンバー and a line a row,
    ' 区分 in quotes.
    Public Sub BackupKubun_WritesTheCsv()
        AddMasters()
        Dim form As yotei = Open()
        For Each item As ToolStripItem In {form.区分マスターNToolStripMenuItem, form.ToolStripMenuItem9}
            Dim file As String = Path.Combine(Scratch(), "kubun.csv")
            Same({"区分マスターバックアップ：", "CSV出力完了：バックアップ(区分)データを「" & file & "」にCSV出力しました。"}, BackUp(item, file))
            Same({"区分,ナンバー", """仕事"",1", """私用"",2"}, IO.File.ReadAllLines(file))
        Next
    End Sub

    ' Job 15: 処理マスター in the menu and the context menu writes 処理,ナンバー and a line a row,
    ' 処理 in quotes.
    Public Sub BackupSyori_WritesTheCsv()
        AddMasters()
        Dim form As yotei = Open()
        For Each item As ToolStripItem In {form.処理マスターPToolStripMenuItem, form.ToolStripMenuItem10}
            Dim file As String = Path.Combine(Scratch(), "syori.csv")
            Same({"処理マスターバックアップ：", "CSV出力完了：バックアップ(処理)データを「" & file & "」にCSV出力しました。"}, BackUp(item, file))
            Same({"処理,ナンバー", """未"",1", """済"",2"}, IO.File.ReadAllLines(file))
        Next
    End Sub

    ' Job 16: the three backups restored into an empty database bring back every row, quoted
    ' text with its comma and quotes, and the memo's line break comes back when the entry is
    ' opened.
    Public Sub Restore_BringsBackTheBackups()
        AddEntries()
        Dim form As yotei = Open()
        Dim folder As String = Scratch()
        Dim files() As String = {Path.Combine(folder, "yotei.csv"), Path.Combine(folder, "kubun.csv"), Path.Combine(folder, "syori.csv")}
        BackUp(form.スケジュールデータToolStripMenuItem, files(0))
        BackUp(form.区分マスターNToolStripMenuItem, files(1))
        BackUp(form.処理マスターPToolStripMenuItem, files(2))
        Dim before As List(Of String) = Rows("select 日付,タイトル,区分,replace(メモ1,char(13,10),'vbcrlf'),メモ2,メモ3,処理 from yotei order by 管理No")
        FreshDatabase()

        Same({"復元確認：スケジュールデータをバックアップから復元しますか？", "Open：", "スケジュールデータ復元完了：スケジュールデータ復元が完了しました。",
              "復元確認：区分マスターをバックアップから復元しますか？", "Open：", "区分マスター復元完了：区分マスター復元が完了しました。",
              "復元確認：処理マスターをバックアップから復元しますか？", "Open：", "処理マスター復元完了：処理マスター復元が完了しました。"},
             Answering(AddressOf form.レストアRToolStripMenuItem.PerformClick,
                       Answer(DialogResult.Yes), ChooseFile(files(0)), Answer(DialogResult.OK),
                       Answer(DialogResult.Yes), ChooseFile(files(1)), Answer(DialogResult.OK),
                       Answer(DialogResult.Yes), ChooseFile(files(2)), Answer(DialogResult.OK)))
        Same(before, Rows("select 日付,タイトル,区分,メモ1,メモ2,メモ3,処理 from yotei order by 管理No"))
        Same({"仕事,1", "私用,2"}, Rows("select * from kubun order by ナンバー"))
        Same({"未,1", "済,2"}, Rows("select * from syori order by ナンバー"))
        form.hidukeMonthCalendar.SetDate(#12/29/2026#)
        DoubleClickRow(form.dataall, 0)
        Same("資料" & vbCrLf & "準備", form.memo1.Text)
    End Sub

    ' Job 16: いいえ to each question gives its cancel message; a file of the wrong shape (the
    ' schedule backup offered as the 区分 master) ends in 復元エラー and restores nothing.
    Public Sub Restore_CancelsAndRefusesTheWrongFile()
        AddEntries()
        Dim form As yotei = Open()
        Same({"復元確認：スケジュールデータをバックアップから復元しますか？", "スケジュールデータ復元キャンセル：スケジュールデータ復元はしません。",
              "復元確認：区分マスターをバックアップから復元しますか？", "区分マスター復元キャンセル：区分マスター復元はしません。",
              "復元確認：処理マスターをバックアップから復元しますか？", "処理マスター復元キャンセル：処理マスター復元はしません。"},
             Answering(AddressOf form.ToolStripMenuItem11.PerformClick,
                       Answer(DialogResult.No), Answer(DialogResult.OK), Answer(DialogResult.No), Answer(DialogResult.OK), Answer(DialogResult.No), Answer(DialogResult.OK)))

        Dim schedule As String = Path.Combine(Scratch(), "yotei.csv")
        BackUp(form.スケジュールデータToolStripMenuItem, schedule)
        Same("復元エラー：バックアップファイルが違う可能性があります。" & vbCrLf & "確認して下さい。",
             Answering(AddressOf form.レストアRToolStripMenuItem.PerformClick,
                       Answer(DialogResult.No), Answer(DialogResult.OK), Answer(DialogResult.Yes), ChooseFile(schedule), Answer(DialogResult.OK)).Last())
        Same({"仕事,1", "私用,2"}, Rows("select * from kubun order by ナンバー"))
    End Sub

    ' Job 17: 旧バージョンデータ取込 in the menu and the context menu warns; after はい the chosen
    ' database is copied over yotei.mdb and the window then shows its data; いいえ copies nothing.
    Public Sub ImportOldData_ReplacesTheDatabase()
        Dim form As yotei = Open()
        Dim old As String = Path.Combine(Scratch(), "old.mdb")
        FreshDatabase(old)
        Execute("insert into yotei(日付,タイトル,区分,メモ1,メモ2,メモ3,処理) values('2026/12/29','旧会議','仕事','資料',' ',' ','未');", old)
        Dim question As String = "旧バージョンデータ取込確認：旧バージョンデータ取込を実行しますか？" & vbCrLf & "現在のデータベースに追加されますので注意して下さい。"
        Same({question, "旧バージョンデータ取込キャンセル：旧バージョンデータ取込は実行しません。"},
             Answering(AddressOf form.ToolStripMenuItem12.PerformClick, Answer(DialogResult.No), Answer(DialogResult.OK)))
        Same(0, Rows("select * from yotei").Count)
        Same({question, "Open：", "旧バージョンデータ取込完了：旧バージョンデータ取込が完了しました。"},
             Answering(AddressOf form.旧バージョンデータ取込ToolStripMenuItem.PerformClick, Answer(DialogResult.Yes), ChooseFile(old), Answer(DialogResult.OK)))
        form.hidukeMonthCalendar.SetDate(#12/29/2026#)
        Same("旧会議：仕事：資料：未" & vbCrLf & vbCrLf, form.yoteidatagridview1.Item(0, 0).Value)
    End Sub

End Module
